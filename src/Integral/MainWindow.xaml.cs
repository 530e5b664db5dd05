/*
 * Computes a definite integral of one fixed function over [a, b] with the trapezoidal rule in a
 * WPF window. Enter_Click parses the three text boxes, clears them, passes the function and the
 * bounds to integr, and shows the sum in resultline. The two TextChanged handlers enable Enter
 * only while all three boxes hold text.
 */
using System;
using System.Windows;
using System.Windows.Controls;
using System.Globalization;

namespace Integral
{
    public partial class MainWindow : Window
    {
        public delegate double f(double x);

        public MainWindow()
        {
            InitializeComponent();
        }

        public double function(double x)
        {
            // Yields NaN for x above 16/3 and divides by zero at x = 0, so such bounds make the
            // result NaN or infinite.
            return Math.Sqrt(16 - 3 * x) / Math.Sin(x);
        }
        public double integr(f func, double a, double b, double n)
        {
            double result = 0;
            // Strip width; for a = 0, b = 2, n = 4, h = 0.5, giving strips [0, 0.5] through [1.5,
            // 2].
            double h = (b - a) / n;

            // Runs n times for a whole n; n=0 makes h infinite and sums nothing.
            for (double i = 0; i <= n - 1; i++)
            {
                double x1 = a + h * i;
                double x2 = a + h * (i + 1);
                // Each strip adds the mean of its two end values times its width.
                result += (func(x1) + func(x2)) * h / 2;
            }

            return result;
        }

        public void Enter_Click(object sender, RoutedEventArgs e)
        {
            // Parsing follows the current culture; a and b take its decimal separator alone, and the
            // number of steps n is a whole number.
            if (!double.TryParse(aline.Text, NumberStyles.Float, CultureInfo.CurrentCulture, out double A)
                || !double.TryParse(bline.Text, NumberStyles.Float, CultureInfo.CurrentCulture, out double B)
                || !int.TryParse(nline.Text, NumberStyles.Integer, CultureInfo.CurrentCulture, out int N))
            {
                MessageBox.Show("Bitte geben Sie für a und b Zahlen und für n eine ganze Zahl ein.");
                return;
            }
            aline.Text = "";
            bline.Text = "";
            nline.Text = "";

            double result_integral = integr(function, A, B, N);
            resultline.Text = string.Format("{0}", result_integral);
        }

        public void aline_TextChanged(object sender, TextChangedEventArgs e)
        {
            // Only checks for text; Enter_Click does the number validation.
            if (aline.Text != "" && bline.Text != "" && nline.Text != "")
                Enter.IsEnabled = true;
            else
                Enter.IsEnabled = false;
        }

        public void bline_TextChanged(object sender, TextChangedEventArgs e)
        {
            if (aline.Text != "" && bline.Text != "" && nline.Text != "")
                Enter.IsEnabled = true;
            else
                Enter.IsEnabled = false;
        }
    }
}
