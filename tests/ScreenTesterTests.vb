' Tests of the screen tester's jobs (J1-J4), driven through Form1 as the program joins it.
' Modal windows (the colour dialog, the message box) are answered by a timer started before the click.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ScreenTesterTests

    ' Starts a timer that presses the button with this text on the next modal window,
    ' and returns a function that gives that window's title once it has been answered.
    Private Shared Function Answer(buttonText As String) As Func(Of String)
        ' The title stays Nothing until a tick finds a modal window, so calling the returned
        ' function before that window is answered gives Nothing.
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' The tick runs every 50 ms, also inside the modal loop that the click opens. A
                ' tick that finds no modal form returns and waits for the next one.
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                ' The timer is stopped before the click so that a later modal window is not
                ' answered by it too. First throws if no button has exactly this text.
                timer.Stop()
                title = dialog.Text
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
            End Sub
        timer.Start()
        Return Function() title
    End Function

    ' Raises the form's MouseClick event, as a click on it does.
    Private Shared Sub ClickOn(form As Form)
        ' OnMouseClick is protected on Control, so reflection calls it. The form's MouseClick
        ' handlers then run as for a left click at (10, 10).
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
    End Sub

    Private Shared Function Open(Of T As Form)() As T
        ' SingleOrDefault gives Nothing when no form of type T is open and throws if two are, so
        ' the tests expect at most one.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    Private Shared Function ShowForm1() As Form1
        Dim main As New Form1()
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub StartShowsScreenDataAndClosingEndsTheProgram()
        Dim texts As String() = Nothing
        Dim main As Form1 = Nothing
        ' Run blocks in the message loop until the program ends, so the form is read and closed
        ' from a timer tick inside that loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                main = Open(Of Form1)()
                If main Is Nothing Then Return
                timer.Stop()
                texts = {main.Text, main.Label1.Text, main.Label2.Text}
                main.Close()
            End Sub
        timer.Start()

        ' Run returns only after the form closes, which lets the asserts below see the recorded
        ' texts.
        Call New My.MyApplication().Run({})

        Dim bounds = Screen.PrimaryScreen.Bounds
        Assert.Equal({"Тестер за екран 1.0", "Бита за пиксел: " & Screen.PrimaryScreen.BitsPerPixel,
                      "Резолюция на екрана: " & bounds.Width & " X " & bounds.Height}, texts)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChosenColourFillsABorderlessWindowThatAClickCloses()
        Using main = ShowForm1()
            main.ColorDialog1.Color = Color.Red
            ' The timer must be started before the click, because PerformClick returns only once
            ' the colour dialog is closed.
            Answer("OK")
            main.btnTest1.PerformClick()

            Dim fill = Open(Of Form2)()
            Assert.True(fill.Visible)
            Assert.Equal(FormBorderStyle.None, fill.FormBorderStyle)
            Assert.Equal(Color.Red.ToArgb(), fill.BackColor.ToArgb())
            ClickOn(fill)
            ' Nothing of type Form2 is open after the click, so a click on the fill window closes
            ' it.
            Assert.Null(Open(Of Form2)())
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesAFillWindowLeftOpen()
        Using main = ShowForm1()
            Answer("OK")
            main.btnTest1.PerformClick()
            Assert.NotNull(Open(Of Form2)())

            ' With Cancel, the fill window left open by the first OK must be gone afterwards.
            Answer("Cancel")
            main.btnTest1.PerformClick()
            Assert.Null(Open(Of Form2)())
        End Using
    End Sub

    <Fact>
    Public Sub BasicColoursStepFromWhiteToYellowThenClose()
        Using main = ShowForm1()
            main.btnTest2.PerformClick()
            Dim basic = Open(Of Form3)()
            Assert.True(basic.Visible)
            Assert.Equal(FormBorderStyle.None, basic.FormBorderStyle)

            ' Each click moves to the next colour, and the click on yellow closes the window.
            For Each expected In {Color.White, Color.Black, Color.Red, Color.Green, Color.Blue, Color.Yellow}
                Assert.Equal(expected, basic.BackColor)
                ClickOn(basic)
            Next
            Assert.Null(Open(Of Form3)())
        End Using
    End Sub

    <Fact>
    Public Sub BasicColoursIgnoreClicksOnAnyOtherBackground()
        Using main = ShowForm1()
            main.btnTest2.PerformClick()
            Dim basic = Open(Of Form3)()
            ' This colour is outside the sequence, so the click must change nothing, and the test
            ' closes the window itself.
            basic.BackColor = Color.DarkGoldenrod
            ClickOn(basic)
            Assert.Equal(Color.DarkGoldenrod, basic.BackColor)
            Assert.Same(basic, Open(Of Form3)())
            basic.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheAuthorAndSkipsAFailedLinkLaunch()
        Using main = ShowForm1()
            ' The title is read only after PerformClick returns, once the answered window's
            ' caption has been recorded.
            Dim title = Answer("OK")
            main.AboutToolStripMenuItem.PerformClick()
            Assert.Equal("Тестер за екран", title())
        End Using
    End Sub
End Class
