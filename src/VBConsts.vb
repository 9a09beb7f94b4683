''' <summary>
''' Names list view column value kinds and three-way comparison outcomes.
''' </summary>
Public Enum ListViewColumnType As Integer
    Text = 1
    Numeric = 2
    [Date] = 3
    AutoDetect = 4
End Enum
Public Enum CompareResult
    ''' <summary>
    ''' Signs follow the usual negative, zero, positive comparer convention.
    ''' </summary>
    FirstIsSmallerThanSecond = -1
    FirstIsEqualToSecond = 0
    FirstIsBiggerThanSecond = 1
End Enum
