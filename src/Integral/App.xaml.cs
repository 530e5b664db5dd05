using System.Windows;

namespace Integral
{
    public partial class App : Application
    {
    }
}
