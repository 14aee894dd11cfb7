<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Showing the form first lets PerformClick on its buttons take effect, since that needs a
    ''' visible control; the caller disposes the returned form.
    ''' </summary>
    Private Shared Function Shown(lines As String()) As String_Randomizer.Form1
        Dim form As New String_Randomizer.Form1
        form.Show()
        form.TextBox1.Lines = lines
        Return form
    End Function

    <Fact>
    Public Sub RandomizePicksOneLineIntoResult()
        Dim lines = {"one", "two", "three", "four", "five"}
        Using form = Shown(lines)
            form.Button2.PerformClick()
            ' With CheckBox1 clear, one line is copied into Label1 and TextBox1 keeps its order.
            Assert.Contains(form.Label1.Text, lines)
            Assert.Equal(lines, form.TextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Public Sub RandomizeSeedsThePickFromTheClock()
        ' Ten thousand lines make a chance match about one in ten thousand.
        Dim lines = Enumerable.Range(1, 10000).Select(Function(n) "line " & n).ToArray()
        Using form = Shown(lines)
            Rnd(-1)
            form.Button2.PerformClick()
            Rnd(-1)
            Assert.NotEqual(lines(Int(Rnd() * lines.Length)), form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RandomizeWithBoxTickedShufflesTheWholeList()
        ' Twenty lines leave a shuffle unchanged only 1 time in 20!, so NotEqual is dependable.
        Dim lines = Enumerable.Range(1, 20).Select(Function(n) "line " & n).ToArray()
        Using form = Shown(lines)
            form.CheckBox1.Checked = True
            form.Button2.PerformClick()
            Assert.NotEqual(lines, form.TextBox1.Lines)
            ' Sorting both sides shows no line was lost or duplicated.
            Assert.Equal(lines.OrderBy(Function(l) l), form.TextBox1.Lines.OrderBy(Function(l) l))
            Assert.Equal("Press ""Randomize""", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RandomizeOnAnEmptyListChangesNothing()
        ' The single pick and the shuffle both run on an empty list, and the label must keep its
        ' prompt.
        Using form = Shown({})
            form.Button2.PerformClick()
            form.CheckBox1.Checked = True
            form.Button2.PerformClick()
            Assert.Equal("", form.TextBox1.Text)
            Assert.Equal("Press ""Randomize""", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpenListSaveAndSaveAsGoThroughTheirFiles()
        ' The fresh random folder keeps runs apart, and it is deleted only when every assertion
        ' passes.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim list = Path.Combine(folder, "list.txt")
        Dim copy = Path.Combine(folder, "copy.txt")
        File.WriteAllText(list, "one" & vbCrLf & "two")
        Using form = Shown({})
            ' The timer answers the Open dialog from inside its modal loop, and Using disposes the
            ' timer once the click returns.
            Using OnNextDialog(form, Sub(dialog) ChooseFile(dialog, list))
                form.OpenListToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal({"one", "two"}, form.TextBox1.Lines)
            form.TextBox1.Text = "three"
            form.SaveListToolStripMenuItem.PerformClick()
            Assert.Equal("three", File.ReadAllText(list))
            Using OnNextDialog(form, Sub(dialog) ChooseFile(dialog, copy))
                form.SaveListAsToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal("three", File.ReadAllText(copy))
            form.TextBox1.Text = "four"
            ' Save now targets the Save As path, so the opened file keeps its older text.
            form.SaveListToolStripMenuItem.PerformClick()
            Assert.Equal("four", File.ReadAllText(copy))
            Assert.Equal("three", File.ReadAllText(list))
        End Using
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub AboutOpensTheBoxAgainAfterOKClosesIt()
        Using form = Shown({})
            form.AboutThisApplicationToolStripMenuItem.PerformClick()
            Dim box = Application.OpenForms.OfType(Of String_Randomizer.AboutBox1)().Single()
            Assert.Equal("Version " & My.Application.Info.Version.ToString, box.LabelVersion.Text)
            box.OKButton.PerformClick()
            Assert.True(box.IsDisposed)
            form.AboutThisApplicationToolStripMenuItem.PerformClick()
            ' Closing the second box keeps it out of Application.OpenForms, where a later test's
            ' OnNextDialog would take it for its dialog.
            Application.OpenForms.OfType(Of String_Randomizer.AboutBox1)().Single().Close()
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = Shown({})
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
