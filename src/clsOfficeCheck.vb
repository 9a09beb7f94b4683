Imports Microsoft.Win32
Imports System.IO

''' <summary>
''' Finds which major Office version is installed for one application, using its App Paths registry
''' entry and the version information of its executable.
''' </summary>
Public Class clsOfficeCheck

    '---------------------------------------------------------------------------------------
    ' Type             : Enum
    ' Name             : OfficeVersion
    ' Purpose          : define what major version of Microsoft Office is installed
    ' Creation         : 2003/10/17
    '---------------------------------------------------------------------------------------
    Public Enum OfficeVersion
        v2003
        v2007
    End Enum


    '---------------------------------------------------------------------------------------
    ' Type             : Enum
    ' Name             : OfficeComponent
    ' Purpose          : define the various applications in Office that we are looking for 
    '                    version information on  
    ' Creation         : 2003/10/17
    '---------------------------------------------------------------------------------------
    Public Enum OfficeComponent
        Word
        Excel
        PowerPoint
        Outlook
    End Enum


    '---------------------------------------------------------------------------------------
    ' Type             : Function
    ' Name             : GetComponentPath
    ' Purpose          : find the major version for various Microsoft Office 2003 apps
    ' Subfunctions     : GetMajorVersion
    ' Creation         : 2003/10/17
    '---------------------------------------------------------------------------------------
    Public Function GetComponentPath(ByVal _component As OfficeComponent) As String
        ' Returns "2003", "2007", or "0" when the application is not found or its version is not
        ' one of those two.
        Dim registryKey As RegistryKey
        Dim sApp As String = String.Empty
        Dim sKeyValue As String = String.Empty
        Select Case _component
            Case OfficeComponent.Word
                sApp = "winword.exe"
            Case OfficeComponent.Excel
                sApp = "excel.exe"
            Case OfficeComponent.PowerPoint
                sApp = "powerpnt.exe"
            Case OfficeComponent.Outlook
                sApp = "outlook.exe"
        End Select
        ' Determine where to attempt to access the registry hive.
        registryKey = Registry.CurrentUser

        ' The current user hive is tried first. Errors are swallowed, so a missing or unreadable
        ' key simply leaves sKeyValue empty.
        Try
            ' Open the key.
            registryKey = registryKey.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\App Paths\" + Chr(92) + sApp, False)
            ' If the return value is Nothing we didn't find it.
            If registryKey IsNot Nothing Then
                ' Pull out the value.
                sKeyValue = registryKey.GetValue(String.Empty).ToString()
                registryKey.Close()
            End If
        Catch ex As Exception
            Err.Clear()
        End Try
        registryKey = Registry.LocalMachine
        ' The local machine hive is consulted only when the current user hive gave no path.
        If String.IsNullOrEmpty(sKeyValue) Then
            Try
                registryKey = registryKey.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\App Paths\" & Chr(92) & sApp, False)
                If registryKey IsNot Nothing Then
                    sKeyValue = registryKey.GetValue(String.Empty).ToString
                End If
            Catch ex As Exception
                Err.Clear()
            End Try
        End If
        If registryKey IsNot Nothing Then
            registryKey.Close()
        End If
        ' The default value of the key is the full path of the executable, and an empty path ends
        ' as "0".
        Return GetMajorVersion(sKeyValue)
    End Function


    '---------------------------------------------------------------------------------------
    ' Type             : Function
    ' Name             : GetMajorVersion
    ' Purpose          : find the major version 
    ' Creation         : 2003/10/17
    '---------------------------------------------------------------------------------------
    Private Function GetMajorVersion(ByVal _path As String) As Integer

        Dim retVal As Integer = 0

        ' File.Exists is false for an empty or missing path, so retVal stays 0 without reading
        ' version information.
        If File.Exists(_path) Then
            Try
                Dim fVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(_path)
                retVal = fVersionInfo.FileMajorPart
            Catch ex As Exception
                Err.Clear()
            End Try
        End If

        ' A file major part of 11 gives 2003 and 12 gives 2007. Any other value, including later
        ' releases, falls through to 0.
        Select Case retVal
            Case 11 + 0
                Return "2003"
            Case 11 + 1
                Return "2007"
        End Select

        Return "0"

    End Function

End Class
