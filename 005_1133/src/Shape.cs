namespace _11_3_3
{
    /// <summary>
    /// A regular shape whose sides all have the same Length; each kind gives its name and area.
    /// </summary>
    internal abstract class Shape
    {
        public double Length { get; set; }

        public abstract string Name();

        public abstract double Area();
    }

}
