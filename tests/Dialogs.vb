''' <summary>Runs a step that shows message boxes, closing each one as it opens.</summary>
Public Module Dialogs

    Public Sub Answering(ByVal action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each form As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                           form.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

End Module
