namespace GoSpreadLib {
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    /// <summary>
    /// Receives events raised by the COM grid and forwards each one to the matching delegate field.
    /// It is hidden from type-library consumers and exposes no class interface of its own; COM sees
    /// only the _DGSpreadEvents methods.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DGSpreadEvents_SinkHelper : GoSpreadLib._DGSpreadEvents {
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
        /// Cookie identifying this sink's connection-point advise; it stays 0 until a connection is
        /// made and must be kept so that the same sink can be unadvised later.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Every handler in this class does nothing when its delegate is null, so an event nobody
        /// subscribed to is dropped rather than raising NullReferenceException back into the COM
        /// caller.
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
        /// keyAscii is passed by reference through to the delegate, so a subscriber can change or
        /// clear the key code and the control sees the new value after this call returns.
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
        /// The four mouse events pass the button and shift values and the x, y coordinates
        /// unchanged; any unit conversion is left to the subscriber.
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
        public void BtnClick(int col, int row) {
            if ((this.m_BtnClickDelegate != null)) {
                this.m_BtnClickDelegate(col, row);
            }
        }
        public void ChkClick(int col, int row) {
            if ((this.m_ChkClickDelegate != null)) {
                this.m_ChkClickDelegate(col, row);
            }
        }
        public void CmbSelChanged(int col, int row, int index) {
            if ((this.m_CmbSelChangedDelegate != null)) {
                this.m_CmbSelChangedDelegate(col, row, index);
            }
        }
        public void LeaveCell(int col, int row) {
            if ((this.m_LeaveCellDelegate != null)) {
                this.m_LeaveCellDelegate(col, row);
            }
        }
        /// <summary>
        /// Receives both the cell being left (col, row) and the cell being entered (newCol, newRow)
        /// in a single call.
        /// </summary>
        public void EnterCell(int col, int row, int newCol, int newRow) {
            if ((this.m_EnterCellDelegate != null)) {
                this.m_EnterCellDelegate(col, row, newCol, newRow);
            }
        }
        public void ScrollX(int position) {
            if ((this.m_ScrollXDelegate != null)) {
                this.m_ScrollXDelegate(position);
            }
        }
        public void ScrollY(int position) {
            if ((this.m_ScrollYDelegate != null)) {
                this.m_ScrollYDelegate(position);
            }
        }
        /// <summary>
        /// Internal so that only this assembly creates sinks. The explicit zeroing here matches the
        /// CLR defaults.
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
