Namespace ScreenTest
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim h As Integer
        Dim w As Integer

        ' Primary monitor only, whichever monitor this form is on.
        w = Screen.PrimaryScreen.Bounds.Width
        h = Screen.PrimaryScreen.Bounds.Height
        Me.Label1.Text = "Бита за пиксел: " + My.Computer.Screen.BitsPerPixel.ToString
        Me.Label2.Text = "Резолюция на екрана: " & w & " X " & h


    End Sub

    Private Sub btnTest1_Click(sender As Object, e As EventArgs) Handles btnTest1.Click
        Dim DialogResult As DialogResult

        DialogResult = ColorDialog1.ShowDialog()
        If DialogResult = DialogResult.OK Then
            Form2.Show()
            Form2.BringToFront()
            ' Set after Show, because Show runs Form2_Load, which overwrites BackColor.
            Form2.BackColor = ColorDialog1.Color
        Else
            ' Cancel closes a fill window left open from an earlier pick.
            Form2.Close()
        End If

    End Sub

    Private Sub btnTest2_Click(sender As Object, e As EventArgs) Handles btnTest2.Click
        Form3.Show()
        Form3.BringToFront()
        Form3.BackColor = Color.White
    End Sub

    Private Sub MnuMenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MnuMenuToolStripMenuItem.Click
        MsgBox("Иван Петров - contact@author.example" + vbNewLine + "www.author.example", MsgBoxStyle.Information, "Тестер за екран")
        ' From here on, runtime errors such as a failed link launch are skipped.
        On Error Resume Next

        Dim Url As String
        Url = "http://www.author.example/"

        Process.Start(Url)

    End Sub
End Class
End Namespace
