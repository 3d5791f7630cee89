/*
 * Declares the COM event contract of a spreadsheet-style grid control: a dispatch-only source
 * interface whose methods are invoked by DISPID, a matching delegate type for each event, and
 * enumerations of cell kinds, placements, movement choices and menu options. A call from the
 * control arrives through one interface method, chosen by its DispId, and has the same parameter
 * list as the delegate named after that method. Cell coordinates are passed row first (y, then x)
 * throughout.
 */
namespace GoSpreadLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceType(2) makes this a dispinterface, so calls are routed by the DispId on each
    /// method rather than by vtable position; declaration order therefore need not follow the
    /// DispId values, as FireMouseDblClick at 0x1005 shows.
    /// </summary>
    [ComImport, Guid("BE19789A-869F-4592-B739-069EE26DD6C5"), TypeLibType(0x1000), InterfaceType(2)]
    public interface _DGSpreadEvents
    {
        /// <summary>
        /// The DispIds -600 to -607 are the standard OLE stock-event identifiers for click,
        /// double-click, key and mouse events; the grid's own events use 0x1000 upward.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-600)]
        void FireClick();
        [DispId(-601), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FireDblClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-602)]
        void FireKeyDown(short nChar, short nShiftState);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-603)]
        void FireKeyPress([In, Out] ref short pnChar);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-604)]
        void FireKeyUp(short nChar, short nShiftState);
        [DispId(-605), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FireMouseDown(short nButton, short nShiftState, float x, float y);
        /// <summary>
        /// Unlike the stock double-click, this event carries button, shift state and position, and
        /// it uses a custom DispId rather than a stock one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1005)]
        void FireMouseDblClick(short nButton, short nShiftState, float x, float y);
        [DispId(-606), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FireMouseMove(short nButton, short nShiftState, float x, float y);
        [DispId(-607), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FireMouseUp(short nButton, short nShiftState, float x, float y);
        /// <summary>
        /// BtnClick, ChkClick and CmbSelChanged report the cell, row iy and column ix, whose
        /// control was used; CmbSelChanged also passes nIndex.
        /// </summary>
        [DispId(0x1000), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BtnClick(int iy, int ix);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1001)]
        void ChkClick(int iy, int ix);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1002)]
        void CmbSelChanged(int iy, int ix, int nIndex);
        [DispId(0x1003), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LeaveCell(int iBefY, int iBefX);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1004)]
        void EnterCell(int iBefY, int iBefX, int iy, int ix);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1006)]
        void ScrollX(int iBaseX);
        [DispId(0x1007), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ScrollY(int iBaseY);
    }

    /// <summary>
    /// Each delegate copies the parameter list of the interface method named in its suffix;
    /// ComVisible(false) keeps these types out of what COM sees.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_BtnClickEventHandler(int iy, int ix);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_ChkClickEventHandler(int iy, int ix);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_CmbSelChangedEventHandler(int iy, int ix, int nIndex);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_EnterCellEventHandler(int iBefY, int iBefX, int iy, int ix);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireClickEventHandler();
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireDblClickEventHandler();
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireKeyDownEventHandler(short nChar, short nShiftState);
    /// <summary>
    /// Keeps the ref parameter so a handler can change the key code, matching FireKeyPress.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireKeyPressEventHandler(ref short pnChar);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireKeyUpEventHandler(short nChar, short nShiftState);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireMouseDblClickEventHandler(short nButton, short nShiftState, float x, float y);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireMouseDownEventHandler(short nButton, short nShiftState, float x, float y);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireMouseMoveEventHandler(short nButton, short nShiftState, float x, float y);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_FireMouseUpEventHandler(short nButton, short nShiftState, float x, float y);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_LeaveCellEventHandler(int iBefY, int iBefX);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_ScrollXEventHandler(int iBaseX);
    [ComVisible(false)]
    public delegate void _DGSpreadEvents_ScrollYEventHandler(int iBaseY);
    /// <summary>
    /// Cell kinds numbered 0 to 6, with CT_Header at zero.
    /// </summary>
    public enum __MIDL___MIDL_itf_GoSpread1_0000_0000_0001
    {
        CT_Header = 0,
        CT_String = 1,
        CT_Number = 2,
        CT_ComboBox = 3,
        CT_CheckBox = 4,
        CT_Button = 5,
        CT_Picture = 6
    }

    /// <summary>
    /// The PSX_ values (left, right) and PSY_ values (top, bottom) both start with NONE at zero
    /// followed by CENTER at one.
    /// </summary>
    public enum __MIDL___MIDL_itf_GoSpread1_0000_0000_0002
    {
        PSX_NONE = 0,
        PSX_CENTER = 1,
        PSX_LEFT = 2,
        PSX_RIGHT = 3
    }

    public enum __MIDL___MIDL_itf_GoSpread1_0000_0000_0003
    {
        PSY_NONE = 0,
        PSY_CENTER = 1,
        PSY_TOP = 2,
        PSY_BOTTOM = 3
    }

    /// <summary>
    /// CM_ values list six choices numbered 0 to 5, starting from CM_NEXT.
    /// </summary>
    public enum __MIDL___MIDL_itf_GoSpread1_0000_0000_0004
    {
        CM_NEXT = 0,
        CM_RIGHT = 1,
        CM_DOWN = 2,
        CM_RIGHT_EDGE = 3,
        CM_DOWN_EDGE = 4,
        CM_DOWN_NEXT = 5
    }

    public enum __MIDL___MIDL_itf_GoSpread1_0000_0000_0005
    {
        /// <summary>
        /// Zero selects no menu; one selects the copy, cut and paste menu.
        /// </summary>
        DEF_MENU_NONE = 0,
        DEF_MENU_COPYCUTPASTE = 1
    }
}
