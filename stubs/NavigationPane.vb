' Stand-in for the Ascend.Windows.Forms NavigationPane control, which can't be had here. Only the
' members Virtual Desk sets: the pane shows one button per page, shows the chosen page, and raises
' SelectedIndexChanged when the user picks another. The colours are kept but not painted.
Namespace Ascend.Windows.Forms

    Public Class NavigationPanePage
        Inherits Panel

        Public Property Key As String
        Public Property ToolTipText As String
        Public Property ActiveGradientHighColor As Color
        Public Property ActiveGradientLowColor As Color
        Public Property GradientHighColor As Color
        Public Property GradientLowColor As Color
        Public Property HighlightGradientHighColor As Color
        Public Property HighlightGradientLowColor As Color
        Public Property ButtonFont As Font
        Public Property ButtonForeColor As Color
        Public Property Image As Image
        Public Property ImageAlign As ContentAlignment
        Public Property ImageFooter As Image
        Public Property ImageIndex As Integer = -1
        Public Property ImageIndexFooter As Integer = -1
        Public Property ImageKey As String
        Public Property ImageKeyFooter As String
        Public Property ImageList As ImageList
        Public Property ImageListFooter As ImageList
        Public Property TextAlign As ContentAlignment
    End Class

    Public Class NavigationPane
        Inherits Panel

        Public Event SelectedIndexChanged As EventHandler

        Private ReadOnly _pages As New NavigationPages(Me)
        Private _selected As NavigationPanePage

        Public ReadOnly Property NavigationPages As NavigationPages
            Get
                Return _pages
            End Get
        End Property

        Public Property SelectedNavigationPage As NavigationPanePage
            Get
                Return _selected
            End Get
            Set(ByVal value As NavigationPanePage)
                If value Is _selected Then Return
                _selected = value
                For Each page As NavigationPanePage In _pages
                    page.Visible = page Is value
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property AntiAlias As Boolean
        Public Property VisibleButtonCount As Integer
        Public Property FooterHeight As Integer
        Public Property ButtonFont As Font
        Public Property ButtonForeColor As Color
        Public Property ButtonBorderColor As Color
        Public Property ButtonActiveGradientHighColor As Color
        Public Property ButtonActiveGradientLowColor As Color
        Public Property ButtonGradientHighColor As Color
        Public Property ButtonGradientLowColor As Color
        Public Property ButtonHighlightGradientHighColor As Color
        Public Property ButtonHighlightGradientLowColor As Color
        Public Property CaptionBorderColor As Color
        Public Property CaptionFont As Font
        Public Property CaptionForeColor As Color
        Public Property CaptionGradientHighColor As Color
        Public Property CaptionGradientLowColor As Color
        Public Property FooterGradientHighColor As Color
        Public Property FooterGradientLowColor As Color
        Public Property FooterHighlightGradientHighColor As Color
        Public Property FooterHighlightGradientLowColor As Color

        Friend Sub AddPageButton(ByVal page As NavigationPanePage)
            If Not Controls.Contains(page) Then Controls.Add(page)
            page.Dock = DockStyle.Fill
            Dim button As New Button With {.Text = page.Text, .Dock = DockStyle.Bottom, .Height = 30, .Font = ButtonFont}
            AddHandler button.Click, Sub() SelectedNavigationPage = page
            AddHandler page.TextChanged, Sub() button.Text = page.Text
            Controls.Add(button)
            ' Docked before the page, so the page fills what the buttons leave.
            button.SendToBack()
            If _selected Is Nothing Then
                _selected = page
            Else
                page.Visible = False
            End If
        End Sub
    End Class

    Public Class NavigationPages
        Inherits System.Collections.ObjectModel.Collection(Of NavigationPanePage)

        Private ReadOnly _owner As NavigationPane

        Friend Sub New(ByVal owner As NavigationPane)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal pages As NavigationPanePage())
            For Each page As NavigationPanePage In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As NavigationPanePage)
            MyBase.InsertItem(index, item)
            _owner.AddPageButton(item)
        End Sub
    End Class

End Namespace
