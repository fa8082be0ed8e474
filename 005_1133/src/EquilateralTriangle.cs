/*
 * Returns an equilateral triangle's name and its area, computed from the side Length inherited
 * from Shape.
 */
using System;
namespace _11_3_3
{
    internal class EquilateralTriangle : Shape
    {

        public EquilateralTriangle() : base()
        {
        }

        public override string Name()
        {
            return "Equilateral Triangle";
        }

        public override double Area()
        {
            // Uses s²·√3/4, so a side of 2 gives 4 × 1.732 / 4 ≈ 1.732.
            return Length * Length * Math.Sqrt(3.0) / 4.0;
        }
    }

}
