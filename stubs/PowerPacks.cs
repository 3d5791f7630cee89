// Stands in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), which is
// not to be had on this host. frmMain's designer puts two horizontal lines (LineS1, LineS2) on
// Panel2 through them. Only what the designer sets is here: the container is a plain control
// that draws its lines on paint, and the lines keep their end points.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
	public abstract class Shape
	{
		public string Name { get; set; }

		internal abstract void Draw(Graphics g);
	}

	/// <summary>
	/// The end points are in the container's coordinates. The designer sets them before the
	/// form is shown, so setting them does not repaint.
	/// </summary>
	public class LineShape : Shape
	{
		public int X1 { get; set; }
		public int X2 { get; set; }
		public int Y1 { get; set; }
		public int Y2 { get; set; }

		internal override void Draw(Graphics g)
		{
			g.DrawLine(SystemPens.WindowText, X1, Y1, X2, Y2);
		}
	}

	public class ShapeContainer : UserControl
	{
		private readonly List<Shape> shapes = new List<Shape>();

		/// <summary>
		/// The designer adds the lines with Shapes.AddRange.
		/// </summary>
		public List<Shape> Shapes
		{
			get { return shapes; }
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			foreach (Shape shape in shapes)
			{
				shape.Draw(e.Graphics);
			}
		}
	}
}
