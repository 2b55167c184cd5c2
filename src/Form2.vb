' Fills the screen with one borderless, maximized color, which the opener replaces after showing
' it, and closes on any mouse click.
Namespace ScreenTest
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        Me.BackColor = Color.DarkGoldenrod


    End Sub


    Private Sub Form2_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        Me.Close()

    End Sub
End Class
End Namespace
