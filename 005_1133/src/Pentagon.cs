/*
 * Returns a regular pentagon's name and its area, computed from the inherited side Length.
 */
using System;
namespace _11_3_3
{
    internal class Pentagon : Shape
    {

        public Pentagon() : base()
        {
        }

        public override string Name()
        {
            return "Pentagon";
        }

        public override double Area()
        {
            // The factor √(25+10√5)/4 is about 1.720, so a side of 2 gives about 6.88.
            return Length * Length * Math.Sqrt(25.0 + 10.0 * Math.Sqrt(5.0)) / 4.0;
        }
    }

}
