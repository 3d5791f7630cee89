// Stands in for AxGoSpreadLib.AxGoSpread (002_AxGoSpreadLib), the ActiveX wrapper of the
// spreadsheet grid, in the app on this host. Mono cannot host ActiveX: AxHost.CreateHandle throws
// NotSupportedException, so a form showing an AxHost child dies. This is a managed control with
// the same name and only the members frmMain and its designer call. The text of every cell is
// kept in a table here; a DataGridView in virtual mode shows that table and writes what the user
// types back into it, so GetText reads typed text too. 002 itself still builds on its own.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace AxGoSpreadLib
{
	public class AxGoSpread : UserControl, ISupportInitialize
	{
		/// <summary>
		/// The real control takes each grid's size from its OcxState, which this host has none of,
		/// so every grid starts at one size that covers the callers: agsTotal and agsSubTotal are
		/// read down to row 8 and agsHdai across to column 15, while stPrn copies agsHKZ1's rows 1
		/// to GetMaxRows - 2 into seven slots, so that grid must have at most 9 rows.
		/// </summary>
		private const int DefaultMaxRows = 9;
		private const int DefaultMaxCols = 16;

		/// <summary>
		/// Indexed [row, column], both from 0. Null or "" is an empty cell.
		/// </summary>
		private string[,] cells = new string[DefaultMaxRows, DefaultMaxCols];

		private readonly DataGridView view = new DataGridView();

		public AxGoSpread()
		{
			// Row 0 and column 0 are ordinary cells, so the grid shows no headers of its own.
			view.Dock = DockStyle.Fill;
			view.VirtualMode = true;
			view.RowHeadersVisible = false;
			view.ColumnHeadersVisible = false;
			view.AllowUserToAddRows = false;
			view.AllowUserToDeleteRows = false;
			view.AllowUserToResizeRows = false;
			view.CellValueNeeded += (s, e) => e.Value = cells[e.RowIndex, e.ColumnIndex];
			view.CellValuePushed += (s, e) => cells[e.RowIndex, e.ColumnIndex] = Convert.ToString(e.Value);
			Controls.Add(view);
			ShowSize();
		}

		/// <summary>
		/// Kept only so the designer can set it, possibly to Nothing. Nothing reads it.
		/// </summary>
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public AxHost.State OcxState { get; set; }

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		public virtual bool SetMaxRows(int nMaxRows)
		{
			return SetSize(nMaxRows, cells.GetLength(1));
		}

		public virtual bool SetMaxCols(int nMaxCols)
		{
			return SetSize(cells.GetLength(0), nMaxCols);
		}

		public virtual int GetMaxRows()
		{
			return cells.GetLength(0);
		}

		/// <summary>
		/// Row first, then column. False, and nothing written, for a cell outside the grid.
		/// </summary>
		public virtual bool SetText(int iy, int ix, string pBuf)
		{
			if (!InRange(iy, ix))
			{
				return false;
			}
			cells[iy, ix] = pBuf;
			view.InvalidateCell(ix, iy);
			return true;
		}

		/// <summary>
		/// True with the cell's text in pBuf. For an empty cell or one outside the grid it returns
		/// False and leaves pBuf as it was, since callers pass typed fields by reference.
		/// </summary>
		public virtual bool GetText(ref string pBuf, int iy, int ix)
		{
			if (!InRange(iy, ix) || string.IsNullOrEmpty(cells[iy, ix]))
			{
				return false;
			}
			pBuf = cells[iy, ix];
			return true;
		}

		/// <summary>
		/// The cell's text, or pDefaultStr for an empty cell or one outside the grid.
		/// </summary>
		public virtual string GetText2(int iy, int ix, string pDefaultStr)
		{
			string text = pDefaultStr;
			GetText(ref text, iy, ix);
			return text;
		}

		private bool InRange(int iy, int ix)
		{
			return iy >= 0 && ix >= 0 && iy < cells.GetLength(0) && ix < cells.GetLength(1);
		}

		/// <summary>
		/// Cells inside both the old and the new size keep their text.
		/// </summary>
		private bool SetSize(int rows, int cols)
		{
			if (rows < 0 || cols < 0)
			{
				return false;
			}
			string[,] old = cells;
			cells = new string[rows, cols];
			for (int y = 0; y < Math.Min(rows, old.GetLength(0)); y++)
			{
				for (int x = 0; x < Math.Min(cols, old.GetLength(1)); x++)
				{
					cells[y, x] = old[y, x];
				}
			}
			ShowSize();
			return true;
		}

		private void ShowSize()
		{
			// Rows need a column to sit in, so the view drops its rows before columns change.
			view.RowCount = 0;
			view.ColumnCount = cells.GetLength(1);
			foreach (DataGridViewColumn column in view.Columns)
			{
				column.Width = 64;
				column.SortMode = DataGridViewColumnSortMode.NotSortable;
			}
			view.RowCount = view.ColumnCount > 0 ? cells.GetLength(0) : 0;
			view.Invalidate();
		}
	}
}
