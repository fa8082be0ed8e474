/*
 * Checks the shape areas two ways: through the window, by typing a side length, clicking the
 * button and reading the list's lines, and directly, by setting each shape's Length and rounding
 * its Area to three places.
 */
using System;
using System.Linq;
using Xunit;
namespace _11_3_3.Tests
{
    public class ShapeTests
    {
        [Fact]
        public void WindowListsTheFourShapesAreasForTheSideLength()
        {
            using (var form = new frmShapes())
            {
                form.Show();
                form.txtLength.Text = "2";
                // PerformClick runs the click handler, so the list holds "Name: area" lines in N3
                // format, such as a square of side 2 giving 4.000.
                form.btnCalculate.PerformClick();
                Assert.Equal(new[] { "Equilateral Triangle: 1.732", "Square: 4.000", "Pentagon: 6.882", "Hexagon: 10.392" },
                             form.lstAreas.Items.Cast<string>());
            }
        }

        [Fact]
        public void EachShapeComputesItsOwnAreaFormula()
        {
            // Select is lazy, so Length is set and Area computed only when Assert.Equal enumerates
            // the results; a square of side 3 gives 9.0.
            var areas = new Shape[] { new EquilateralTriangle(), new Square(), new Pentagon(), new Hexagon() }
                .Select(shape => { shape.Length = 3; return Math.Round(shape.Area(), 3); });
            Assert.Equal(new[] { 3.897, 9.0, 15.484, 23.383 }, areas);
        }
    }
}
