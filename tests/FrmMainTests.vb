''' <summary>
''' Drives frmMain's Button1. A numeric count in txtNum yields that many lowercase letters in
''' TextBox1, while a non-numeric count raises a message box that OnNextDialog reads and closes,
''' leaving TextBox1 empty.
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub GoWritesThatManyLetters()
        Using form As New String_Randomizer.frmMain
            form.Show()
            form.txtNum.Text = "12"
            form.Button1.PerformClick()
            Assert.Matches("^[a-z]{12}$", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GoWithACountThatIsNoNumberShowsInvalidNumber()
        Using form As New String_Randomizer.frmMain
            form.Show()
            form.txtNum.Text = "ten"
            Dim message As String = Nothing
            ' Mono's message box keeps its text in this field.
            Using OnNextDialog(form, Sub(dialog)
                                         ' The text is read inside the modal loop before Close, so
                                         ' message is set by the time PerformClick returns.
                                         message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                                         dialog.Close()
                                     End Sub)
                form.Button1.PerformClick()
            End Using
            Assert.Equal("Invalid Number", message)
            Assert.Equal("", form.TextBox1.Text)
        End Using
    End Sub

End Class
