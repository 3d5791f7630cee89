/*
 * Implements the _DGSpreadEvents interface so the spread control's events reach .NET code through
 * delegates. Each interface method checks one public delegate field and, if a handler is assigned,
 * calls it with the same arguments in the same order; with no handler the call does nothing. The
 * class keeps no other state besides an integer cookie field, which starts at zero. Handlers can
 * be assigned or replaced at any time by writing the fields directly.
 */
namespace GoSpreadLib {
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    /// <summary>
    /// FHidden marks the type as hidden in the type library, and ClassInterfaceType.None means COM
    /// clients see it only through the interfaces it implements, not through a class interface of
    /// its own.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DGSpreadEvents_SinkHelper : GoSpreadLib._DGSpreadEvents {
        /// <summary>
        /// One delegate field per event method; a null field means that event is silently dropped.
        /// </summary>
        public _DGSpreadEvents_FireClickEventHandler m_FireClickDelegate;
        public _DGSpreadEvents_FireDblClickEventHandler m_FireDblClickDelegate;
        public _DGSpreadEvents_FireKeyDownEventHandler m_FireKeyDownDelegate;
        public _DGSpreadEvents_FireKeyPressEventHandler m_FireKeyPressDelegate;
        public _DGSpreadEvents_FireKeyUpEventHandler m_FireKeyUpDelegate;
        public _DGSpreadEvents_FireMouseDownEventHandler m_FireMouseDownDelegate;
        public _DGSpreadEvents_FireMouseDblClickEventHandler m_FireMouseDblClickDelegate;
        public _DGSpreadEvents_FireMouseMoveEventHandler m_FireMouseMoveDelegate;
        public _DGSpreadEvents_FireMouseUpEventHandler m_FireMouseUpDelegate;
        public _DGSpreadEvents_BtnClickEventHandler m_BtnClickDelegate;
        public _DGSpreadEvents_ChkClickEventHandler m_ChkClickDelegate;
        public _DGSpreadEvents_CmbSelChangedEventHandler m_CmbSelChangedDelegate;
        public _DGSpreadEvents_LeaveCellEventHandler m_LeaveCellDelegate;
        public _DGSpreadEvents_EnterCellEventHandler m_EnterCellDelegate;
        public _DGSpreadEvents_ScrollXEventHandler m_ScrollXDelegate;
        public _DGSpreadEvents_ScrollYEventHandler m_ScrollYDelegate;
        /// <summary>
        /// Set to zero by the constructor; nothing in this class reads or changes it afterwards.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// The null check keeps an event with no handler from throwing a NullReferenceException.
        /// </summary>
        public void FireClick() {
            if ((this.m_FireClickDelegate != null)) {
                this.m_FireClickDelegate();
            }
        }
        public void FireDblClick() {
            if ((this.m_FireDblClickDelegate != null)) {
                this.m_FireDblClickDelegate();
            }
        }
        public void FireKeyDown(short keyCode, short shift) {
            if ((this.m_FireKeyDownDelegate != null)) {
                this.m_FireKeyDownDelegate(keyCode, shift);
            }
        }
        /// <summary>
        /// keyAscii is passed by reference, so a handler can change or clear the key value and the
        /// new value goes back to the caller.
        /// </summary>
        public void FireKeyPress(ref short keyAscii) {
            if ((this.m_FireKeyPressDelegate != null)) {
                this.m_FireKeyPressDelegate(ref keyAscii);
            }
        }
        public void FireKeyUp(short keyCode, short shift) {
            if ((this.m_FireKeyUpDelegate != null)) {
                this.m_FireKeyUpDelegate(keyCode, shift);
            }
        }
        /// <summary>
        /// The four mouse methods share one signature: button and shift as short values, then the
        /// pointer position as floats, passed through unchanged.
        /// </summary>
        public void FireMouseDown(short button, short shift, float x, float y) {
            if ((this.m_FireMouseDownDelegate != null)) {
                this.m_FireMouseDownDelegate(button, shift, x, y);
            }
        }
        public void FireMouseDblClick(short button, short shift, float x, float y) {
            if ((this.m_FireMouseDblClickDelegate != null)) {
                this.m_FireMouseDblClickDelegate(button, shift, x, y);
            }
        }
        public void FireMouseMove(short button, short shift, float x, float y) {
            if ((this.m_FireMouseMoveDelegate != null)) {
                this.m_FireMouseMoveDelegate(button, shift, x, y);
            }
        }
        public void FireMouseUp(short button, short shift, float x, float y) {
            if ((this.m_FireMouseUpDelegate != null)) {
                this.m_FireMouseUpDelegate(button, shift, x, y);
            }
        }
        /// <summary>
        /// The y-value comes before the x-value here and in the other cell events; handlers receive
        /// them in that order.
        /// </summary>
        public void BtnClick(int iy, int ix) {
            if ((this.m_BtnClickDelegate != null)) {
                this.m_BtnClickDelegate(iy, ix);
            }
        }
        public void ChkClick(int iy, int ix) {
            if ((this.m_ChkClickDelegate != null)) {
                this.m_ChkClickDelegate(iy, ix);
            }
        }
        /// <summary>
        /// nIndex is forwarded as received, along with the cell position.
        /// </summary>
        public void CmbSelChanged(int iy, int ix, int nIndex) {
            if ((this.m_CmbSelChangedDelegate != null)) {
                this.m_CmbSelChangedDelegate(iy, ix, nIndex);
            }
        }
        /// <summary>
        /// Only the cell being left is reported here; EnterCell carries both positions.
        /// </summary>
        public void LeaveCell(int iBefY, int iBefX) {
            if ((this.m_LeaveCellDelegate != null)) {
                this.m_LeaveCellDelegate(iBefY, iBefX);
            }
        }
        /// <summary>
        /// Receives both the cell being left (iBefY, iBefX) and the cell being entered (iy, ix)
        /// in a single call.
        /// </summary>
        public void EnterCell(int iBefY, int iBefX, int iy, int ix) {
            // All four values go to the handler in the order they arrived, previous position
            // first.
            if ((this.m_EnterCellDelegate != null)) {
                this.m_EnterCellDelegate(iBefY, iBefX, iy, ix);
            }
        }
        /// <summary>
        /// Forwards a single base value; ScrollY below does the same for the other axis.
        /// </summary>
        public void ScrollX(int iBaseX) {
            if ((this.m_ScrollXDelegate != null)) {
                this.m_ScrollXDelegate(iBaseX);
            }
        }
        public void ScrollY(int iBaseY) {
            if ((this.m_ScrollYDelegate != null)) {
                this.m_ScrollYDelegate(iBaseY);
            }
        }
        /// <summary>
        /// Internal, so only code in this assembly can create the helper; every delegate starts
        /// null and the cookie starts at zero.
        /// </summary>
        internal _DGSpreadEvents_SinkHelper() {
            m_dwCookie = 0;
            m_FireClickDelegate = null;
            m_FireDblClickDelegate = null;
            m_FireKeyDownDelegate = null;
            m_FireKeyPressDelegate = null;
            m_FireKeyUpDelegate = null;
            m_FireMouseDownDelegate = null;
            m_FireMouseDblClickDelegate = null;
            m_FireMouseMoveDelegate = null;
            m_FireMouseUpDelegate = null;
            m_BtnClickDelegate = null;
            m_ChkClickDelegate = null;
            m_CmbSelChangedDelegate = null;
            m_LeaveCellDelegate = null;
            m_EnterCellDelegate = null;
            m_ScrollXDelegate = null;
            m_ScrollYDelegate = null;
        }
    }
}
