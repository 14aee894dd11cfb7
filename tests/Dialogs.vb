' Answers the modal dialogs that the forms open, from a timer that ticks inside their modal loop.
Friend Module Dialogs

    Friend Function OnNextDialog(owner As Form, answer As Action(Of Form)) As Timer
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot owner)
                                    If dialog IsNot Nothing Then
                                        ticker.Stop()
                                        answer(dialog)
                                    End If
                                End Sub
        ticker.Start()
        Return ticker
    End Function

    ' Types a path into Mono's file dialog and presses its Open or Save button.
    Friend Sub ChooseFile(dialog As Form, path As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
    End Sub

End Module
