/*
 * Returns a regular hexagon's name and its area, computed from the inherited side Length.
 */
using System;
namespace _11_3_3
{
    internal class Hexagon : Shape
    {

        public Hexagon() : base()
        {
        }

        public override string Name()
        {
            return "Hexagon";
        }

        public override double Area()
        {
            // Uses 3√3/2·s², the area of six equilateral triangles, so a side of 2 gives 4 × 2.598
            // ≈ 10.39.
            return Length * Length * 3.0 * Math.Sqrt(3.0) / 2.0;
        }
    }

}
