' Appends a blank line, the current timestamp and the message to a text file in the working
' directory, with one file per day named by a day, abbreviated month and two-digit year suffix.
' The writer is closed even when writing fails, and the error still propagates.
Imports System.IO

Namespace MSAccessDB
Public NotInheritable Class DataAccessErrorLog

    Public Shared Sub LogError(ByVal pMessage As String)
        Dim finfo As FileInfo
        Dim w As StreamWriter = Nothing
        Try
            finfo = New FileInfo("DataAccessErrorLog" & Format(DateTime.Now, "_ddMMMyy") & ".txt")
            w = finfo.AppendText()
            w.WriteLine("")

            w.WriteLine(DateTime.Now.ToString())
            w.WriteLine(pMessage)

            w.Flush()
        Catch
            Throw
        Finally
            If w IsNot Nothing Then w.Close()
        End Try
    End Sub

End Class
End Namespace
