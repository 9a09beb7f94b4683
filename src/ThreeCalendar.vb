''' <summary>
''' Keeps three calendars in step: mcCurrent shows a chosen date, mcAfter the same day a month later
''' and mcBefore a month earlier. The day is clamped to the shorter month, so March 31 gives April
''' 30 and February 28 or 29, and the year rolls at year ends. On load the form centres on today and
''' limits each calendar to one selected day; picking a day in any calendar recentres all three on
''' it. getBeforeDate clears DoChange while it calls SetDate, so the DateChanged events those calls
''' raise do not start another recentring.
''' </summary>
Public Class ThreeCalendar

    Private DoChange As Boolean = True
    Public Function getBeforeDate(ByVal CurrentDate As Date, ByVal calendarname As String) As Date
        DoChange = False
        Dim AfterDate As String
        Dim BeforeDate As String
        Dim day As Integer = DatePart(DateInterval.Day, CurrentDate)
        Dim month As Integer = DatePart(DateInterval.Month, CurrentDate)
        Dim year As Integer = DatePart(DateInterval.Year, CurrentDate)
        If month = 1 And day = 1 Then
            ' The strings are built in month/day/year order and are read as Date in the invariant
            ' culture, whatever the current one.
            AfterDate = "2" & "/" & day & "/" & year
            BeforeDate = "12" & "/" & day & "/" & year - 1
        ElseIf month = 12 And day = 31 Then
            AfterDate = "1" & "/" & day & "/" & year + 1
            BeforeDate = "11" & "/" & day - 1 & "/" & year
        Else
            If month = 12 Then
                AfterDate = "1" & "/" & day & "/" & year + 1
            Else
                AfterDate = month + 1 & "/" & Math.Min(day, DateTime.DaysInMonth(year, month + 1)) & "/" & year
            End If
            If month = 1 Then
                BeforeDate = "12" & "/" & day & "/" & year - 1
            Else
                BeforeDate = month - 1 & "/" & Math.Min(day, DateTime.DaysInMonth(year, month - 1)) & "/" & year
            End If
        End If
        mcCurrent.SetDate(CurrentDate)
        mcAfter.SetDate(Date.Parse(AfterDate, Globalization.CultureInfo.InvariantCulture))
        mcBefore.SetDate(Date.Parse(BeforeDate, Globalization.CultureInfo.InvariantCulture))
        DoChange = True
    End Function

    ''' <summary>
    ''' True when CurrentMonth is one of the 31-day months 1, 3, 5, 7, 8, 10 or 12.
    ''' </summary>
    Public Function IsThirtyOneDayMonth(ByVal CurrentMonth As Integer) As Boolean
        Dim thirtyoneDayMonth As String = "1,3,5,7,8,10,12"
        Dim monthday As String() = thirtyoneDayMonth.Split(",")
        Dim i As Integer
        For i = 0 To monthday.Length - 1
            If monthday(i) = CurrentMonth Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the next and the previous day numbers of CurrDay, comma-separated, chosen by whether
    ''' CurrentMonth has 31 days. With no year given, February is taken to end on day 28 or 29.
    ''' </summary>
    Public Function GetDaysBeforeAfter(ByVal CurrDay As Integer, ByVal CurrentMonth As Integer) As String
        Dim BeforeAfterDays As String = Nothing
        If IsThirtyOneDayMonth(CurrentMonth) Then
            If CurrDay = 31 Then
                BeforeAfterDays = "1" & "," & "30"
            ElseIf CurrDay = 1 Then
                BeforeAfterDays = "2" & "," & "30"
            Else
                BeforeAfterDays = CurrDay + 1 & "," & CurrDay - 1
            End If
        Else
            If CurrDay = 30 Or CurrentMonth = 2 And CurrDay >= 28 Then
                BeforeAfterDays = "1" & "," & CurrDay - 1
            ElseIf CurrDay = 1 Then
                BeforeAfterDays = "2" & "," & "30"
            Else
                BeforeAfterDays = CurrDay + 1 & "," & CurrDay - 1
            End If
        End If
        Return BeforeAfterDays
    End Function

    Private Sub ThreeCalendar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        getBeforeDate(Now, "Current")
        mcCurrent.MaxSelectionCount = 1
        mcBefore.MaxSelectionCount = 1
        mcAfter.MaxSelectionCount = 1
    End Sub

    Private Sub mcAfter_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mcAfter.DateChanged
        If DoChange Then
            getBeforeDate(mcAfter.SelectionRange.Start, "After")
        End If
    End Sub

    Private Sub mcCurrent_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mcCurrent.DateChanged
        If DoChange Then
            getBeforeDate(mcCurrent.SelectionRange.Start, "Current")
        End If
    End Sub

    Private Sub mcBefore_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mcBefore.DateChanged
        If DoChange Then
            getBeforeDate(mcBefore.SelectionRange.Start, "Before")
        End If
    End Sub
End Class
