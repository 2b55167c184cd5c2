' Reports the color depth and primary-screen resolution on load and opens two borderless
' full-screen test forms through their default instances, one in a color chosen from a dialog and
' one starting a white-first color cycle.
Namespace ScreenTest
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Label1.Text = "Бита за пиксел: " + My.Computer.Screen.BitsPerPixel.ToString
        Me.Label2.Text = "Резолюция на екрана: " & Screen.PrimaryScreen.Bounds.Width & " X " & Screen.PrimaryScreen.Bounds.Height


    End Sub

    Private Sub btnTest1_Click(sender As Object, e As EventArgs) Handles btnTest1.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Form2.Show()
            Form2.BringToFront()
            ' The color is set after Show so that it replaces the color the form's own Load
            ' handler assigns.
            Form2.BackColor = ColorDialog1.Color
        Else
            Form2.Close()
        End If

    End Sub

    Private Sub btnTest2_Click(sender As Object, e As EventArgs) Handles btnTest2.Click
        Form3.Show()
        Form3.BringToFront()
        Form3.BackColor = Color.White
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Иван Петров - contact@author.example" + vbNewLine + "www.author.example", MsgBoxStyle.Information, "Тестер за екран")
        On Error Resume Next

        ' On Error Resume Next lets a failure to open the page pass without raising an error.
        Process.Start("http://www.author.example/")

    End Sub
End Class
End Namespace
