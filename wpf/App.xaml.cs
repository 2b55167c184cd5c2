using System.Windows;

namespace ScreenTest;

public partial class App : Application {

}
