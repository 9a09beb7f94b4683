' Dialog that lets the user pick one SQL Server instance from a checked list and reports the
' choice through sqlselected and DialogResult. getNames fills the list and must be called before
' the dialog is shown, since the Load handler does nothing.
Imports Microsoft.SqlServer
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Nmo
Imports System.Data

Imports SQLDMO

Public Class gFrmSQLServer
    Dim sqldmoApp As SQLDMO.Application
    Dim sqldmoList As SQLDMO.NameList
    Dim sqlmag As Microsoft.SqlServer.Management.Nmo.Application
    ''' <summary>
    ''' Holds the name of the most recently checked server, or "" after that item is unchecked.
    ''' </summary>
    Public sqlselected As String
    ''' <summary>
    ''' The False argument asks SMO to enumerate servers across the network, not only local ones.
    ''' The list is never cleared, so calling this again adds duplicate names.
    ''' </summary>
    Public Function getNames() As Boolean
        Dim svrNames As DataTable = SmoApplication.EnumAvailableSqlServers(False)
        For Each dtr As DataRow In svrNames.Rows
            sqllist.Items.Add(dtr("Name"))
        Next
        Return True


    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub gFrmSQLServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' ItemCheck fires before the check state changes and also fires on uncheck, so sqlselected
    ''' takes the item being checked and is cleared when that item is unchecked again.
    ''' </summary>
    Private Sub sqllist_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles sqllist.ItemCheck
        ' Checking a second item replaces the stored name even though the first item stays
        ' checked.
        If e.NewValue = CheckState.Checked Then
            sqlselected = sqllist.Items(e.Index).ToString
        ElseIf sqlselected = sqllist.Items(e.Index).ToString Then
            sqlselected = ""
        End If
        MsgBox(sqlselected)
    End Sub

    Private Sub sqllist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sqllist.SelectedIndexChanged

    End Sub
End Class
