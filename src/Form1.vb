''' <summary>
''' A window for editing a word list held in TextBox1. Open list loads a file's text and stores its
''' path in openedFile, Save list overwrites that path, and Save as writes to a chosen path and
''' stores it. Button2 either shuffles every line through mixx, which swaps random pairs of entries
''' in place, or shows one random line in Label1.
''' </summary>
Public Class Form1

    'Set variables
    Private openedFile As String

    'Shuffle strings in array
    Public Function mixx(arr As Array)
        ' Seeds Rnd from the system timer, so each call produces a different order.
        Randomize()
        Dim i As Integer
        Dim firstItem, secondItem, first, second
        ' i starts at 0, so the loop makes 10001 swaps; a pass where first equals second leaves
        ' the array unchanged.
        Do Until i > 10000
            ' Int(Rnd() * Length) yields an index from 0 to Length - 1; with 5 lines, 0 through 4.
            first = Int(Rnd() * arr.Length)
            second = Int(Rnd() * arr.Length)
            firstItem = arr(first)
            secondItem = arr(second)
            arr(second) = firstItem
            arr(first) = secondItem
            i += 1
        Loop
        ' The swaps act on arr itself, so the caller's array is reordered as well as returned.
        Return arr
    End Function

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OpenListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenListToolStripMenuItem.Click
        Dim file As New OpenFileDialog
        If file.ShowDialog = DialogResult.OK Then
            TextBox1.Text = My.Computer.FileSystem.ReadAllText(file.FileName)
            ' The path is stored only after the read succeeds, so a failed read keeps the previous
            ' path.
            openedFile = file.FileName
        End If
    End Sub

    Private Sub SaveListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveListToolStripMenuItem.Click
        ' Only writes once Open list or Save as has set openedFile; False overwrites the file instead of
        ' appending.
        If Not String.IsNullOrEmpty(openedFile) Then
            My.Computer.FileSystem.WriteAllText(openedFile, TextBox1.Text, False)
        End If
    End Sub

    Private Sub SaveListAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveListAsToolStripMenuItem.Click
        Dim file As New SaveFileDialog
        file.FileName = "WordList"
        file.Filter = "Unicode text file (*.txt)|*.txt|All files (*.*)|*.*"
        If file.ShowDialog = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(file.FileName, TextBox1.Text, False)
            openedFile = file.FileName
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        If Not String.IsNullOrEmpty(TextBox1.Text) Then
            ' Lines hands back a separate array, so assigning the result back is what updates the
            ' box.
            TextBox1.Lines = mixx(TextBox1.Lines)
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' When checked, the whole list is reordered; otherwise one random line is shown in Label1.
        If CheckBox1.Checked = True Then
            If Not String.IsNullOrEmpty(TextBox1.Text) Then
                TextBox1.Lines = mixx(TextBox1.Lines)
            End If
        Else
            If Not String.IsNullOrEmpty(TextBox1.Text) Then
                Randomize()
                ' A trailing newline adds an empty last line, which can be picked here.
                Dim rValue As Integer = Int(Rnd() * TextBox1.Lines.Length)
                Label1.Text = TextBox1.Lines(rValue)
            End If
        End If
    End Sub

    Private Sub AboutThisApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutThisApplicationToolStripMenuItem.Click
        ' Show opens the about box without blocking this form.
        AboutBox1.Show()
    End Sub
End Class
