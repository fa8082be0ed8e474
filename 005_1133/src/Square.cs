/*
 * Returns the name Square and its area, the inherited side Length squared.
 */
namespace _11_3_3
{
    internal class Square : Shape
    {

        public Square() : base()
        {
        }

        public override string Name()
        {
            return "Square";
        }

        public override double Area()
        {
            // A side of 3 gives 9.
            return Length * Length;
        }
    }

}
