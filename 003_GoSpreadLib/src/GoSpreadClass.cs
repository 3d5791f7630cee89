#pragma warning disable 1591

namespace GoSpreadLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Because the class is marked ComImport with a Guid, new GoSpreadClass() asks COM to create
    /// the class with that identifier, so construction throws a COMException when that class is not
    /// registered on the machine. The ComSourceInterfaces string lists event interface names
    /// separated by null characters and ends with a double null, so that trailing pair must stay.
    /// </summary>
    [TypeLibType(6)]
    [Guid("ECA07CCB-65A3-4964-83BC-CB20129E1204")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("GoSpreadLib._DGSpreadEvents\0\0")]
    [ComImport()]
    public class GoSpreadClass : _DGSpread, GoSpread, _DGSpreadEvents_Event
    {
        
        /// <summary>
        /// Dispatch ids must match the ones the COM control publishes, because a call by id reaches
        /// whichever member carries that id on the native side. This property takes 4095, and the
        /// methods below run upward from 4096 with one id each, ending at 4200.
        /// </summary>
        [DispId(4095)]
        public virtual extern bool Dummy
        {
            // The getter and setter share one dispatch id, as automation properties do, because
            // IDispatch tells a read from a write by invoke kind and not by id.
            [DispId(4095)]
            [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
            get;
            [DispId(4095)]
            [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
            set;
        }
        
        /// <summary>
        /// Events are extern too, so adding or removing a handler goes through the runtime to the
        /// control's source interface. The delegate type of each event fixes the arguments the
        /// control passes when it raises it.
        /// </summary>
        public virtual extern event _DGSpreadEvents_FireClickEventHandler FireClick;
        
        public virtual extern event _DGSpreadEvents_FireDblClickEventHandler FireDblClick;
        
        public virtual extern event _DGSpreadEvents_FireKeyDownEventHandler FireKeyDown;
        
        public virtual extern event _DGSpreadEvents_FireKeyPressEventHandler FireKeyPress;
        
        public virtual extern event _DGSpreadEvents_FireKeyUpEventHandler FireKeyUp;
        
        /// <summary>
        /// The mouse events form a separate group from the click and key events above, so a handler
        /// that needs both a click and its pointer position has to subscribe to both groups.
        /// </summary>
        public virtual extern event _DGSpreadEvents_FireMouseDownEventHandler FireMouseDown;
        
        public virtual extern event _DGSpreadEvents_FireMouseDblClickEventHandler FireMouseDblClick;
        
        public virtual extern event _DGSpreadEvents_FireMouseMoveEventHandler FireMouseMove;
        
        public virtual extern event _DGSpreadEvents_FireMouseUpEventHandler FireMouseUp;
        
        /// <summary>
        /// BtnClick, ChkClick and CmbSelChanged keep their names as they stand, and their arguments
        /// are fixed by their own delegate types rather than shared with the Fire events.
        /// </summary>
        public virtual extern event _DGSpreadEvents_BtnClickEventHandler BtnClick;
        
        public virtual extern event _DGSpreadEvents_ChkClickEventHandler ChkClick;
        
        public virtual extern event _DGSpreadEvents_CmbSelChangedEventHandler CmbSelChanged;
        
        public virtual extern event _DGSpreadEvents_LeaveCellEventHandler LeaveCell;
        
        public virtual extern event _DGSpreadEvents_EnterCellEventHandler EnterCell;
        
        /// <summary>
        /// ScrollX and ScrollY are raised separately, so code that tracks the visible area through
        /// GetScreenLeftTopX and GetScreenLeftTopY has to handle both events.
        /// </summary>
        public virtual extern event _DGSpreadEvents_ScrollXEventHandler ScrollX;
        
        public virtual extern event _DGSpreadEvents_ScrollYEventHandler ScrollY;
        
        /// <summary>
        /// -552 is the standard automation dispatch id reserved for an about box, which is why this
        /// method sits outside the 4096-based run of the others.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void AboutBox();
        
        /// <summary>
        /// PreserveSig on every method makes the runtime use each signature exactly as declared, so
        /// the bool or number returned is the value the control gives back. The text arrives
        /// through the ref parameter, which is marshaled as a BSTR in both directions, so the
        /// caller's variable is replaced by what the control writes. The buffer comes first here,
        /// while SetText takes the row and column first and the text last.
        /// </summary>
        [DispId(4096)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool GetText([MarshalAs(UnmanagedType.BStr)] ref string pBuf, int iy, int ix);
        
        [DispId(4097)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetText(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pBuf);
        
        /// <summary>
        /// The row and column counts are set and read through separate calls, SetMaxRows and
        /// SetMaxCols here and GetMaxRows and GetMaxCols below, each as a plain int.
        /// </summary>
        [DispId(4098)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetMaxRows(int nMaxRows);
        
        [DispId(4099)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetMaxCols(int nMaxCols);
        
        [DispId(4100)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetMaxRows();
        
        [DispId(4101)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetMaxCols();
        
        /// <summary>
        /// The file name reaches the control as a BSTR and the control does the file access itself,
        /// so the only report of the outcome seen here is the bool result. LoadBinarySerialize
        /// below takes its path the same way.
        /// </summary>
        [DispId(4102)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SaveBinarySerialize([MarshalAs(UnmanagedType.BStr)] string pFileName);
        
        [DispId(4103)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool LoadBinarySerialize([MarshalAs(UnmanagedType.BStr)] string pFileName);
        
        /// <summary>
        /// IsCheck reads and SetCheck writes the same per-cell flag, both addressed by row then
        /// column.
        /// </summary>
        [DispId(4104)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsCheck(int iy, int ix);
        
        [DispId(4105)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCheck(int iy, int ix, bool bCheck);
        
        /// <summary>
        /// The parameter has the same name as its enum type ECellType. ComAliasName only records
        /// the type library alias and does not change how the value is marshaled. GetCellType
        /// further down reads the value back.
        /// </summary>
        [DispId(4106)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCellType(int iy, int ix, [ComAliasName("GoSpreadLib.ECellType")] ECellType ECellType);
        
        /// <summary>
        /// ResetString and AddString work on the cell at iy, ix, one string per AddString call.
        /// GetCMBStringCount, GetCMBString and the CMBCurSel pair read and select within that same
        /// cell by nIndex.
        /// </summary>
        [DispId(4107)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ResetString(int iy, int ix);
        
        [DispId(4108)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool AddString(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pString);
        
        [DispId(4109)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCMBCurSel(int iy, int ix);
        
        [DispId(4110)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCMBCurSel(int iy, int ix, int nIndex);
        
        /// <summary>
        /// The current row and column come back through two separate calls, while SelectCell sets
        /// both in one call.
        /// </summary>
        [DispId(4111)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCurRow();
        
        [DispId(4112)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCurCol();
        
        [DispId(4113)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SelectCell(int iy, int ix);
        
        /// <summary>
        /// Width is set per column and height per row, so each setter takes a single index and a
        /// float. GetColWidth and GetRowHeight hand the same float form back.
        /// </summary>
        [DispId(4114)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetColWidth(int ix, float dWidth);
        
        [DispId(4115)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetRowHeight(int iy, float dHeight);
        
        [DispId(4116)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern float GetColWidth(int ix);
        
        [DispId(4117)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern float GetRowHeight(int iy);
        
        /// <summary>
        /// A colour can be given as three separate ints through SetBackColorRGB, or as one packed
        /// int through SetBackColor. GetBackColor returns only the packed form, so code that needs
        /// separate components must split that int itself.
        /// </summary>
        [DispId(4118)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetBackColorRGB(int iy, int ix, int nR, int nG, int nB);
        
        [DispId(4119)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetBackColor(int iy, int ix, int nRGB);
        
        [DispId(4120)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetBackColor(int iy, int ix);
        
        /// <summary>
        /// The scroll bar flags are set with one bool per axis and read back with IsShowScrollBarX
        /// and IsShowScrollBarY.
        /// </summary>
        [DispId(4121)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ShowScrollBarX(bool bShow);
        
        [DispId(4122)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ShowScrollBarY(bool bShow);
        
        [DispId(4123)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsShowScrollBarX();
        
        [DispId(4124)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsShowScrollBarY();
        
        [DispId(4125)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetEditSpreadDataMode(bool __MIDL___DGSpread0000);
        
        /// <summary>
        /// Like GetText, this returns the string through a ref BSTR parameter placed before the
        /// cell coordinates, and the item index nIndex comes last.
        /// </summary>
        [DispId(4126)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool GetCMBString([MarshalAs(UnmanagedType.BStr)] ref string pRetStr, int iy, int ix, int nIndex);
        
        [DispId(4127)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCMBStringCount(int iy, int ix);
        
        [DispId(4128)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsTitleSelectionX(int iy, int ix);
        
        [DispId(4129)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsTitleSelectionY(int iy, int ix);
        
        /// <summary>
        /// The flag parameter keeps its name bNumering_ as it stands. The X and Y forms are set and
        /// queried separately for the same cell.
        /// </summary>
        [DispId(4130)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetTitleSelectionX(int iy, int ix, bool bNumering_);
        
        [DispId(4131)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetTitleSelectionY(int iy, int ix, bool bNumering_);
        
        /// <summary>
        /// The selection's corners are read one coordinate per call, through X1, Y1, X2 and Y2,
        /// while SetSelectCell takes all four as two row-then-column pairs. ResetSelectCell takes
        /// no arguments.
        /// </summary>
        [DispId(4132)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetSelectCellX1();
        
        [DispId(4133)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetSelectCellY1();
        
        [DispId(4134)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetSelectCellX2();
        
        [DispId(4135)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetSelectCellY2();
        
        [DispId(4136)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetSelectCell(int iy1, int ix1, int iy2, int ix2);
        
        [DispId(4137)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ResetSelectCell();
        
        [DispId(4138)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCellFontName(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pFontName);
        
        /// <summary>
        /// The size is passed and returned as an int in the control's X10 form, matching
        /// GetCellFontSizeX10. GetCellFontName returns its string as a BSTR return value rather
        /// than through a ref parameter.
        /// </summary>
        [DispId(4139)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCellFontSizeX10(int iy, int ix, int nFontSize);
        
        [DispId(4140)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCellFontName(int iy, int ix);
        
        [DispId(4141)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCellFontSizeX10(int iy, int ix);
        
        [DispId(4142)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsCellDefaultFontName(int iy, int ix);
        
        /// <summary>
        /// The foreground colour mirrors the background colour calls: RGB components or a packed
        /// int going in, and only the packed int coming out of GetForeColor.
        /// </summary>
        [DispId(4143)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetForeColorRGB(int iy, int ix, int nR, int nG, int nB);
        
        [DispId(4144)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetForeColor(int iy, int ix, int nRGB);
        
        [DispId(4145)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetForeColor(int iy, int ix);
        
        /// <summary>
        /// The default font name and size are set in one call but read back through two getters,
        /// GetDefaultFontName and GetDefaultFontSizeX10.
        /// </summary>
        [DispId(4146)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetDefaultFont([MarshalAs(UnmanagedType.BStr)] string pFontName, int nFontSize);
        
        [DispId(4147)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDefaultFontName();
        
        [DispId(4148)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetDefaultFontSizeX10();
        
        /// <summary>
        /// The frozen area is given by parameters named begin and length, not by two end points,
        /// and each of the four getters below reads back one of those values.
        /// </summary>
        [DispId(4149)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetFixRows(int nBeginY, int nLenY);
        
        [DispId(4150)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetFixCols(int nBeginX, int nLenX);
        
        [DispId(4151)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetFixBeginRow();
        
        [DispId(4152)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetFixBeginCol();
        
        [DispId(4153)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetFixRowLen();
        
        [DispId(4154)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetFixColLen();
        
        [DispId(4155)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetScreenLeftTopX();
        
        [DispId(4156)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetScreenLeftTopY();
        
        /// <summary>
        /// Resizing is switched per column by nIx and per row by nIy. IsResizeX and IsResizeY query
        /// the same flags.
        /// </summary>
        [DispId(4157)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsResizeX(int nIx);
        
        [DispId(4158)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsResizeY(int nIy);
        
        [DispId(4159)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetResizeX(int nIx, bool bResize_);
        
        [DispId(4160)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetResizeY(int nIy, bool bResize_);
        
        /// <summary>
        /// Unlike GetText, this returns the string directly and takes a default string as input.
        /// What the control returns in place of cell text is decided on the native side. GetDouble
        /// and GetInt below follow the same shape, each with a typed default.
        /// </summary>
        [DispId(4161)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetText2(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pDefaultStr);
        
        [DispId(4162)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern double GetDouble(int iy, int ix, double dDefaultValue);
        
        [DispId(4163)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetInt(int iy, int ix, int nDefaultValue);
        
        /// <summary>
        /// Horizontal and vertical placement use separate enums, ECellPosX and ECellPosY, with a
        /// setter and a getter for each.
        /// </summary>
        [DispId(4164)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCellHPos(int iy, int ix, [ComAliasName("GoSpreadLib.ECellPosX")] ECellPosX eCellPos);
        
        [DispId(4165)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCellVPos(int iy, int ix, [ComAliasName("GoSpreadLib.ECellPosY")] ECellPosY eCellPos);
        
        [DispId(4166)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: ComAliasName("GoSpreadLib.ECellPosX")]
        public virtual extern ECellPosX GetCellHPos(int iy, int ix);
        
        [DispId(4167)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: ComAliasName("GoSpreadLib.ECellPosY")]
        public virtual extern ECellPosY GetCellVPos(int iy, int ix);
        
        /// <summary>
        /// Comma mode is a per-cell bool, queried with IsCommaMode.
        /// </summary>
        [DispId(4168)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCommaMode(int iy, int ix, bool bCommaMode);
        
        [DispId(4169)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsCommaMode(int iy, int ix);
        
        /// <summary>
        /// The cursor move mode applies to the whole control, so it takes no cell coordinates,
        /// unlike most setters here.
        /// </summary>
        [DispId(4170)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCursorMoveMode([ComAliasName("GoSpreadLib.ECursorMoveMode")] ECursorMoveMode eCursorMode);
        
        [DispId(4171)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: ComAliasName("GoSpreadLib.ECursorMoveMode")]
        public virtual extern ECursorMoveMode GetCursorMoveMode();
        
        /// <summary>
        /// Joining takes both corners of a range, but UnconnectCell takes only one row and column
        /// pair, so undoing a join needs just a single cell of it.
        /// </summary>
        [DispId(4172)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ConnectCell(int iy1, int ix1, int iy2, int ix2);
        
        [DispId(4173)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool UnconnectCell(int iy1, int ix1);
        
        /// <summary>
        /// The input and print formats are stored as separate strings per cell, each with its own
        /// getter.
        /// </summary>
        [DispId(4174)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetInputFormat(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string szInputFormat);
        
        [DispId(4175)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetPrintFormat(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string szPrintFormat);
        
        [DispId(4176)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetInputFormat(int iy, int ix);
        
        [DispId(4177)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPrintFormat(int iy, int ix);
        
        /// <summary>
        /// The destination cell comes first and the source range follows as two row-then-column
        /// corners. For example, CopyFormat(5, 0, 1, 0, 1, 3) names destination row 5, column 0,
        /// and source cells from row 1, column 0 to row 1, column 3.
        /// </summary>
        [DispId(4178)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool CopyFormat(int iDestY, int iDestX, int iSrcY1, int iSrcX1, int iSrcY2, int iSrcX2);
        
        /// <summary>
        /// Only a source row index is given here; the setting applies to the control as a whole
        /// rather than to one cell.
        /// </summary>
        [DispId(4179)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetAutoCopyFormatBaseRow(int iSrcY);
        
        /// <summary>
        /// Here ix and iy name a point and x comes first, the reverse of the row-then-column order
        /// the cell methods use. Swapping them passes each coordinate to the wrong parameter.
        /// GetCellYFromPoint takes its point in the same order.
        /// </summary>
        [DispId(4180)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCellXFromPoint(int ix, int iy);
        
        [DispId(4181)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetCellYFromPoint(int ix, int iy);
        
        [DispId(4182)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: ComAliasName("GoSpreadLib.ECellType")]
        public virtual extern ECellType GetCellType(int iy, int ix);
        
        /// <summary>
        /// ClearRange takes a rectangle as two corners. DeleteRow, DeleteCol, InsertRow and
        /// InsertCol below each take a single index.
        /// </summary>
        [DispId(4183)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool ClearRange(int iy1, int ix1, int iy2, int ix2);
        
        [DispId(4184)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool DeleteRow(int iy);
        
        [DispId(4185)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool DeleteCol(int ix);
        
        [DispId(4186)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool InsertRow(int iy);
        
        [DispId(4187)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool InsertCol(int ix);
        
        /// <summary>
        /// The read-only flag can be set per cell, but none of the members here reads it back.
        /// </summary>
        [DispId(4188)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetReadOnly(int iy, int ix, bool bReadOnly);
        
        /// <summary>
        /// SwapRow exchanges two whole rows named by index, so no column argument is needed.
        /// </summary>
        [DispId(4189)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SwapRow(int iy1, int iy2);
        
        /// <summary>
        /// The picture is passed to the control as an IDispatch pointer, so the argument has to be
        /// an object that COM can expose through IDispatch. SetPictureStretch sets the stretch flag
        /// for the same cell separately.
        /// </summary>
        [DispId(4190)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetPicture(int iy, int ix, [MarshalAs(UnmanagedType.IDispatch)] object pPicture);
        
        [DispId(4191)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetPictureStretch(int iy, int ix, bool bStretch);
        
        /// <summary>
        /// The copy text is stored per cell with its own setter and getter, apart from the text
        /// handled by SetText and GetText.
        /// </summary>
        [DispId(4192)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetCopyText(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pStr);
        
        [DispId(4193)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCopyText(int iy, int ix);
        
        /// <summary>
        /// The default menu is chosen for the whole control from the EDefaultMenuType enum.
        /// </summary>
        [DispId(4194)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetDefaultMenu([ComAliasName("GoSpreadLib.EDefaultMenuType")] EDefaultMenuType eMenuType);
        
        /// <summary>
        /// The copied range is given as two row-then-column corners, the same order ClearRange
        /// uses.
        /// </summary>
        [DispId(4195)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool CopyTextToClipboard(int iy1, int ix1, int iy2, int ix2);
        
        /// <summary>
        /// The column index comes first and nSpace second, both as plain ints.
        /// </summary>
        [DispId(4196)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool AutoAdjustColWidth(int ix1, int nSpace);
        
        /// <summary>
        /// GetScreenBaseX1 and GetScreenBaseY1 return one coordinate each, in the same style as
        /// GetScreenLeftTopX and GetScreenLeftTopY above.
        /// </summary>
        [DispId(4197)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetScreenBaseX1();
        
        [DispId(4198)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int GetScreenBaseY1();
        
        /// <summary>
        /// SetDecorateChar and IsDecorateChar set and query the same per-cell bool.
        /// </summary>
        [DispId(4199)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool SetDecorateChar(int iy, int ix, bool bDecorate);
        
        [DispId(4200)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool IsDecorateChar(int iy, int ix);
    }
}
#pragma warning restore 1591
