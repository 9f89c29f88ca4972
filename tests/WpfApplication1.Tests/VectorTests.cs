using Xunit;

namespace WpfApplication1.Tests
{
    public class VectorTests
    {
        [Fact]
        public void TwoPoints_TakeBothXThenBothY()
        {
            var orda = new Vector(1, 4, 2, 6);
            Assert.Equal(3, orda.x);
            Assert.Equal(4, orda.y);
            Assert.Equal(25, orda.sqrtOf);
            Assert.Equal(5, orda.length);
        }

        [Fact]
        public void Coordinates_GiveLengthAndSquare()
        {
            var orda = new Vector(3, 4);
            Assert.Equal(25, orda.sqrtOf);
            Assert.Equal(5, orda.length);
        }
    }
}
