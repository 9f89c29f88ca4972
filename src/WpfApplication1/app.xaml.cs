/*
 * Vector stores the difference between two points given as short coordinates, with its squared
 * length in sqrtOf and its Euclidean length. App has no code of its own.
 */
using System;
using System.Windows;

namespace WpfApplication1
{
    public class Vector
    {
        public short x { get; private set; }
        public short y { get; private set; }
        public double length { get; private set; }
        public int sqrtOf { get; private set; }
        
        public Vector(short x1, short x2, short y1, short y2)
        {
            x = (short) (x2 - x1);
            y = (short) (y2 - y1);
            // For x1=1, x2=4, y1=2, y2=6 this gives x=3, y=4, sqrtOf=25 and length 5.
            sqrtOf = x * x + y * y;
            length = Math.Sqrt(sqrtOf);
        }
        
        public Vector(short x, short y)
        {
            this.x = x;
            this.y = y;
            sqrtOf = x*x + y*y;
            length = Math.Sqrt(sqrtOf);
        }
    }
    /// <summary>
    /// App.xaml
    /// </summary>
    public partial class App : Application
    {
        
    }
}
