using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;

namespace AxGoSpreadLib
{
	/// <summary>
	/// The CLSID here must match the string passed to the base constructor below. AxHost creates
	/// the COM control from this value, so changing only one of the two would attach a different
	/// control, or none at all.
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{ECA07CCB-65A3-4964-83BC-CB20129E1204}")]
	[DesignTimeVisible(true)]
	public class AxGoSpread : System.Windows.Forms.AxHost
    {
	
		/// <summary>
		/// Set only by AttachInterfaces. It stays null before the control is created and after a
		/// failed cast, which is why every member below checks it first.
		/// </summary>
		private GoSpreadLib._DGSpread ocx;

		public AxGoSpread() : 
			base("ECA07CCB-65A3-4964-83BC-CB20129E1204")
		{
			// Registers AboutBox as the host's About box handler. Because AboutBox checks ocx,
			// showing it before the control exists throws.
			SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
		}

		/// <summary>
		/// The dispatch id ties this property to the control's own member. Hidden keeps the
		/// designer from writing the value into generated form code, where it would go through the
		/// guarded accessors.
		/// </summary>
		[DispId(4095)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual System.Boolean Dummy 
		{
			
			get 
			{
				// Same guard as in every member: with no control attached, the call fails with
				// InvalidActiveXStateException naming the member and the kind of access instead of
				// a NullReferenceException.
				if (ocx == null)
				{
					throw new InvalidActiveXStateException("Dummy", ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Dummy;
			}
			set 
			{
				if (ocx == null)
				{
					throw new InvalidActiveXStateException("Dummy", ActiveXInvokeKind.PropertySet);
				}
				ocx.Dummy = value;
			}
		}
		/// <summary>
		/// Each event below is raised only through its RaiseOn method. When nothing is subscribed,
		/// the control's event is dropped.
		/// </summary>
		public event System.EventHandler FireClick;

		public event System.EventHandler FireDblClick;

		public event _DGSpreadEvents_FireKeyDownEventHandler FireKeyDown;

		public event _DGSpreadEvents_FireKeyPressEventHandler FireKeyPress;

		public event _DGSpreadEvents_FireKeyUpEventHandler FireKeyUp;

		public event _DGSpreadEvents_FireMouseDownEventHandler FireMouseDown;

		public event _DGSpreadEvents_FireMouseDblClickEventHandler FireMouseDblClick;

		public event _DGSpreadEvents_FireMouseMoveEventHandler FireMouseMove;

		public event _DGSpreadEvents_FireMouseUpEventHandler FireMouseUp;

		public event _DGSpreadEvents_BtnClickEventHandler BtnClick;

		public event _DGSpreadEvents_ChkClickEventHandler ChkClick;

		public event _DGSpreadEvents_CmbSelChangedEventHandler CmbSelChanged;

		public event _DGSpreadEvents_LeaveCellEventHandler LeaveCell;

		public event _DGSpreadEvents_EnterCellEventHandler EnterCell;

		public event _DGSpreadEvents_ScrollXEventHandler ScrollX;

		public event _DGSpreadEvents_ScrollYEventHandler ScrollY;
		/// <summary>
		/// The destination is a single row and column. The source is the range from (iSrcY1,
		/// iSrcX1) to (iSrcY2, iSrcX2), each given as row then column.
		/// </summary>
		public virtual bool CopyFormat(int iDestY, int iDestX, int iSrcY1, int iSrcX1, int iSrcY2, int iSrcX2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("CopyFormat", ActiveXInvokeKind.MethodInvoke);
			}
			// The bool result comes straight from the control. The wrappers never inspect it, so
			// callers must check it themselves. The same holds for every bool-returning member.
			bool __retVal = ocx.CopyFormat(iDestY, iDestX, iSrcY1, iSrcX1, iSrcY2, iSrcX2);
			return __retVal;
		}
		public virtual bool SetAutoCopyFormatBaseRow(int iSrcY)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetAutoCopyFormatBaseRow", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetAutoCopyFormatBaseRow(iSrcY);
			return __retVal;
		}
		/// <summary>
		/// Unlike the cell methods, which take row (iy) before column (ix), this takes the point as
		/// x then y. Swapping them compiles silently.
		/// </summary>
		public virtual int GetCellXFromPoint(int ix, int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellXFromPoint", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCellXFromPoint(ix, iy);
			return __retVal;
		}
		/// <summary>
		/// Same point order as GetCellXFromPoint: x first, then y.
		/// </summary>
		public virtual int GetCellYFromPoint(int ix, int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellYFromPoint", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCellYFromPoint(ix, iy);
			return __retVal;
		}
		/// <summary>
		/// Cell members take the row index before the column index throughout, for example (iy,
		/// ix).
		/// </summary>
		public virtual GoSpreadLib.ECellType GetCellType(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellType", ActiveXInvokeKind.MethodInvoke);
			}
			GoSpreadLib.ECellType __retVal = ocx.GetCellType(iy, ix);
			return __retVal;
		}
		/// <summary>
		/// The range corners are given as (iy1, ix1) and (iy2, ix2), row first in each pair.
		/// </summary>
		public virtual bool ClearRange(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ClearRange", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ClearRange(iy1, ix1, iy2, ix2);
			return __retVal;
		}
		public virtual bool DeleteRow(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("DeleteRow", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.DeleteRow(iy);
			return __retVal;
		}
		public virtual bool DeleteCol(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("DeleteCol", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.DeleteCol(ix);
			return __retVal;
		}
		public virtual bool InsertRow(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("InsertRow", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.InsertRow(iy);
			return __retVal;
		}
		public virtual bool InsertCol(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("InsertCol", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.InsertCol(ix);
			return __retVal;
		}
		public virtual bool SetReadOnly(int iy, int ix, bool bReadOnly)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetReadOnly", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetReadOnly(iy, ix, bReadOnly);
			return __retVal;
		}
		/// <summary>
		/// Both arguments are row indexes.
		/// </summary>
		public virtual bool SwapRow(int iy1, int iy2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SwapRow", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SwapRow(iy1, iy2);
			return __retVal;
		}
		public virtual bool SetPicture(int iy, int ix, object pPicture)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPicture", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetPicture(iy, ix, pPicture);
			return __retVal;
		}
		public virtual bool SetPictureStretch(int iy, int ix, bool bStretch)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPictureStretch", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetPictureStretch(iy, ix, bStretch);
			return __retVal;
		}
		public virtual bool SetCopyText(int iy, int ix, string pStr)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCopyText", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCopyText(iy, ix, pStr);
			return __retVal;
		}
		public virtual string GetCopyText(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCopyText", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetCopyText(iy, ix);
			return __retVal;
		}
		public virtual bool SetDefaultMenu(GoSpreadLib.EDefaultMenuType eMenuType)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDefaultMenu", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetDefaultMenu(eMenuType);
			return __retVal;
		}
		/// <summary>
		/// The range corners are given row first, as in ClearRange.
		/// </summary>
		public virtual bool CopyTextToClipboard(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("CopyTextToClipboard", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.CopyTextToClipboard(iy1, ix1, iy2, ix2);
			return __retVal;
		}
		public virtual bool AutoAdjustColWidth(int ix1, int nSpace)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AutoAdjustColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.AutoAdjustColWidth(ix1, nSpace);
			return __retVal;
		}
		public virtual int GetScreenBaseX1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenBaseX1", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetScreenBaseX1();
			return __retVal;
		}
		public virtual int GetScreenBaseY1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenBaseY1", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetScreenBaseY1();
			return __retVal;
		}
		public virtual bool SetDecorateChar(int iy, int ix, bool bDecorate)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDecorateChar", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetDecorateChar(iy, ix, bDecorate);
			return __retVal;
		}
		public virtual bool IsDecorateChar(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsDecorateChar", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsDecorateChar(iy, ix);
			return __retVal;
		}
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AboutBox", ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}
		/// <summary>
		/// pBuf is passed by reference, and the control writes the cell text into it. The bool
		/// result says whether it did.
		/// </summary>
		public virtual bool GetText(ref string pBuf, int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetText", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.GetText(ref pBuf, iy, ix);
			return __retVal;
		}
		public virtual bool SetText(int iy, int ix, string pBuf)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetText", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetText(iy, ix, pBuf);
			return __retVal;
		}
		public virtual bool SetMaxRows(int nMaxRows)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetMaxRows", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetMaxRows(nMaxRows);
			return __retVal;
		}
		public virtual bool SetMaxCols(int nMaxCols)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetMaxCols", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetMaxCols(nMaxCols);
			return __retVal;
		}
		public virtual int GetMaxRows()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetMaxRows", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetMaxRows();
			return __retVal;
		}
		public virtual int GetMaxCols()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetMaxCols", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetMaxCols();
			return __retVal;
		}
		/// <summary>
		/// The file name is passed through as given. No path check or existence test is done here.
		/// </summary>
		public virtual bool SaveBinarySerialize(string pFileName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SaveBinarySerialize", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SaveBinarySerialize(pFileName);
			return __retVal;
		}
		/// <summary>
		/// The file name is passed through as given. Success or failure is reported only by the
		/// returned bool.
		/// </summary>
		public virtual bool LoadBinarySerialize(string pFileName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("LoadBinarySerialize", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.LoadBinarySerialize(pFileName);
			return __retVal;
		}
		public virtual bool IsCheck(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCheck", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsCheck(iy, ix);
			return __retVal;
		}
		public virtual bool SetCheck(int iy, int ix, bool bCheck)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCheck", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCheck(iy, ix, bCheck);
			return __retVal;
		}
		public virtual bool SetCellType(int iy, int ix, GoSpreadLib.ECellType eCellType)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellType", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCellType(iy, ix, eCellType);
			return __retVal;
		}
		public virtual bool ResetString(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ResetString", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ResetString(iy, ix);
			return __retVal;
		}
		public virtual bool AddString(int iy, int ix, string pString)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AddString", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.AddString(iy, ix, pString);
			return __retVal;
		}
		public virtual int GetCMBCurSel(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBCurSel", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCMBCurSel(iy, ix);
			return __retVal;
		}
		public virtual bool SetCMBCurSel(int iy, int ix, int nIndex)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCMBCurSel", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCMBCurSel(iy, ix, nIndex);
			return __retVal;
		}
		public virtual int GetCurRow()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCurRow", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCurRow();
			return __retVal;
		}
		public virtual int GetCurCol()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCurCol", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCurCol();
			return __retVal;
		}
		public virtual bool SelectCell(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SelectCell(iy, ix);
			return __retVal;
		}
		/// <summary>
		/// Width is a Single and is passed to the control without conversion or range checks.
		/// </summary>
		public virtual bool SetColWidth(int ix, System.Single dWidth)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetColWidth(ix, dWidth);
			return __retVal;
		}
		/// <summary>
		/// Height is a Single and is passed to the control without conversion or range checks.
		/// </summary>
		public virtual bool SetRowHeight(int iy, System.Single dHeight)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetRowHeight", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetRowHeight(iy, dHeight);
			return __retVal;
		}
		public virtual System.Single GetColWidth(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			System.Single __retVal = (System.Single) ocx.GetColWidth(ix);
			return __retVal;
		}
		public virtual System.Single GetRowHeight(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetRowHeight", ActiveXInvokeKind.MethodInvoke);
			}
			System.Single __retVal = (System.Single) ocx.GetRowHeight(iy);
			return __retVal;
		}
		/// <summary>
		/// The colour is given as three separate components. SetBackColor takes one int value
		/// instead.
		/// </summary>
		public virtual bool SetBackColorRGB(int iy, int ix, int nR, int nG, int nB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetBackColorRGB", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetBackColorRGB(iy, ix, nR, nG, nB);
			return __retVal;
		}
		public virtual bool SetBackColor(int iy, int ix, int nRGB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetBackColor", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetBackColor(iy, ix, nRGB);
			return __retVal;
		}
		public virtual int GetBackColor(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetBackColor", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetBackColor(iy, ix);
			return __retVal;
		}
		public virtual bool ShowScrollBarX(bool bShow)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ShowScrollBarX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ShowScrollBarX(bShow);
			return __retVal;
		}
		public virtual bool ShowScrollBarY(bool bShow)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ShowScrollBarY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ShowScrollBarY(bShow);
			return __retVal;
		}
		public virtual bool IsShowScrollBarX()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsShowScrollBarX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsShowScrollBarX();
			return __retVal;
		}
		public virtual bool IsShowScrollBarY()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsShowScrollBarY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsShowScrollBarY();
			return __retVal;
		}
		public virtual bool SetEditSpreadDataMode(bool __MIDL___DGSpread0000)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetEditSpreadDataMode", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetEditSpreadDataMode(__MIDL___DGSpread0000);
			return __retVal;
		}
		/// <summary>
		/// pRetStr is filled by the control for entry nIndex of the combo cell at (iy, ix).
		/// </summary>
		public virtual bool GetCMBString(ref string pRetStr, int iy, int ix, int nIndex)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBString", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.GetCMBString(ref pRetStr, iy, ix, nIndex);
			return __retVal;
		}
		public virtual int GetCMBStringCount(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBStringCount", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCMBStringCount(iy, ix);
			return __retVal;
		}
		public virtual bool IsTitleSelectionX(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsTitleSelectionX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsTitleSelectionX(iy, ix);
			return __retVal;
		}
		public virtual bool IsTitleSelectionY(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsTitleSelectionY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsTitleSelectionY(iy, ix);
			return __retVal;
		}
		public virtual bool SetTitleSelectionX(int iy, int ix, bool bNumering_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetTitleSelectionX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetTitleSelectionX(iy, ix, bNumering_);
			return __retVal;
		}
		public virtual bool SetTitleSelectionY(int iy, int ix, bool bNumering_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetTitleSelectionY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetTitleSelectionY(iy, ix, bNumering_);
			return __retVal;
		}
		public virtual int GetSelectCellX1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellX1", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetSelectCellX1();
			return __retVal;
		}
		public virtual int GetSelectCellY1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellY1", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetSelectCellY1();
			return __retVal;
		}
		public virtual int GetSelectCellX2()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellX2", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetSelectCellX2();
			return __retVal;
		}
		public virtual int GetSelectCellY2()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellY2", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetSelectCellY2();
			return __retVal;
		}
		/// <summary>
		/// The selection corners are given row first, as (iy1, ix1) and (iy2, ix2).
		/// </summary>
		public virtual bool SetSelectCell(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetSelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetSelectCell(iy1, ix1, iy2, ix2);
			return __retVal;
		}
		public virtual bool ResetSelectCell()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ResetSelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ResetSelectCell();
			return __retVal;
		}
		public virtual bool SetCellFontName(int iy, int ix, string pFontName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellFontName", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCellFontName(iy, ix, pFontName);
			return __retVal;
		}
		public virtual bool SetCellFontSizeX10(int iy, int ix, int nFontSize)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCellFontSizeX10(iy, ix, nFontSize);
			return __retVal;
		}
		public virtual string GetCellFontName(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellFontName", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetCellFontName(iy, ix);
			return __retVal;
		}
		public virtual int GetCellFontSizeX10(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetCellFontSizeX10(iy, ix);
			return __retVal;
		}
		public virtual bool IsCellDefaultFontName(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCellDefaultFontName", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsCellDefaultFontName(iy, ix);
			return __retVal;
		}
		/// <summary>
		/// The colour is given as three separate components. SetForeColor takes one int value
		/// instead.
		/// </summary>
		public virtual bool SetForeColorRGB(int iy, int ix, int nR, int nG, int nB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetForeColorRGB", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetForeColorRGB(iy, ix, nR, nG, nB);
			return __retVal;
		}
		public virtual bool SetForeColor(int iy, int ix, int nRGB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetForeColor", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetForeColor(iy, ix, nRGB);
			return __retVal;
		}
		public virtual int GetForeColor(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetForeColor", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetForeColor(iy, ix);
			return __retVal;
		}
		public virtual bool SetDefaultFont(string pFontName, int nFontSize)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDefaultFont", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetDefaultFont(pFontName, nFontSize);
			return __retVal;
		}
		public virtual string GetDefaultFontName()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDefaultFontName", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetDefaultFontName();
			return __retVal;
		}
		public virtual int GetDefaultFontSizeX10()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDefaultFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetDefaultFontSizeX10();
			return __retVal;
		}
		/// <summary>
		/// Takes a starting row and a count. SetFixCols takes the same pair for columns.
		/// </summary>
		public virtual bool SetFixRows(int nBeginY, int nLenY)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetFixRows", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetFixRows(nBeginY, nLenY);
			return __retVal;
		}
		public virtual bool SetFixCols(int nBeginX, int nLenX)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetFixCols", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetFixCols(nBeginX, nLenX);
			return __retVal;
		}
		public virtual int GetFixBeginRow()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixBeginRow", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetFixBeginRow();
			return __retVal;
		}
		public virtual int GetFixBeginCol()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixBeginCol", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetFixBeginCol();
			return __retVal;
		}
		public virtual int GetFixRowLen()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixRowLen", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetFixRowLen();
			return __retVal;
		}
		public virtual int GetFixColLen()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixColLen", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetFixColLen();
			return __retVal;
		}
		public virtual int GetScreenLeftTopX()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenLeftTopX", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetScreenLeftTopX();
			return __retVal;
		}
		public virtual int GetScreenLeftTopY()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenLeftTopY", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetScreenLeftTopY();
			return __retVal;
		}
		public virtual bool IsResizeX(int nIx)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsResizeX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsResizeX(nIx);
			return __retVal;
		}
		public virtual bool IsResizeY(int nIy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsResizeY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsResizeY(nIy);
			return __retVal;
		}
		public virtual bool SetResizeX(int nIx, bool bResize_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetResizeX", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetResizeX(nIx, bResize_);
			return __retVal;
		}
		public virtual bool SetResizeY(int nIy, bool bResize_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetResizeY", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetResizeY(nIy, bResize_);
			return __retVal;
		}
		/// <summary>
		/// The default string is handed to the control unchanged. This wrapper adds no fallback of
		/// its own.
		/// </summary>
		public virtual string GetText2(int iy, int ix, string pDefaultStr)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetText2", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetText2(iy, ix, pDefaultStr);
			return __retVal;
		}
		/// <summary>
		/// dDefaultValue goes to the control unchanged. This wrapper does no parsing or fallback.
		/// </summary>
		public virtual double GetDouble(int iy, int ix, double dDefaultValue)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDouble", ActiveXInvokeKind.MethodInvoke);
			}
			double __retVal = (double) ocx.GetDouble(iy, ix, dDefaultValue);
			return __retVal;
		}
		/// <summary>
		/// nDefaultValue goes to the control unchanged. This wrapper does no parsing or fallback.
		/// </summary>
		public virtual int GetInt(int iy, int ix, int nDefaultValue)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetInt", ActiveXInvokeKind.MethodInvoke);
			}
			int __retVal = ocx.GetInt(iy, ix, nDefaultValue);
			return __retVal;
		}
		public virtual bool SetCellHPos(int iy, int ix, GoSpreadLib.ECellPosX eCellPos)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellHPos", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCellHPos(iy, ix, eCellPos);
			return __retVal;
		}
		public virtual bool SetCellVPos(int iy, int ix, GoSpreadLib.ECellPosY eCellPos)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellVPos", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCellVPos(iy, ix, eCellPos);
			return __retVal;
		}
		public virtual GoSpreadLib.ECellPosX GetCellHPos(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellHPos", ActiveXInvokeKind.MethodInvoke);
			}
			GoSpreadLib.ECellPosX __retVal = ocx.GetCellHPos(iy, ix);
			return __retVal;
		}
		public virtual GoSpreadLib.ECellPosY GetCellVPos(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellVPos", ActiveXInvokeKind.MethodInvoke);
			}
			GoSpreadLib.ECellPosY __retVal = ocx.GetCellVPos(iy, ix);
			return __retVal;
		}
		public virtual bool SetCommaMode(int iy, int ix, bool bCommaMode)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCommaMode", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCommaMode(iy, ix, bCommaMode);
			return __retVal;
		}
		public virtual bool IsCommaMode(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCommaMode", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.IsCommaMode(iy, ix);
			return __retVal;
		}
		public virtual bool SetCursorMoveMode(GoSpreadLib.ECursorMoveMode eCursorMode)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCursorMoveMode", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetCursorMoveMode(eCursorMode);
			return __retVal;
		}
		public virtual GoSpreadLib.ECursorMoveMode GetCursorMoveMode()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCursorMoveMode", ActiveXInvokeKind.MethodInvoke);
			}
			GoSpreadLib.ECursorMoveMode __retVal = ocx.GetCursorMoveMode();
			return __retVal;
		}
		/// <summary>
		/// Corners are given row first. UnconnectCell takes only the first corner.
		/// </summary>
		public virtual bool ConnectCell(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ConnectCell", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.ConnectCell(iy1, ix1, iy2, ix2);
			return __retVal;
		}
		public virtual bool UnconnectCell(int iy1, int ix1)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("UnconnectCell", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.UnconnectCell(iy1, ix1);
			return __retVal;
		}
		public virtual bool SetInputFormat(int iy, int ix, string szInputFormat)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetInputFormat", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetInputFormat(iy, ix, szInputFormat);
			return __retVal;
		}
		public virtual bool SetPrintFormat(int iy, int ix, string szPrintFormat)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPrintFormat", ActiveXInvokeKind.MethodInvoke);
			}
			bool __retVal = ocx.SetPrintFormat(iy, ix, szPrintFormat);
			return __retVal;
		}
		public virtual string GetInputFormat(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetInputFormat", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetInputFormat(iy, ix);
			return __retVal;
		}
		public virtual string GetPrintFormat(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetPrintFormat", ActiveXInvokeKind.MethodInvoke);
			}
			string __retVal = ocx.GetPrintFormat(iy, ix);
			return __retVal;
		}

        /// <summary>
        /// Both are kept in fields so the sink object and its connection stay referenced for the
        /// life of the control, and so DetachSink can reach the cookie.
        /// </summary>
        private AxGoSpreadEventMulticaster _ctlEvent;
        private ConnectionPointCookie _ctlCookie;

		/// <summary>
		/// Builds the event sink and subscribes it to the control's connection point.
		/// </summary>
		protected override void CreateSink() 
		{
            try
            {
                _ctlEvent = new AxGoSpreadEventMulticaster(this);
                // Connects the control's _DGSpreadEvents source to the multicaster. This reads
                // this.ocx, so it depends on AttachInterfaces having run first. Any exception is
                // swallowed, and the control then keeps working but none of the events declared
                // above is ever raised.
                _ctlCookie = new ConnectionPointCookie(this.ocx, _ctlEvent, typeof(GoSpreadLib._DGSpreadEvents));
            }
            catch (Exception) { }
		}

		/// <summary>
		/// Releases the event connection made in CreateSink.
		/// </summary>
		protected override void DetachSink() 
		{
			try
			{
				// Stops event delivery from the control. If CreateSink never ran or failed,
				// _ctlCookie is null here. The resulting exception is caught like any other, so
				// teardown of the host continues.
				_ctlCookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Fetches the control's COM interface once it has been created.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
                // GetOcx is cast to the spreadsheet interface. The empty catch means a failed cast
                // leaves ocx null. From then on every member throws InvalidActiveXStateException,
                // and the original cast error is not seen.
                this.ocx = (GoSpreadLib._DGSpread)this.GetOcx();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Internal, so only code in this assembly can raise the events. The sender and arguments
		/// are passed on as given; the sender is not replaced with this control.
		/// </summary>
		internal void RaiseOnFireClick(object sender, System.EventArgs e)
		{
			if (FireClick != null)
			{
				FireClick(sender, e);
			}
		}

		internal void RaiseOnFireDblClick(object sender, System.EventArgs e)
		{
			if (FireDblClick != null)
			{
				FireDblClick(sender, e);
			}
		}

		internal void RaiseOnFireKeyDown(object sender, _DGSpreadEvents_FireKeyDownEvent e)
		{
			if (FireKeyDown != null)
			{
				FireKeyDown(sender, e);
			}
		}

		internal void RaiseOnFireKeyPress(object sender, _DGSpreadEvents_FireKeyPressEvent e)
		{
			if (FireKeyPress != null)
			{
				FireKeyPress(sender, e);
			}
		}

		internal void RaiseOnFireKeyUp(object sender, _DGSpreadEvents_FireKeyUpEvent e)
		{
			if (FireKeyUp != null)
			{
				FireKeyUp(sender, e);
			}
		}

		internal void RaiseOnFireMouseDown(object sender, _DGSpreadEvents_FireMouseDownEvent e)
		{
			if (FireMouseDown != null)
			{
				FireMouseDown(sender, e);
			}
		}

		internal void RaiseOnFireMouseDblClick(object sender, _DGSpreadEvents_FireMouseDblClickEvent e)
		{
			if (FireMouseDblClick != null)
			{
				FireMouseDblClick(sender, e);
			}
		}

		internal void RaiseOnFireMouseMove(object sender, _DGSpreadEvents_FireMouseMoveEvent e)
		{
			if (FireMouseMove != null)
			{
				FireMouseMove(sender, e);
			}
		}

		internal void RaiseOnFireMouseUp(object sender, _DGSpreadEvents_FireMouseUpEvent e)
		{
			if (FireMouseUp != null)
			{
				FireMouseUp(sender, e);
			}
		}

		/// <summary>
		/// Raised for the control's button-cell clicks.
		/// </summary>
		internal void RaiseOnBtnClick(object sender, _DGSpreadEvents_BtnClickEvent e)
		{
			if (BtnClick != null)
			{
				BtnClick(sender, e);
			}
		}

		internal void RaiseOnChkClick(object sender, _DGSpreadEvents_ChkClickEvent e)
		{
			if (ChkClick != null)
			{
				ChkClick(sender, e);
			}
		}

		internal void RaiseOnCmbSelChanged(object sender, _DGSpreadEvents_CmbSelChangedEvent e)
		{
			if (CmbSelChanged != null)
			{
				CmbSelChanged(sender, e);
			}
		}

		/// <summary>
		/// LeaveCell and EnterCell are forwarded independently. This class imposes no order between
		/// them.
		/// </summary>
		internal void RaiseOnLeaveCell(object sender, _DGSpreadEvents_LeaveCellEvent e)
		{
			if (LeaveCell != null)
			{
				LeaveCell(sender, e);
			}
		}

		internal void RaiseOnEnterCell(object sender, _DGSpreadEvents_EnterCellEvent e)
		{
			if (EnterCell != null)
			{
				EnterCell(sender, e);
			}
		}

		internal void RaiseOnScrollX(object sender, _DGSpreadEvents_ScrollXEvent e)
		{
			if (ScrollX != null)
			{
				ScrollX(sender, e);
			}
		}

		internal void RaiseOnScrollY(object sender, _DGSpreadEvents_ScrollYEvent e)
		{
			if (ScrollY != null)
			{
				ScrollY(sender, e);
			}
		}
	}
}
