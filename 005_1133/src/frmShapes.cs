using System;
using System.Drawing;
using System.Windows.Forms;
namespace _11_3_3
{
    /// <summary>
    /// The program's window: a side length in, and each shape's name and area for it out.
    /// </summary>
    internal class frmShapes : Form
    {
        internal TextBox txtLength = new TextBox { Location = new Point(90, 12), Size = new Size(60, 20) };
        internal Button btnCalculate = new Button { Location = new Point(160, 10), Size = new Size(100, 24), Text = "Compute Areas" };
        internal ListBox lstAreas = new ListBox { Location = new Point(12, 44), Size = new Size(248, 70) };

        public frmShapes()
        {
            Text = "Shapes";
            ClientSize = new Size(272, 124);
            StartPosition = FormStartPosition.CenterScreen;
            Controls.Add(new Label { Location = new Point(12, 15), AutoSize = true, Text = "Side length:" });
            Controls.AddRange(new Control[] { txtLength, btnCalculate, lstAreas });
            AcceptButton = btnCalculate;
            btnCalculate.Click += btnCalculate_Click;
        }

        private void btnCalculate_Click(object sender, EventArgs e)
        {
            // double.Parse throws if the text is not a number, and the list then keeps its old lines.
            double length = double.Parse(txtLength.Text);
            lstAreas.Items.Clear();
            foreach (Shape shape in new Shape[] { new EquilateralTriangle(), new Square(), new Pentagon(), new Hexagon() })
            {
                shape.Length = length;
                lstAreas.Items.Add(shape.Name() + ": " + shape.Area().ToString("N3"));
            }
        }

        [STAThread]
        private static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new frmShapes());
        }
    }

}
