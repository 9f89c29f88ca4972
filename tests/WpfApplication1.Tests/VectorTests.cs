/*
 * Xunit tests expecting Vector, built from two points or from one coordinate pair, to give
 * matching x, y, sqrtOf and length values.
 */
using Xunit;

namespace WpfApplication1.Tests
{
    public class VectorTests
    {
        [Fact]
        public void TwoPoints_TakeBothXThenBothY()
        {
            // Arguments are expected as x1, x2, y1, y2: x = 4 - 1 = 3, y = 6 - 2 = 4, so sqrtOf is
            // 9 + 16 = 25 and length is 5.
            var vector = new Vector(1, 4, 2, 6);
            Assert.Equal(3, vector.x);
            Assert.Equal(4, vector.y);
            Assert.Equal(25, vector.sqrtOf);
            Assert.Equal(5, vector.length);
        }

        [Fact]
        public void Coordinates_GiveLengthAndSquare()
        {
            var vector = new Vector(3, 4);
            Assert.Equal(25, vector.sqrtOf);
            Assert.Equal(5, vector.length);
        }
    }
}
