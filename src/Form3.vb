' Cycles a borderless, maximized screen through solid colors, one per click, and closes after the
' last one.
Namespace ScreenTest
Public Class Form3


    Private Sub Form3_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' The order is White, Black, Red, Green, Blue, Yellow, then close. The opener must set
        ' White after Load, because DarkGoldenrod from Load matches no branch and clicks would
        ' then do nothing.
        If Me.BackColor = Color.White Then
            Me.BackColor = Color.Black
        ElseIf Me.BackColor = Color.Black Then
            Me.BackColor = Color.Red
        ElseIf Me.BackColor = Color.Red Then
            Me.BackColor = Color.Green
        ElseIf Me.BackColor = Color.Green Then
            Me.BackColor = Color.Blue
        ElseIf Me.BackColor = Color.Blue Then
            Me.BackColor = Color.Yellow
        ElseIf Me.BackColor = Color.Yellow Then
            Me.Close()

        End If

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        Me.BackColor = Color.DarkGoldenrod


    End Sub
End Class
End Namespace
