/*
 * The window reads short coordinates from its text boxes and builds a Vector from them. One button
 * shows the difference between two points and its length. The other shows the length of a given
 * vector and its root form. A shared text handler empties any box holding a non-digit character.
 */
using System;
using System.Text.RegularExpressions;
using System.Windows;
using System.Windows.Controls;

namespace WpfApplication1
{
    /// <summary>
    /// MainWindow.xaml
    /// </summary>
    public partial class MainWindow : Window
    {
        private Regex numbers = new Regex("[0-9]");

        public MainWindow()
        {
            InitializeComponent();
            x1.Text = "X₁";
            x2.Text = "X₂";
            y1.Text = "Y₁";
            y2.Text = "Y₂";
            // Both results stay hidden until their button gets text that parses.
            VCResult.Visibility = Visibility.Collapsed;
            VLResult.Visibility = Visibility.Collapsed;
        }

        private void Calculate_OnClick(object sender, RoutedEventArgs e)
        {
            // A box that is empty or holds a number beyond the short range gives no result.
            if (!short.TryParse(x1c.Text, out var sx1) || !short.TryParse(x2c.Text, out var sx2) || !short.TryParse(y1c.Text, out var sy1) || !short.TryParse(y2c.Text, out var sy2))
            {
                VCResult.Visibility = Visibility.Collapsed;
                return;
            }
            var vector = new Vector(sx1, sx2, sy1, sy2);
            VCResult.Visibility = Visibility.Visible;
            VCResult.Text = "Координаты: { " + vector.x + "; " + vector.y + " } Длина: " + vector.length;
        }

        private void CalculateL_OnClick(object sender, RoutedEventArgs e)
        {
            if (!short.TryParse(coordsx.Text, out var sx) || !short.TryParse(coordsy.Text, out var sy))
            {
                VLResult.Visibility = Visibility.Collapsed;
                return;
            }
            var vector = new Vector(sx, sy);
            // For coordinates 3 and 4 this shows "Длина: 5 (√25)".
            VLResult.Text = "Длина: " + vector.length + " (" + "√" + vector.sqrtOf + ")";
            VLResult.Visibility = Visibility.Visible;
        }

        private void AnyBox_OnTextChanged(object sender, TextChangedEventArgs e)
        {
            var box = (TextBox) sender;
            var matches = numbers.Matches(box.Text);
            // Each match is a single digit, so the count equals the length only if every character
            // is a digit. This rejects a minus sign, which means negative values can't be typed
            // into a box using this handler. Empty text has zero matches and zero length, so it
            // stays.
            if (!matches.Count.Equals(box.Text.Length))
            {
                box.Text = "";
            }
        }
    }
}
