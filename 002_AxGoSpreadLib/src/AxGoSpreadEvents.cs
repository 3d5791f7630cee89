/*
 * Holds the argument objects and handler delegates for the spreadsheet control's events. Each
 * event has a class that only stores its values in public fields set by the constructor, plus a
 * delegate that takes a sender and that object. No class derives from EventArgs, and none has any
 * logic or validation. Whatever fills the fields controls their values, and nothing here checks
 * ranges or signs.
 */
namespace AxGoSpreadLib
{
    /// <summary>
    /// Arguments of the control's events, one class per event, with one public field per argument
    /// in the order the control sends them. The multicaster reads FireKeyPress's pnChar back after
    /// the handlers have run.
    /// </summary>
    public class _DGSpreadEvents_BtnClickEvent
    {
        /// <summary>
        /// The y value comes before x, the same order the GoSpreadClass cell methods use, for
        /// example GetText(pBuf, iy, ix).
        /// </summary>
        public int iy;
        public int ix;

        /// <summary>
        /// The constructor's parameters follow the field order. Both coordinates are int, so
        /// passing x where y belongs compiles without complaint and reports the transposed cell.
        /// </summary>
        public _DGSpreadEvents_BtnClickEvent(int iy, int ix)
        {
            this.iy = iy;
            this.ix = ix;
        }
    }

    /// <summary>
    /// The handler receives the argument object itself, not a copy. A write to one of its public
    /// fields is therefore seen by any code that still holds that object.
    /// </summary>
    public delegate void _DGSpreadEvents_BtnClickEventHandler(object sender, _DGSpreadEvents_BtnClickEvent e);

    public class _DGSpreadEvents_ChkClickEvent
    {
        public int iy;
        public int ix;

        public _DGSpreadEvents_ChkClickEvent(int iy, int ix)
        {
            this.iy = iy;
            this.ix = ix;
        }
    }

    public delegate void _DGSpreadEvents_ChkClickEventHandler(object sender, _DGSpreadEvents_ChkClickEvent e);

    public class _DGSpreadEvents_CmbSelChangedEvent
    {
        public int iy;
        public int ix;
        /// <summary>
        /// nIndex sits after the cell coordinates, in the same position as the nIndex parameter of
        /// SetCMBCurSel(iy, ix, nIndex).
        /// </summary>
        public int nIndex;

        public _DGSpreadEvents_CmbSelChangedEvent(int iy, int ix, int nIndex)
        {
            this.iy = iy;
            this.ix = ix;
            this.nIndex = nIndex;
        }
    }

    public delegate void _DGSpreadEvents_CmbSelChangedEventHandler(object sender, _DGSpreadEvents_CmbSelChangedEvent e);

    public class _DGSpreadEvents_EnterCellEvent
    {
        /// <summary>
        /// The iBefY and iBefX pair comes first and the iy and ix pair second. All four fields are
        /// int, so swapping the pairs or their members compiles but reports the wrong cell.
        /// </summary>
        public int iBefY;
        public int iBefX;
        public int iy;
        public int ix;

        public _DGSpreadEvents_EnterCellEvent(int iBefY, int iBefX, int iy, int ix)
        {
            this.iBefY = iBefY;
            this.iBefX = iBefX;
            this.iy = iy;
            this.ix = ix;
        }
    }

    public delegate void _DGSpreadEvents_EnterCellEventHandler(object sender, _DGSpreadEvents_EnterCellEvent e);

    public class _DGSpreadEvents_FireKeyDownEvent
    {
        /// <summary>
        /// The key code and shift state are short, not int. A caller building this object from a
        /// wider value must fit it into 16 bits before calling the constructor.
        /// </summary>
        public short nChar;
        public short nShiftState;

        public _DGSpreadEvents_FireKeyDownEvent(short nChar, short nShiftState)
        {
            this.nChar = nChar;
            this.nShiftState = nShiftState;
        }
    }

    public delegate void _DGSpreadEvents_FireKeyDownEventHandler(object sender, _DGSpreadEvents_FireKeyDownEvent e);

    public class _DGSpreadEvents_FireKeyPressEvent
    {
        /// <summary>
        /// pnChar is the only field and is publicly writable. Any handler may replace it, and
        /// whichever write comes last before the read-back is the value that gets used.
        /// </summary>
        public short pnChar;

        public _DGSpreadEvents_FireKeyPressEvent(short pnChar)
        {
            this.pnChar = pnChar;
        }
    }

    public delegate void _DGSpreadEvents_FireKeyPressEventHandler(object sender, _DGSpreadEvents_FireKeyPressEvent e);

    public class _DGSpreadEvents_FireKeyUpEvent
    {
        public short nChar;
        public short nShiftState;

        public _DGSpreadEvents_FireKeyUpEvent(short nChar, short nShiftState)
        {
            this.nChar = nChar;
            this.nShiftState = nShiftState;
        }
    }

    public delegate void _DGSpreadEvents_FireKeyUpEventHandler(object sender, _DGSpreadEvents_FireKeyUpEvent e);

    public class _DGSpreadEvents_FireMouseDblClickEvent
    {
        /// <summary>
        /// All four mouse argument classes share this layout: short button, short shift state, then
        /// float x and float y. Code that handles one of them can read the same fields from the
        /// others.
        /// </summary>
        public short nButton;
        public short nShiftState;
        public float x;
        public float y;

        public _DGSpreadEvents_FireMouseDblClickEvent(short nButton, short nShiftState, float x, float y)
        {
            this.nButton = nButton;
            this.nShiftState = nShiftState;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void _DGSpreadEvents_FireMouseDblClickEventHandler(object sender, _DGSpreadEvents_FireMouseDblClickEvent e);

    public class _DGSpreadEvents_FireMouseDownEvent
    {
        public short nButton;
        public short nShiftState;
        public float x;
        public float y;

        public _DGSpreadEvents_FireMouseDownEvent(short nButton, short nShiftState, float x, float y)
        {
            this.nButton = nButton;
            this.nShiftState = nShiftState;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void _DGSpreadEvents_FireMouseDownEventHandler(object sender, _DGSpreadEvents_FireMouseDownEvent e);

    public class _DGSpreadEvents_FireMouseMoveEvent
    {
        public short nButton;
        public short nShiftState;
        public float x;
        public float y;

        public _DGSpreadEvents_FireMouseMoveEvent(short nButton, short nShiftState, float x, float y)
        {
            this.nButton = nButton;
            this.nShiftState = nShiftState;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void _DGSpreadEvents_FireMouseMoveEventHandler(object sender, _DGSpreadEvents_FireMouseMoveEvent e);

    public class _DGSpreadEvents_FireMouseUpEvent
    {
        public short nButton;
        public short nShiftState;
        public float x;
        public float y;

        public _DGSpreadEvents_FireMouseUpEvent(short nButton, short nShiftState, float x, float y)
        {
            this.nButton = nButton;
            this.nShiftState = nShiftState;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void _DGSpreadEvents_FireMouseUpEventHandler(object sender, _DGSpreadEvents_FireMouseUpEvent e);

    public class _DGSpreadEvents_LeaveCellEvent
    {
        /// <summary>
        /// Only the iBefY and iBefX pair is carried, so a handler of this event gets no destination
        /// cell. The destination appears in EnterCell's iy and ix.
        /// </summary>
        public int iBefY;
        public int iBefX;

        public _DGSpreadEvents_LeaveCellEvent(int iBefY, int iBefX)
        {
            this.iBefY = iBefY;
            this.iBefX = iBefX;
        }
    }

    public delegate void _DGSpreadEvents_LeaveCellEventHandler(object sender, _DGSpreadEvents_LeaveCellEvent e);

    public class _DGSpreadEvents_ScrollXEvent
    {
        /// <summary>
        /// The event carries a single int, iBaseX. ScrollY mirrors it with iBaseY, so a horizontal
        /// and a vertical scroll are reported separately.
        /// </summary>
        public int iBaseX;

        public _DGSpreadEvents_ScrollXEvent(int iBaseX)
        {
            this.iBaseX = iBaseX;
        }
    }

    public delegate void _DGSpreadEvents_ScrollXEventHandler(object sender, _DGSpreadEvents_ScrollXEvent e);

    public class _DGSpreadEvents_ScrollYEvent
    {
        public int iBaseY;

        public _DGSpreadEvents_ScrollYEvent(int iBaseY)
        {
            this.iBaseY = iBaseY;
        }
    }

    public delegate void _DGSpreadEvents_ScrollYEventHandler(object sender, _DGSpreadEvents_ScrollYEvent e);
}
