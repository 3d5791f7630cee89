/*
 * Hosts a COM grid-of-cells control in a Windows Forms AxHost so .NET code can size, fill, format
 * and query its rows, columns and cells and receive its notifications as .NET events. AxHost
 * creates the COM object from the class id passed to the base constructor and then calls
 * AttachInterfaces, which stores the object's typed interface in ocx. Every property and method
 * forwards its arguments unchanged to ocx and returns its result, but throws
 * InvalidActiveXStateException while ocx is still null. Events flow the other way: CreateSink
 * connects an AxGoSpreadEventMulticaster to the control's event interface, the internal RaiseOn
 * methods forward to the matching public events, and DetachSink drops that connection. The wrapper
 * keeps no grid state of its own, so every read goes back to the control.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;

namespace AxGoSpreadLib
{
	/// <summary>
	/// Keep this class id identical to the string passed to the base constructor. The constructor
	/// argument is what AxHost creates the object from. DesignTimeVisible lets the designer show
	/// the control.
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{ECA07CCB-65A3-4964-83BC-CB20129E1204}")]
	[DesignTimeVisible(true)]
	public class AxGoSpread : System.Windows.Forms.AxHost
    {
	
		/// <summary>
		/// Typed interface to the hosted object. It is set only in AttachInterfaces and stays null
		/// until then, or for good if the cast there throws. Every wrapper member checks it before
		/// making any call.
		/// </summary>
		private GoSpreadLib._DGSpread ocx;

		/// <summary>
		/// The base constructor records the class id, but the COM object is created later by
		/// AxHost, not here. So ocx is null right after construction, and any wrapper call made
		/// before creation throws.
		/// </summary>
		public AxGoSpread() : 
			base("ECA07CCB-65A3-4964-83BC-CB20129E1204")
		{
			// Routes the designer's About box command to AboutBox. Because AboutBox has the same
			// null guard, the command only works once the COM object exists and AttachInterfaces
			// has succeeded.
			SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
		}

		/// <summary>
		/// DispId binds this property to the control member with that dispatch id. Hidden stops the
		/// Windows Forms designer from writing its value into generated initialization code.
		/// </summary>
		[DispId(4095)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual System.Boolean Dummy 
		{
			
			get 
			{
				// This is the guard that every wrapper repeats. The exception names the member and
				// whether it was a get, a set or a method call, so the caller learns which access
				// failed. Without the guard, the same call would fail as a plain
				// NullReferenceException.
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
		/// The public events mirror the control's notifications. A C# event can be invoked only
		/// inside its declaring class, and here each one is raised only from its matching internal
		/// RaiseOn method at the end of the class.
		/// </summary>
		public event System.EventHandler FireClick;

		public event System.EventHandler FireDblClick;

		/// <summary>
		/// The key, mouse and cell events use their own delegate and argument types. FireClick and
		/// FireDblClick use plain EventHandler and carry only EventArgs.
		/// </summary>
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
		/// The destination Y/X pair comes first, then two Y/X corners of the source block. All go
		/// to the control unchanged, with no bounds or ordering checks here, and the bool is
		/// whatever the control returns. For example, CopyFormat(10, 0, 2, 0, 3, 4) sends
		/// destination (10, 0) and source corners (2, 0) and (3, 4).
		/// </summary>
		public virtual bool CopyFormat(int iDestY, int iDestX, int iSrcY1, int iSrcX1, int iSrcY2, int iSrcX2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("CopyFormat", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.CopyFormat(iDestY, iDestX, iSrcY1, iSrcX1, iSrcY2, iSrcX2);
		}
		public virtual bool SetAutoCopyFormatBaseRow(int iSrcY)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetAutoCopyFormatBaseRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetAutoCopyFormatBaseRow(iSrcY);
		}
		/// <summary>
		/// Unlike the cell methods, which take y before x, both point lookups take x first and then
		/// y. Swapping the arguments still compiles but queries a different point.
		/// </summary>
		public virtual int GetCellXFromPoint(int ix, int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellXFromPoint", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellXFromPoint(ix, iy);
		}
		public virtual int GetCellYFromPoint(int ix, int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellYFromPoint", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellYFromPoint(ix, iy);
		}
		public virtual GoSpreadLib.ECellType GetCellType(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellType", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellType(iy, ix);
		}
		/// <summary>
		/// The two corners are forwarded as given. Nothing here orders them, so how a pair such as
		/// iy1 &gt; iy2 is handled is up to the control.
		/// </summary>
		public virtual bool ClearRange(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ClearRange", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ClearRange(iy1, ix1, iy2, ix2);
		}
		/// <summary>
		/// The row and column edits each forward a single index without range checks. Success or
		/// failure is reported only through the returned bool.
		/// </summary>
		public virtual bool DeleteRow(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("DeleteRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.DeleteRow(iy);
		}
		public virtual bool DeleteCol(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("DeleteCol", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.DeleteCol(ix);
		}
		public virtual bool InsertRow(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("InsertRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.InsertRow(iy);
		}
		public virtual bool InsertCol(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("InsertCol", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.InsertCol(ix);
		}
		public virtual bool SetReadOnly(int iy, int ix, bool bReadOnly)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetReadOnly", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetReadOnly(iy, ix, bReadOnly);
		}
		/// <summary>
		/// Both row indices go through unchanged. Passing the same index twice is not screened out
		/// here.
		/// </summary>
		public virtual bool SwapRow(int iy1, int iy2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SwapRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SwapRow(iy1, iy2);
		}
		/// <summary>
		/// pPicture is typed object, so the compiler accepts any value. Which values the control
		/// accepts is decided on its side, and a rejected one shows up only through the result or
		/// an exception from the call.
		/// </summary>
		public virtual bool SetPicture(int iy, int ix, object pPicture)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPicture", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetPicture(iy, ix, pPicture);
		}
		public virtual bool SetPictureStretch(int iy, int ix, bool bStretch)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPictureStretch", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetPictureStretch(iy, ix, bStretch);
		}
		/// <summary>
		/// SetCopyText and GetCopyText address one cell by (iy, ix). GetCopyText returns the string
		/// directly rather than through a ref argument as GetText does.
		/// </summary>
		public virtual bool SetCopyText(int iy, int ix, string pStr)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCopyText", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCopyText(iy, ix, pStr);
		}
		public virtual string GetCopyText(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCopyText", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCopyText(iy, ix);
		}
		public virtual bool SetDefaultMenu(GoSpreadLib.EDefaultMenuType eMenuType)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDefaultMenu", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetDefaultMenu(eMenuType);
		}
		/// <summary>
		/// The range is given as two row-first corners in the same order as ClearRange, and the
		/// clipboard work happens inside the control.
		/// </summary>
		public virtual bool CopyTextToClipboard(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("CopyTextToClipboard", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.CopyTextToClipboard(iy1, ix1, iy2, ix2);
		}
		public virtual bool AutoAdjustColWidth(int ix1, int nSpace)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AutoAdjustColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.AutoAdjustColWidth(ix1, nSpace);
		}
		/// <summary>
		/// These getters and GetScreenLeftTopX/Y each make a separate call. Reading x and y
		/// together takes two round trips, with no combined snapshot.
		/// </summary>
		public virtual int GetScreenBaseX1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenBaseX1", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetScreenBaseX1();
		}
		public virtual int GetScreenBaseY1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenBaseY1", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetScreenBaseY1();
		}
		public virtual bool SetDecorateChar(int iy, int ix, bool bDecorate)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDecorateChar", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetDecorateChar(iy, ix, bDecorate);
		}
		public virtual bool IsDecorateChar(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsDecorateChar", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsDecorateChar(iy, ix);
		}
		/// <summary>
		/// Reached both directly and through the designer delegate registered in the constructor.
		/// It forwards to the control's own about box.
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AboutBox", ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}
		/// <summary>
		/// pBuf is passed by ref, so the control can replace the caller's string. Check the bool
		/// result before trusting pBuf. GetText2 returns the string directly and takes a default
		/// string instead.
		/// </summary>
		public virtual bool GetText(ref string pBuf, int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetText", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetText(ref pBuf, iy, ix);
		}
		public virtual bool SetText(int iy, int ix, string pBuf)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetText", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetText(iy, ix, pBuf);
		}
		/// <summary>
		/// Row and column counts go through as given. Zero and negative values are not rejected
		/// here, and GetMaxRows and GetMaxCols read back whatever the control kept.
		/// </summary>
		public virtual bool SetMaxRows(int nMaxRows)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetMaxRows", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetMaxRows(nMaxRows);
		}
		public virtual bool SetMaxCols(int nMaxCols)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetMaxCols", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetMaxCols(nMaxCols);
		}
		public virtual int GetMaxRows()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetMaxRows", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetMaxRows();
		}
		public virtual int GetMaxCols()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetMaxCols", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetMaxCols();
		}
		/// <summary>
		/// The file name goes straight to the control, which does the file I/O. The wrapper checks
		/// neither the path nor the file, so failures surface only through the bool or an exception
		/// from the call.
		/// </summary>
		public virtual bool SaveBinarySerialize(string pFileName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SaveBinarySerialize", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SaveBinarySerialize(pFileName);
		}
		public virtual bool LoadBinarySerialize(string pFileName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("LoadBinarySerialize", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.LoadBinarySerialize(pFileName);
		}
		public virtual bool IsCheck(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCheck", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsCheck(iy, ix);
		}
		public virtual bool SetCheck(int iy, int ix, bool bCheck)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCheck", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCheck(iy, ix, bCheck);
		}
		/// <summary>
		/// The cell type uses the interop enum from the control's type library. GetCellType returns
		/// the same enum, so values round-trip without conversion.
		/// </summary>
		public virtual bool SetCellType(int iy, int ix, GoSpreadLib.ECellType eCellType)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellType", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCellType(iy, ix, eCellType);
		}
		/// <summary>
		/// The list methods (ResetString, AddString, GetCMBStringCount, GetCMBString, GetCMBCurSel
		/// and SetCMBCurSel) all address one cell by (iy, ix). The list itself lives only in the
		/// control.
		/// </summary>
		public virtual bool ResetString(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ResetString", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ResetString(iy, ix);
		}
		public virtual bool AddString(int iy, int ix, string pString)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("AddString", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.AddString(iy, ix, pString);
		}
		public virtual int GetCMBCurSel(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBCurSel", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCMBCurSel(iy, ix);
		}
		/// <summary>
		/// nIndex is forwarded without comparing it to GetCMBStringCount. Out-of-range indices are
		/// left to the control.
		/// </summary>
		public virtual bool SetCMBCurSel(int iy, int ix, int nIndex)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCMBCurSel", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCMBCurSel(iy, ix, nIndex);
		}
		public virtual int GetCurRow()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCurRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCurRow();
		}
		public virtual int GetCurCol()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCurCol", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCurCol();
		}
		/// <summary>
		/// SelectCell takes a single cell. SetSelectCell further down takes two corners, and
		/// ResetSelectCell takes none.
		/// </summary>
		public virtual bool SelectCell(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SelectCell(iy, ix);
		}
		/// <summary>
		/// Width and height are System.Single and are sent unconverted. GetColWidth and
		/// GetRowHeight return the same type, so values round-trip as float.
		/// </summary>
		public virtual bool SetColWidth(int ix, System.Single dWidth)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetColWidth(ix, dWidth);
		}
		public virtual bool SetRowHeight(int iy, System.Single dHeight)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetRowHeight", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetRowHeight(iy, dHeight);
		}
		public virtual System.Single GetColWidth(int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetColWidth", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetColWidth(ix);
		}
		public virtual System.Single GetRowHeight(int iy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetRowHeight", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetRowHeight(iy);
		}
		/// <summary>
		/// The three components go through as separate ints, with no clamping or range check here.
		/// SetBackColor takes one combined int instead, and GetBackColor always returns a single
		/// int, so read-back is only in the combined form. The foreground methods follow the same
		/// pattern.
		/// </summary>
		public virtual bool SetBackColorRGB(int iy, int ix, int nR, int nG, int nB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetBackColorRGB", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetBackColorRGB(iy, ix, nR, nG, nB);
		}
		public virtual bool SetBackColor(int iy, int ix, int nRGB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetBackColor", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetBackColor(iy, ix, nRGB);
		}
		public virtual int GetBackColor(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetBackColor", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetBackColor(iy, ix);
		}
		/// <summary>
		/// ShowScrollBarX and ShowScrollBarY set visibility per axis. IsShowScrollBarX and
		/// IsShowScrollBarY read each axis back separately.
		/// </summary>
		public virtual bool ShowScrollBarX(bool bShow)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ShowScrollBarX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ShowScrollBarX(bShow);
		}
		public virtual bool ShowScrollBarY(bool bShow)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ShowScrollBarY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ShowScrollBarY(bShow);
		}
		public virtual bool IsShowScrollBarX()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsShowScrollBarX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsShowScrollBarX();
		}
		public virtual bool IsShowScrollBarY()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsShowScrollBarY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsShowScrollBarY();
		}
		/// <summary>
		/// The parameter name is kept exactly as the interface declares it. Only its bool value
		/// reaches the control.
		/// </summary>
		public virtual bool SetEditSpreadDataMode(bool __MIDL___DGSpread0000)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetEditSpreadDataMode", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetEditSpreadDataMode(__MIDL___DGSpread0000);
		}
		/// <summary>
		/// As in GetText, pRetStr is passed by ref and may be replaced. nIndex is not checked
		/// against GetCMBStringCount first.
		/// </summary>
		public virtual bool GetCMBString(ref string pRetStr, int iy, int ix, int nIndex)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBString", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCMBString(ref pRetStr, iy, ix, nIndex);
		}
		public virtual int GetCMBStringCount(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCMBStringCount", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCMBStringCount(iy, ix);
		}
		/// <summary>
		/// The title-selection getters and setters all take a cell (iy, ix). The setters add a bool
		/// that is forwarded as given.
		/// </summary>
		public virtual bool IsTitleSelectionX(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsTitleSelectionX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsTitleSelectionX(iy, ix);
		}
		public virtual bool IsTitleSelectionY(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsTitleSelectionY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsTitleSelectionY(iy, ix);
		}
		public virtual bool SetTitleSelectionX(int iy, int ix, bool bNumering_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetTitleSelectionX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetTitleSelectionX(iy, ix, bNumering_);
		}
		public virtual bool SetTitleSelectionY(int iy, int ix, bool bNumering_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetTitleSelectionY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetTitleSelectionY(iy, ix, bNumering_);
		}
		/// <summary>
		/// The selection rectangle is read by four independent calls. Nothing here gathers them
		/// into one consistent snapshot.
		/// </summary>
		public virtual int GetSelectCellX1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellX1", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetSelectCellX1();
		}
		public virtual int GetSelectCellY1()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellY1", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetSelectCellY1();
		}
		public virtual int GetSelectCellX2()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellX2", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetSelectCellX2();
		}
		public virtual int GetSelectCellY2()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetSelectCellY2", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetSelectCellY2();
		}
		public virtual bool SetSelectCell(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetSelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetSelectCell(iy1, ix1, iy2, ix2);
		}
		public virtual bool ResetSelectCell()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ResetSelectCell", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ResetSelectCell();
		}
		/// <summary>
		/// The font name string goes through as is, with no check that such a font exists.
		/// IsCellDefaultFontName lets callers tell a per-cell setting apart from the default.
		/// </summary>
		public virtual bool SetCellFontName(int iy, int ix, string pFontName)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellFontName", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCellFontName(iy, ix, pFontName);
		}
		public virtual bool SetCellFontSizeX10(int iy, int ix, int nFontSize)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCellFontSizeX10(iy, ix, nFontSize);
		}
		public virtual string GetCellFontName(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellFontName", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellFontName(iy, ix);
		}
		public virtual int GetCellFontSizeX10(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellFontSizeX10(iy, ix);
		}
		public virtual bool IsCellDefaultFontName(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCellDefaultFontName", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsCellDefaultFontName(iy, ix);
		}
		public virtual bool SetForeColorRGB(int iy, int ix, int nR, int nG, int nB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetForeColorRGB", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetForeColorRGB(iy, ix, nR, nG, nB);
		}
		public virtual bool SetForeColor(int iy, int ix, int nRGB)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetForeColor", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetForeColor(iy, ix, nRGB);
		}
		public virtual int GetForeColor(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetForeColor", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetForeColor(iy, ix);
		}
		/// <summary>
		/// nFontSize is forwarded unchanged. The matching getters are named with X10, and no
		/// scaling happens anywhere in this wrapper, so callers must use the control's own scale.
		/// </summary>
		public virtual bool SetDefaultFont(string pFontName, int nFontSize)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetDefaultFont", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetDefaultFont(pFontName, nFontSize);
		}
		public virtual string GetDefaultFontName()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDefaultFontName", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetDefaultFontName();
		}
		public virtual int GetDefaultFontSizeX10()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDefaultFontSizeX10", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetDefaultFontSizeX10();
		}
		/// <summary>
		/// The pair is forwarded as a begin index and a length, not as two end indices. For
		/// example, SetFixRows(0, 2) sends begin 0 and length 2. GetFixBeginRow and GetFixRowLen
		/// read those two values back separately, and the column methods match.
		/// </summary>
		public virtual bool SetFixRows(int nBeginY, int nLenY)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetFixRows", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetFixRows(nBeginY, nLenY);
		}
		public virtual bool SetFixCols(int nBeginX, int nLenX)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetFixCols", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetFixCols(nBeginX, nLenX);
		}
		public virtual int GetFixBeginRow()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixBeginRow", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetFixBeginRow();
		}
		public virtual int GetFixBeginCol()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixBeginCol", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetFixBeginCol();
		}
		public virtual int GetFixRowLen()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixRowLen", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetFixRowLen();
		}
		public virtual int GetFixColLen()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetFixColLen", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetFixColLen();
		}
		public virtual int GetScreenLeftTopX()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenLeftTopX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetScreenLeftTopX();
		}
		public virtual int GetScreenLeftTopY()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetScreenLeftTopY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetScreenLeftTopY();
		}
		/// <summary>
		/// The resize flags are per column (nIx) or per row (nIy). Each setter takes the index plus
		/// a bool, forwarded unchanged.
		/// </summary>
		public virtual bool IsResizeX(int nIx)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsResizeX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsResizeX(nIx);
		}
		public virtual bool IsResizeY(int nIy)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsResizeY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsResizeY(nIy);
		}
		public virtual bool SetResizeX(int nIx, bool bResize_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetResizeX", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetResizeX(nIx, bResize_);
		}
		public virtual bool SetResizeY(int nIy, bool bResize_)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetResizeY", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetResizeY(nIy, bResize_);
		}
		/// <summary>
		/// The default argument is handed to the control together with the cell. This wrapper never
		/// substitutes it itself, so any fallback comes from the control. GetDouble and GetInt
		/// follow the same pattern.
		/// </summary>
		public virtual string GetText2(int iy, int ix, string pDefaultStr)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetText2", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetText2(iy, ix, pDefaultStr);
		}
		public virtual double GetDouble(int iy, int ix, double dDefaultValue)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetDouble", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetDouble(iy, ix, dDefaultValue);
		}
		public virtual int GetInt(int iy, int ix, int nDefaultValue)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetInt", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetInt(iy, ix, nDefaultValue);
		}
		/// <summary>
		/// Horizontal and vertical alignment use separate interop enums. Each getter returns the
		/// same enum type its setter takes.
		/// </summary>
		public virtual bool SetCellHPos(int iy, int ix, GoSpreadLib.ECellPosX eCellPos)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellHPos", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCellHPos(iy, ix, eCellPos);
		}
		public virtual bool SetCellVPos(int iy, int ix, GoSpreadLib.ECellPosY eCellPos)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCellVPos", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCellVPos(iy, ix, eCellPos);
		}
		public virtual GoSpreadLib.ECellPosX GetCellHPos(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellHPos", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellHPos(iy, ix);
		}
		public virtual GoSpreadLib.ECellPosY GetCellVPos(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCellVPos", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCellVPos(iy, ix);
		}
		/// <summary>
		/// The comma flag is stored per cell in the control. IsCommaMode reads it back for the same
		/// (iy, ix).
		/// </summary>
		public virtual bool SetCommaMode(int iy, int ix, bool bCommaMode)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCommaMode", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCommaMode(iy, ix, bCommaMode);
		}
		public virtual bool IsCommaMode(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("IsCommaMode", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.IsCommaMode(iy, ix);
		}
		/// <summary>
		/// The cursor move mode is a single setting for the whole control, not per cell.
		/// GetCursorMoveMode returns the same enum type.
		/// </summary>
		public virtual bool SetCursorMoveMode(GoSpreadLib.ECursorMoveMode eCursorMode)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetCursorMoveMode", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetCursorMoveMode(eCursorMode);
		}
		public virtual GoSpreadLib.ECursorMoveMode GetCursorMoveMode()
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetCursorMoveMode", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetCursorMoveMode();
		}
		/// <summary>
		/// ConnectCell takes two row-first corners, but UnconnectCell takes only the single pair
		/// (iy1, ix1).
		/// </summary>
		public virtual bool ConnectCell(int iy1, int ix1, int iy2, int ix2)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("ConnectCell", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.ConnectCell(iy1, ix1, iy2, ix2);
		}
		public virtual bool UnconnectCell(int iy1, int ix1)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("UnconnectCell", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.UnconnectCell(iy1, ix1);
		}
		/// <summary>
		/// The format strings go through unparsed. The wrapper does not validate them, and the
		/// getters return whatever the control stored.
		/// </summary>
		public virtual bool SetInputFormat(int iy, int ix, string szInputFormat)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetInputFormat", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetInputFormat(iy, ix, szInputFormat);
		}
		public virtual bool SetPrintFormat(int iy, int ix, string szPrintFormat)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("SetPrintFormat", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.SetPrintFormat(iy, ix, szPrintFormat);
		}
		public virtual string GetInputFormat(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetInputFormat", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetInputFormat(iy, ix);
		}
		public virtual string GetPrintFormat(int iy, int ix)
		{
			if (ocx == null)
			{
				throw new InvalidActiveXStateException("GetPrintFormat", ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.GetPrintFormat(iy, ix);
		}

        /// <summary>
        /// The sink object handed to the connection point. CreateSink builds it with a reference to
        /// this control.
        /// </summary>
        private AxGoSpreadEventMulticaster _ctlEvent;
        /// <summary>
        /// Handle for the connection made in CreateSink, and DetachSink disconnects through it. It
        /// stays null if building the connection threw.
        /// </summary>
        private ConnectionPointCookie _ctlCookie;

		/// <summary>
		/// Builds the sink and connects it to the control's event interface through ocx, so it
		/// depends on AttachInterfaces having set ocx. Any exception is caught and dropped. The
		/// control then stays running, but nothing from it reaches the RaiseOn methods, and no
		/// error is reported.
		/// </summary>
		protected override void CreateSink() 
		{
            try
            {
                _ctlEvent = new AxGoSpreadEventMulticaster(this);
                _ctlCookie = new ConnectionPointCookie(this.ocx, _ctlEvent, typeof(GoSpreadLib._DGSpreadEvents));
            }
            catch (Exception) { }
		}

		/// <summary>
		/// If CreateSink never connected, _ctlCookie is null, and the exception from calling
		/// Disconnect is caught like any other. Neither field is cleared afterwards.
		/// </summary>
		protected override void DetachSink() 
		{
			try
			{
				_ctlCookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// AxHost calls this once the COM object exists. GetOcx returns that object, and the cast
		/// queries it for the _DGSpread interface. If the cast throws, the exception is swallowed
		/// and ocx stays null, so every wrapper call then throws InvalidActiveXStateException.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
                this.ocx = (GoSpreadLib._DGSpread)this.GetOcx();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// The raisers are internal, so only code in this assembly can fire the public events. The
		/// null test skips the call when no handler is subscribed, and sender and e are passed on
		/// unchanged.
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

		/// <summary>
		/// The key raisers hand handlers the same argument instance they received, so any field a
		/// handler sets stays visible to the code that raised the event.
		/// </summary>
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

		/// <summary>
		/// The mouse raisers follow the same pattern: a null check, then a direct invocation with
		/// the caller's sender and argument object.
		/// </summary>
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
		/// The cell-level raisers (button, check, combo selection, leave and enter) each forward
		/// one notification to their public event without inspecting its arguments.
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

		/// <summary>
		/// The scroll raisers forward x and y notifications separately. A handler that needs both
		/// axes must subscribe to ScrollX and ScrollY.
		/// </summary>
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
