/*
 * Declares the managed view of a spreadsheet-grid control's automation interface. It covers cell
 * text and typed reads, grid size, cell types with combo and check state, selection, fonts,
 * colors, alignment, fixed rows and columns, merging, formats, row and column edits, and the
 * clipboard. Most members address a cell by row then column and report success as a bool. Strings
 * cross as BSTR and enums as their integer values. A caller sets state with the Set members and
 * reads it back with the matching Get or Is member.
 */
namespace GoSpreadLib
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only COM interface (InterfaceType 2 is InterfaceIsIDispatch), so every call is
    /// late-bound through IDispatch.Invoke and the DispId values, not member order, select the
    /// method; changing a DispId breaks the call.
    /// </summary>
    [Guid("6403A3AE-E35E-44E7-9EE9-F45A1BE6D97A"), ComImport, TypeLibType(0x1000), InterfaceType(2)]
    public interface _DGSpread
    {
        /// <summary>
        /// The property and both accessors share DispId 0xfff. The custom methods start at 0x1000
        /// and count up by one, so each DispId must stay unique within the interface.
        /// </summary>
        [DispId(0xfff)]
        bool Dummy { [DispId(0xfff)] get; [DispId(0xfff)] set; }
        /// <summary>
        /// -552 is the standard OLE DispId for the About box, so a container can invoke it without
        /// knowing this interface.
        /// </summary>
        [DispId(-552)]
        void AboutBox();
        /// <summary>
        /// The text comes back through the ref BStr, and the bool result reports success, so check
        /// the result before trusting pBuf. Row comes before column here and in most members.
        /// </summary>
        [DispId(0x1000)]
        bool GetText([MarshalAs(UnmanagedType.BStr)] ref string pBuf, int iy, int ix);
        /// <summary>
        /// The argument order differs from GetText: row and column come first and the text comes
        /// last.
        /// </summary>
        [DispId(0x1001)]
        bool SetText(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pBuf);
        [DispId(0x1002)]
        bool SetMaxRows(int nMaxRows);
        [DispId(0x1003)]
        bool SetMaxCols(int nMaxCols);
        /// <summary>
        /// This reads back the row count that SetMaxRows sets. GetMaxCols does the same for
        /// columns.
        /// </summary>
        [DispId(0x1004)]
        int GetMaxRows();
        [DispId(0x1005)]
        int GetMaxCols();
        [DispId(0x1006)]
        bool SaveBinarySerialize([MarshalAs(UnmanagedType.BStr)] string pFileName);
        [DispId(0x1007)]
        bool LoadBinarySerialize([MarshalAs(UnmanagedType.BStr)] string pFileName);
        [DispId(0x1008)]
        bool IsCheck(int iy, int ix);
        [DispId(0x1009)]
        bool SetCheck(int iy, int ix, bool bCheck);
        /// <summary>
        /// ComAliasName ties the enum to the type library's alias name, so the value crosses as the
        /// enum's integer.
        /// </summary>
        [DispId(0x100a)]
        bool SetCellType(int iy, int ix, [ComAliasName("GoSpreadLib.ECellType")] ECellType ECellType);
        [DispId(0x100b)]
        bool ResetString(int iy, int ix);
        [DispId(0x100c)]
        bool AddString(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pString);
        [DispId(0x100d)]
        int GetCMBCurSel(int iy, int ix);
        [DispId(0x100e)]
        bool SetCMBCurSel(int iy, int ix, int nIndex);
        [DispId(0x100f)]
        int GetCurRow();
        [DispId(0x1010)]
        int GetCurCol();
        [DispId(0x1011)]
        bool SelectCell(int iy, int ix);
        /// <summary>
        /// Widths and heights are floats, while cell and column coordinates are ints.
        /// </summary>
        [DispId(0x1012)]
        bool SetColWidth(int ix, float dWidth);
        [DispId(0x1013)]
        bool SetRowHeight(int iy, float dHeight);
        [DispId(0x1014)]
        float GetColWidth(int ix);
        [DispId(0x1015)]
        float GetRowHeight(int iy);
        /// <summary>
        /// This takes the three color components as separate ints. SetBackColor takes one int, the
        /// same type that GetBackColor returns.
        /// </summary>
        [DispId(0x1016)]
        bool SetBackColorRGB(int iy, int ix, int nR, int nG, int nB);
        [DispId(0x1017)]
        bool SetBackColor(int iy, int ix, int nRGB);
        [DispId(0x1018)]
        int GetBackColor(int iy, int ix);
        [DispId(0x1019)]
        bool ShowScrollBarX(bool bShow);
        [DispId(0x101a)]
        bool ShowScrollBarY(bool bShow);
        [DispId(0x101b)]
        bool IsShowScrollBarX();
        [DispId(0x101c)]
        bool IsShowScrollBarY();
        [DispId(0x101d)]
        bool SetEditSpreadDataMode(bool __MIDL___DGSpread0000);
        /// <summary>
        /// This reads one combo item by nIndex into a ref BStr and returns a bool success flag, as
        /// GetText does. GetCMBStringCount gives the number of items for that cell.
        /// </summary>
        [DispId(0x101e)]
        bool GetCMBString([MarshalAs(UnmanagedType.BStr)] ref string pRetStr, int iy, int ix, int nIndex);
        [DispId(0x101f)]
        int GetCMBStringCount(int iy, int ix);
        [DispId(0x1020)]
        bool IsTitleSelectionX(int iy, int ix);
        [DispId(0x1021)]
        bool IsTitleSelectionY(int iy, int ix);
        [DispId(0x1022)]
        bool SetTitleSelectionX(int iy, int ix, bool bNumering_);
        [DispId(0x1023)]
        bool SetTitleSelectionY(int iy, int ix, bool bNumering_);
        /// <summary>
        /// Each call returns one corner coordinate, so reading a whole selection takes four calls.
        /// </summary>
        [DispId(0x1024)]
        int GetSelectCellX1();
        [DispId(0x1025)]
        int GetSelectCellY1();
        [DispId(0x1026)]
        int GetSelectCellX2();
        [DispId(0x1027)]
        int GetSelectCellY2();
        /// <summary>
        /// The range is given as two corners, each as row then column, and read back with
        /// GetSelectCellY1/X1/Y2/X2.
        /// </summary>
        [DispId(0x1028)]
        bool SetSelectCell(int iy1, int ix1, int iy2, int ix2);
        [DispId(0x1029)]
        bool ResetSelectCell();
        [DispId(0x102a)]
        bool SetCellFontName(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pFontName);
        /// <summary>
        /// The size is passed as ten times the point size, so 10.5 pt is sent as 105.
        /// </summary>
        [DispId(0x102b)]
        bool SetCellFontSizeX10(int iy, int ix, int nFontSize);
        /// <summary>
        /// The font name comes back as the return value, not through a ref argument.
        /// </summary>
        [DispId(0x102c)][return: MarshalAs(UnmanagedType.BStr)]
        string GetCellFontName(int iy, int ix);
        [DispId(0x102d)]
        int GetCellFontSizeX10(int iy, int ix);
        [DispId(0x102e)]
        bool IsCellDefaultFontName(int iy, int ix);
        [DispId(0x102f)]
        bool SetForeColorRGB(int iy, int ix, int nR, int nG, int nB);
        [DispId(0x1030)]
        bool SetForeColor(int iy, int ix, int nRGB);
        [DispId(0x1031)]
        int GetForeColor(int iy, int ix);
        [DispId(0x1032)]
        bool SetDefaultFont([MarshalAs(UnmanagedType.BStr)] string pFontName, int nFontSize);
        [DispId(0x1033)][return: MarshalAs(UnmanagedType.BStr)]
        string GetDefaultFontName();
        [DispId(0x1034)]
        int GetDefaultFontSizeX10();
        /// <summary>
        /// Takes a starting row and a count, not an end row; read them back with GetFixBeginRow and
        /// GetFixRowLen.
        /// </summary>
        [DispId(0x1035)]
        bool SetFixRows(int nBeginY, int nLenY);
        /// <summary>
        /// Like SetFixRows, this takes a starting column and a count. GetFixBeginCol and
        /// GetFixColLen read them back.
        /// </summary>
        [DispId(0x1036)]
        bool SetFixCols(int nBeginX, int nLenX);
        [DispId(0x1037)]
        int GetFixBeginRow();
        [DispId(0x1038)]
        int GetFixBeginCol();
        [DispId(0x1039)]
        int GetFixRowLen();
        [DispId(0x103a)]
        int GetFixColLen();
        [DispId(0x103b)]
        int GetScreenLeftTopX();
        [DispId(0x103c)]
        int GetScreenLeftTopY();
        [DispId(0x103d)]
        bool IsResizeX(int nIx);
        [DispId(0x103e)]
        bool IsResizeY(int nIy);
        [DispId(0x103f)]
        bool SetResizeX(int nIx, bool bResize_);
        [DispId(0x1040)]
        bool SetResizeY(int nIy, bool bResize_);
        /// <summary>
        /// This returns the string directly and takes a fallback string. GetDouble and GetInt do
        /// the same for numbers, instead of using the ref-and-bool form of GetText.
        /// </summary>
        [DispId(0x1041)][return: MarshalAs(UnmanagedType.BStr)]
        string GetText2(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pDefaultStr);
        [DispId(0x1042)]
        double GetDouble(int iy, int ix, double dDefaultValue);
        [DispId(0x1043)]
        int GetInt(int iy, int ix, int nDefaultValue);
        [DispId(0x1044)]
        bool SetCellHPos(int iy, int ix, [ComAliasName("GoSpreadLib.ECellPosX")] ECellPosX eCellPos);
        [DispId(0x1045)]
        bool SetCellVPos(int iy, int ix, [ComAliasName("GoSpreadLib.ECellPosY")] ECellPosY eCellPos);
        /// <summary>
        /// Alignment results cross as the integer of the aliased enum, as the setters' arguments
        /// do.
        /// </summary>
        [DispId(0x1046)][return: ComAliasName("GoSpreadLib.ECellPosX")]
        ECellPosX GetCellHPos(int iy, int ix);
        [DispId(0x1047)][return: ComAliasName("GoSpreadLib.ECellPosY")]
        ECellPosY GetCellVPos(int iy, int ix);
        [DispId(0x1048)]
        bool SetCommaMode(int iy, int ix, bool bCommaMode);
        [DispId(0x1049)]
        bool IsCommaMode(int iy, int ix);
        /// <summary>
        /// This takes no coordinates, so it sets the mode for the whole grid rather than for one
        /// cell.
        /// </summary>
        [DispId(0x104a)]
        bool SetCursorMoveMode([ComAliasName("GoSpreadLib.ECursorMoveMode")] ECursorMoveMode eCursorMode);
        [DispId(0x104b)][return: ComAliasName("GoSpreadLib.ECursorMoveMode")]
        ECursorMoveMode GetCursorMoveMode();
        /// <summary>
        /// Merges the rectangle from the first corner to the second; UnconnectCell takes only one
        /// cell of the merged block.
        /// </summary>
        [DispId(0x104c)]
        bool ConnectCell(int iy1, int ix1, int iy2, int ix2);
        /// <summary>
        /// This takes only one cell, while ConnectCell takes the rectangle given by two corners.
        /// </summary>
        [DispId(0x104d)]
        bool UnconnectCell(int iy1, int ix1);
        [DispId(0x104e)]
        bool SetInputFormat(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string szInputFormat);
        [DispId(0x104f)]
        bool SetPrintFormat(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string szPrintFormat);
        [DispId(0x1050)][return: MarshalAs(UnmanagedType.BStr)]
        string GetInputFormat(int iy, int ix);
        [DispId(0x1051)][return: MarshalAs(UnmanagedType.BStr)]
        string GetPrintFormat(int iy, int ix);
        /// <summary>
        /// The destination is a single cell given first, then the source rectangle as two corners,
        /// each written row then column.
        /// </summary>
        [DispId(0x1052)]
        bool CopyFormat(int iDestY, int iDestX, int iSrcY1, int iSrcX1, int iSrcY2, int iSrcX2);
        [DispId(0x1053)]
        bool SetAutoCopyFormatBaseRow(int iSrcY);
        /// <summary>
        /// Point lookups take x before y, the reverse of the cell members, and return one
        /// coordinate per call.
        /// </summary>
        [DispId(0x1054)]
        int GetCellXFromPoint(int ix, int iy);
        [DispId(0x1055)]
        int GetCellYFromPoint(int ix, int iy);
        [DispId(0x1056)][return: ComAliasName("GoSpreadLib.ECellType")]
        ECellType GetCellType(int iy, int ix);
        [DispId(0x1057)]
        bool ClearRange(int iy1, int ix1, int iy2, int ix2);
        /// <summary>
        /// Row and column edits take a single index each, while SwapRow takes two row indexes.
        /// </summary>
        [DispId(0x1058)]
        bool DeleteRow(int iy);
        [DispId(0x1059)]
        bool DeleteCol(int ix);
        [DispId(0x105a)]
        bool InsertRow(int iy);
        [DispId(0x105b)]
        bool InsertCol(int ix);
        [DispId(0x105c)]
        bool SetReadOnly(int iy, int ix, bool bReadOnly);
        [DispId(0x105d)]
        bool SwapRow(int iy1, int iy2);
        /// <summary>
        /// The picture is marshaled as an IDispatch pointer, so the object passed must support
        /// IDispatch.
        /// </summary>
        [DispId(0x105e)]
        bool SetPicture(int iy, int ix, [MarshalAs(UnmanagedType.IDispatch)] object pPicture);
        [DispId(0x105f)]
        bool SetPictureStretch(int iy, int ix, bool bStretch);
        [DispId(0x1060)]
        bool SetCopyText(int iy, int ix, [MarshalAs(UnmanagedType.BStr)] string pStr);
        [DispId(0x1061)][return: MarshalAs(UnmanagedType.BStr)]
        string GetCopyText(int iy, int ix);
        [DispId(0x1062)]
        bool SetDefaultMenu([ComAliasName("GoSpreadLib.EDefaultMenuType")] EDefaultMenuType eMenuType);
        /// <summary>
        /// This uses the same corner order as ClearRange: first corner, then second corner, each
        /// written row then column.
        /// </summary>
        [DispId(0x1063)]
        bool CopyTextToClipboard(int iy1, int ix1, int iy2, int ix2);
        /// <summary>
        /// This takes a column index and a spacing value, with no row argument.
        /// </summary>
        [DispId(0x1064)]
        bool AutoAdjustColWidth(int ix1, int nSpace);
        [DispId(0x1065)]
        int GetScreenBaseX1();
        [DispId(0x1066)]
        int GetScreenBaseY1();
        /// <summary>
        /// SetDecorateChar and IsDecorateChar are the set and read pair for one per-cell flag, both
        /// addressed row then column.
        /// </summary>
        [DispId(0x1067)]
        bool SetDecorateChar(int iy, int ix, bool bDecorate);
        [DispId(0x1068)]
        bool IsDecorateChar(int iy, int ix);
    }
}
