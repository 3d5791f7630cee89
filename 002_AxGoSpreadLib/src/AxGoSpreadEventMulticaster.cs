/*
 * Receives the spreadsheet control's events through the COM event interface
 * GoSpreadLib._DGSpreadEvents and raises them again on the AxGoSpread wrapper. Each callback
 * copies its arguments into a matching event-argument object, or a plain EventArgs when there are
 * none, and hands it to the wrapper's RaiseOn method with the wrapper as sender. The wrapper given
 * to the constructor is the only shared state, and a null wrapper would make every callback throw.
 */
namespace AxGoSpreadLib
{
    using System;

    /// <summary>
    /// ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach
    /// this object only through the event interface it implements.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxGoSpreadEventMulticaster : GoSpreadLib._DGSpreadEvents
    {
        /// <summary>
        /// Every event is raised on this wrapper, and it is also passed as the sender, so handlers
        /// see the wrapper rather than this sink.
        /// </summary>
        private AxGoSpread parent;

        public AxGoSpreadEventMulticaster(AxGoSpread parent)
        {
            this.parent = parent;
        }

        public virtual void BtnClick(int iy, int ix)
        {
            _DGSpreadEvents_BtnClickEvent e = new _DGSpreadEvents_BtnClickEvent(iy, ix);
            this.parent.RaiseOnBtnClick(this.parent, e);
        }

        public virtual void ChkClick(int iy, int ix)
        {
            _DGSpreadEvents_ChkClickEvent e = new _DGSpreadEvents_ChkClickEvent(iy, ix);
            this.parent.RaiseOnChkClick(this.parent, e);
        }

        public virtual void CmbSelChanged(int iy, int ix, int nIndex)
        {
            _DGSpreadEvents_CmbSelChangedEvent e = new _DGSpreadEvents_CmbSelChangedEvent(iy, ix, nIndex);
            this.parent.RaiseOnCmbSelChanged(this.parent, e);
        }

        /// <summary>
        /// Carries both the previous cell (iBefY, iBefX) and the new one (iy, ix), with the row
        /// before the column as in the other cell events.
        /// </summary>
        public virtual void EnterCell(int iBefY, int iBefX, int iy, int ix)
        {
            _DGSpreadEvents_EnterCellEvent e = new _DGSpreadEvents_EnterCellEvent(iBefY, iBefX, iy, ix);
            this.parent.RaiseOnEnterCell(this.parent, e);
        }

        /// <summary>
        /// The control passes no arguments here, so a new empty EventArgs is sent.
        /// </summary>
        public virtual void FireClick()
        {
            EventArgs e = new EventArgs();
            this.parent.RaiseOnFireClick(this.parent, e);
        }

        public virtual void FireDblClick()
        {
            EventArgs e = new EventArgs();
            this.parent.RaiseOnFireDblClick(this.parent, e);
        }

        public virtual void FireKeyDown(short nChar, short nShiftState)
        {
            _DGSpreadEvents_FireKeyDownEvent e = new _DGSpreadEvents_FireKeyDownEvent(nChar, nShiftState);
            this.parent.RaiseOnFireKeyDown(this.parent, e);
        }

        /// <summary>
        /// This is the only callback that returns data to the control, because pnChar is a ref
        /// parameter.
        /// </summary>
        public virtual void FireKeyPress(ref short pnChar)
        {
            _DGSpreadEvents_FireKeyPressEvent e = new _DGSpreadEvents_FireKeyPressEvent(pnChar);
            this.parent.RaiseOnFireKeyPress(this.parent, e);
            // Read back only after handlers have run, so a change they make reaches the control;
            // for example, a handler that sets pnChar to 0 returns 0.
            pnChar = e.pnChar;
        }

        public virtual void FireKeyUp(short nChar, short nShiftState)
        {
            _DGSpreadEvents_FireKeyUpEvent e = new _DGSpreadEvents_FireKeyUpEvent(nChar, nShiftState);
            this.parent.RaiseOnFireKeyUp(this.parent, e);
        }

        public virtual void FireMouseDblClick(short nButton, short nShiftState, float x, float y)
        {
            _DGSpreadEvents_FireMouseDblClickEvent e = new _DGSpreadEvents_FireMouseDblClickEvent(nButton, nShiftState, x, y);
            this.parent.RaiseOnFireMouseDblClick(this.parent, e);
        }

        public virtual void FireMouseDown(short nButton, short nShiftState, float x, float y)
        {
            _DGSpreadEvents_FireMouseDownEvent e = new _DGSpreadEvents_FireMouseDownEvent(nButton, nShiftState, x, y);
            this.parent.RaiseOnFireMouseDown(this.parent, e);
        }

        public virtual void FireMouseMove(short nButton, short nShiftState, float x, float y)
        {
            _DGSpreadEvents_FireMouseMoveEvent e = new _DGSpreadEvents_FireMouseMoveEvent(nButton, nShiftState, x, y);
            this.parent.RaiseOnFireMouseMove(this.parent, e);
        }

        public virtual void FireMouseUp(short nButton, short nShiftState, float x, float y)
        {
            _DGSpreadEvents_FireMouseUpEvent e = new _DGSpreadEvents_FireMouseUpEvent(nButton, nShiftState, x, y);
            this.parent.RaiseOnFireMouseUp(this.parent, e);
        }

        public virtual void LeaveCell(int iBefY, int iBefX)
        {
            _DGSpreadEvents_LeaveCellEvent e = new _DGSpreadEvents_LeaveCellEvent(iBefY, iBefX);
            this.parent.RaiseOnLeaveCell(this.parent, e);
        }

        /// <summary>
        /// iBaseX is passed on unchanged, with no range check in this method.
        /// </summary>
        public virtual void ScrollX(int iBaseX)
        {
            _DGSpreadEvents_ScrollXEvent e = new _DGSpreadEvents_ScrollXEvent(iBaseX);
            this.parent.RaiseOnScrollX(this.parent, e);
        }

        public virtual void ScrollY(int iBaseY)
        {
            _DGSpreadEvents_ScrollYEvent e = new _DGSpreadEvents_ScrollYEvent(iBaseY);
            this.parent.RaiseOnScrollY(this.parent, e);
        }
    }
}
