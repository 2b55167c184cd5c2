/*
 * Shows the primary screen's size in two labels and places four elements at 10% and 90% of its
 * width and height. It then polls the cursor every 20 ms through a shared timer and writes its X
 * and Y to two other labels.
 */
using System.Windows;
using System.Windows.Controls;
using System.Windows.Input;
using System.Windows.Threading;
using System;
using System.Windows.Media.Media3D;
using System.Windows.Media.TextFormatting;

namespace ScreenTest;

public partial class MainWindow : Window
{
    /// <summary>
    /// Static, so all MainWindow instances share one timer, and each constructor call adds another
    /// Tick handler to it.
    /// </summary>
    private static DispatcherTimer timer = new DispatcherTimer();

    public MainWindow()
    {
        InitializeComponent();

        // showing the size of primary screen
        LblSize1.Content = "Primary screen with:   " + SystemParameters.PrimaryScreenWidth.ToString();
        LblSize2.Content = "Primary screen height: " + SystemParameters.PrimaryScreenHeight.ToString();

        // For a 1920 by 1080 screen, E1 gets left and top margins of 192 and 108, and E4 gets 1728
        // and 972.
        E1.Margin = new Thickness(SystemParameters.PrimaryScreenWidth*0.1, SystemParameters.PrimaryScreenHeight*0.1, 0, 0);
        E2.Margin = new Thickness(SystemParameters.PrimaryScreenWidth*0.1, SystemParameters.PrimaryScreenHeight*0.9, 0, 0);
        E3.Margin = new Thickness(SystemParameters.PrimaryScreenWidth*0.9, SystemParameters.PrimaryScreenHeight*0.1, 0, 0);
        E4.Margin = new Thickness(SystemParameters.PrimaryScreenWidth*0.9, SystemParameters.PrimaryScreenHeight*0.9, 0, 0);

        // showing position of mouse
        timer.Interval = new TimeSpan(0, 0, 0, 0, 20); // days, hours, minutes, seconds, milliseconds
        timer.Tick += new EventHandler(MouseHandler); // event handler, repeat itself
        timer.Start();
    }
    private void MouseHandler(object sender, System.EventArgs e)
    {
        // X and Y come from two separate reads of Cursor.Position.
        LblCoord1.Content = "X: " + System.Windows.Forms.Cursor.Position.X;
        LblCoord2.Content = "Y: " + System.Windows.Forms.Cursor.Position.Y;
    }

    private void BtnExit(object sender, System.EventArgs e)
    {
        // Ends the process with exit code 110.
        Environment.Exit(110);
    }

}
