''' <summary>
''' Fills TextBox1 with random lowercase letters when Button1 is clicked, until its length reaches
''' the number typed in txtNum; the random generator is seeded once when the form is built, and each
''' click starts from an empty box.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs the single-threaded apartment for its message loop.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Seeds Rnd from the system timer, so each run gives a different sequence.
        Randomize()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Clear()
        Dim [Char] As Integer

        Try
            ' txtNum's text is converted to a number for this comparison; non-numeric or empty
            ' text throws and lands in the Catch, while zero or a negative number leaves the box
            ' empty.
            Do While Me.TextBox1.TextLength < txtNum.Text
                ' Rnd is in [0,1), so this is 1 to 26; e.g. 0.5 gives 14, which appends "n".
                [Char] = Int(Rnd() * 26 + 1)
                If [Char] = 1 Then TextBox1.AppendText("a")
                If [Char] = 2 Then TextBox1.AppendText("b")
                If [Char] = 3 Then TextBox1.AppendText("c")
                If [Char] = 4 Then TextBox1.AppendText("d")
                If [Char] = 5 Then TextBox1.AppendText("e")
                If [Char] = 6 Then TextBox1.AppendText("f")
                If [Char] = 7 Then TextBox1.AppendText("g")
                If [Char] = 8 Then TextBox1.AppendText("h")
                If [Char] = 9 Then TextBox1.AppendText("i")
                If [Char] = 10 Then TextBox1.AppendText("j")
                If [Char] = 11 Then TextBox1.AppendText("k")
                If [Char] = 12 Then TextBox1.AppendText("l")
                If [Char] = 13 Then TextBox1.AppendText("m")
                If [Char] = 14 Then TextBox1.AppendText("n")
                If [Char] = 15 Then TextBox1.AppendText("o")
                If [Char] = 16 Then TextBox1.AppendText("p")
                If [Char] = 17 Then TextBox1.AppendText("q")
                If [Char] = 18 Then TextBox1.AppendText("r")
                If [Char] = 19 Then TextBox1.AppendText("s")
                If [Char] = 20 Then TextBox1.AppendText("t")
                If [Char] = 21 Then TextBox1.AppendText("u")
                If [Char] = 22 Then TextBox1.AppendText("v")
                If [Char] = 23 Then TextBox1.AppendText("w")
                If [Char] = 24 Then TextBox1.AppendText("x")
                If [Char] = 25 Then TextBox1.AppendText("y")
                If [Char] = 26 Then TextBox1.AppendText("z")
            Loop
        Catch ex As Exception
            ' Drops anything appended before the failure.
            TextBox1.Clear()
            MessageBox.Show("Invalid Number")
        End Try
    End Sub
End Class
