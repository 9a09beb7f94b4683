' Stand-in for the BurtonSoftware.ThemeKit control library (themed forms, buttons and tool strips),
' which can't be had here. Only the members Virtual Desk calls: plain Windows Forms controls that
' keep the Style and Theme they are given.
Namespace BurtonSoftware.ThemeKit

    Public Class ThemeForm
        Inherits Form

        Public Property Style As String
        Public Property Theme As String
    End Class

    Public Class ThemeButton
        Inherits Button

        Public Enum DropDownPosition
            Left
            Right
        End Enum

        Public Property Style As String
        Public Property DropDownAlignment As DropDownPosition = DropDownPosition.Right
        ''' <summary>Shown under the button when it is clicked.</summary>
        Public Property DropDown As ContextMenuStrip

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If DropDown IsNot Nothing Then
                Dim x As Integer = If(DropDownAlignment = DropDownPosition.Left, Width - DropDown.Width, 0)
                DropDown.Show(Me, New Point(x, Height))
            End If
        End Sub
    End Class

    Public Class ThemeToolStrip
        Inherits ToolStrip

        Public Property Style As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(New ToolStripItem() {})
            container.Add(Me)
        End Sub
    End Class

End Namespace
