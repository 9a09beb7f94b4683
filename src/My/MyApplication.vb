' On startup, reads the app's configuration file and, if the appSettings entry "Configure" is
' "True", shows the initial setup dialog; answering No ends the process.
Imports System.Xml
Namespace My
Partial Friend Class MyApplication

    Public Function CheckAppSettings(ByVal KeyName As String, ByVal KeyValue As String)
        Dim config As New XmlDocument
        ' The file is read fresh from disk, so changes saved since launch are seen.
        config.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        For Each xElement As XmlNode In config.DocumentElement
            Select Case xElement.Name
                Case "appSettings"
                    For Each xNode As XmlNode In xElement.SelectNodes("add")
                        ' Matches each add entry by position: the key first, then its value.
                        If xNode.Attributes(0).Value = KeyName Then
                            If xNode.Attributes(1).Value = KeyValue Then
                                Dim FrmSetup As New FrmInitialSetup
                                ' End stops the whole application at once; any other dialog result
                                ' lets startup continue.
                                If FrmSetup.ShowDialog() = System.Windows.Forms.DialogResult.No Then
                                    End
                                End If
                            End If
                        End If
                    Next
            End Select
        Next
        ' Every path that doesn't end the process returns True.
        Return True
    End Function

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        CheckAppSettings("Configure", "True")
    End Sub
End Class
End Namespace
