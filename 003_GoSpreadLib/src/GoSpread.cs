/*
 * Exposes the native spreadsheet control's sixteen events as .NET events. The GoSpread interface
 * joins the method interface and the event interface so that one reference reaches both.
 * _DGSpreadEvents_Event declares the events, and _DGSpreadEvents_EventProvider implements each one
 * by forwarding adds and removes to its add_ and remove_ methods. The provider's finalizer locks
 * the provider and unadvises each sink helper in m_aEventSinkHelpers by its cookie. It then
 * releases the connection point and swallows any exception raised along the way.
 */
namespace GoSpreadLib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    /// <summary>
    /// The coclass interface: it carries the default interface's Guid, and CoClass lets
    /// `new GoSpread()` create a GoSpreadClass.
    /// </summary>
    [ComImport, Guid("6403A3AE-E35E-44E7-9EE9-F45A1BE6D97A"), CoClass(typeof(GoSpreadClass))]
    public interface GoSpread : _DGSpread, _DGSpreadEvents_Event
    {
    }

    /// <summary>
    /// Managed events of the _DGSpreadEvents source; the runtime serves them on a COM object
    /// through _DGSpreadEvents_EventProvider.
    /// </summary>
    [ComEventInterface(typeof(_DGSpreadEvents), typeof(_DGSpreadEvents_EventProvider)), TypeLibType(16), ComVisible(false)]
    public interface _DGSpreadEvents_Event
    {
        /// <summary>
        /// The sixteen events here are the same ones that GoSpreadClass declares as extern events.
        /// Subscribing to any of them through this interface goes through the provider named in the
        /// ComEventInterface attribute.
        /// </summary>
        event _DGSpreadEvents_FireClickEventHandler FireClick;
        event _DGSpreadEvents_FireDblClickEventHandler FireDblClick;
        event _DGSpreadEvents_FireKeyDownEventHandler FireKeyDown;
        event _DGSpreadEvents_FireKeyPressEventHandler FireKeyPress;
        event _DGSpreadEvents_FireKeyUpEventHandler FireKeyUp;
        event _DGSpreadEvents_FireMouseDownEventHandler FireMouseDown;
        event _DGSpreadEvents_FireMouseDblClickEventHandler FireMouseDblClick;
        event _DGSpreadEvents_FireMouseMoveEventHandler FireMouseMove;
        event _DGSpreadEvents_FireMouseUpEventHandler FireMouseUp;
        event _DGSpreadEvents_BtnClickEventHandler BtnClick;
        event _DGSpreadEvents_ChkClickEventHandler ChkClick;
        event _DGSpreadEvents_CmbSelChangedEventHandler CmbSelChanged;
        event _DGSpreadEvents_LeaveCellEventHandler LeaveCell;
        event _DGSpreadEvents_EnterCellEventHandler EnterCell;
        event _DGSpreadEvents_ScrollXEventHandler ScrollX;
        event _DGSpreadEvents_ScrollYEventHandler ScrollY;
    }

    internal sealed partial class _DGSpreadEvents_EventProvider
    {
        /// <summary>
        /// Every event is implemented explicitly, so it is reachable only through an
        /// _DGSpreadEvents_Event (or GoSpread) reference. Each accessor does nothing but call the
        /// matching add_ or remove_ method on this provider.
        /// </summary>
        event _DGSpreadEvents_FireClickEventHandler _DGSpreadEvents_Event.FireClick
        {
            add { this.add_FireClick(value); }
            remove { this.remove_FireClick(value); }
        }
        event _DGSpreadEvents_FireDblClickEventHandler _DGSpreadEvents_Event.FireDblClick
        {
            add { this.add_FireDblClick(value); }
            remove { this.remove_FireDblClick(value); }
        }
        event _DGSpreadEvents_FireKeyDownEventHandler _DGSpreadEvents_Event.FireKeyDown
        {
            add { this.add_FireKeyDown(value); }
            remove { this.remove_FireKeyDown(value); }
        }
        event _DGSpreadEvents_FireKeyPressEventHandler _DGSpreadEvents_Event.FireKeyPress
        {
            add { this.add_FireKeyPress(value); }
            remove { this.remove_FireKeyPress(value); }
        }
        event _DGSpreadEvents_FireKeyUpEventHandler _DGSpreadEvents_Event.FireKeyUp
        {
            add { this.add_FireKeyUp(value); }
            remove { this.remove_FireKeyUp(value); }
        }
        event _DGSpreadEvents_FireMouseDownEventHandler _DGSpreadEvents_Event.FireMouseDown
        {
            add { this.add_FireMouseDown(value); }
            remove { this.remove_FireMouseDown(value); }
        }
        event _DGSpreadEvents_FireMouseDblClickEventHandler _DGSpreadEvents_Event.FireMouseDblClick
        {
            add { this.add_FireMouseDblClick(value); }
            remove { this.remove_FireMouseDblClick(value); }
        }
        event _DGSpreadEvents_FireMouseMoveEventHandler _DGSpreadEvents_Event.FireMouseMove
        {
            add { this.add_FireMouseMove(value); }
            remove { this.remove_FireMouseMove(value); }
        }
        event _DGSpreadEvents_FireMouseUpEventHandler _DGSpreadEvents_Event.FireMouseUp
        {
            add { this.add_FireMouseUp(value); }
            remove { this.remove_FireMouseUp(value); }
        }
        event _DGSpreadEvents_BtnClickEventHandler _DGSpreadEvents_Event.BtnClick
        {
            add { this.add_BtnClick(value); }
            remove { this.remove_BtnClick(value); }
        }
        event _DGSpreadEvents_ChkClickEventHandler _DGSpreadEvents_Event.ChkClick
        {
            add { this.add_ChkClick(value); }
            remove { this.remove_ChkClick(value); }
        }
        event _DGSpreadEvents_CmbSelChangedEventHandler _DGSpreadEvents_Event.CmbSelChanged
        {
            add { this.add_CmbSelChanged(value); }
            remove { this.remove_CmbSelChanged(value); }
        }
        event _DGSpreadEvents_LeaveCellEventHandler _DGSpreadEvents_Event.LeaveCell
        {
            add { this.add_LeaveCell(value); }
            remove { this.remove_LeaveCell(value); }
        }
        event _DGSpreadEvents_EnterCellEventHandler _DGSpreadEvents_Event.EnterCell
        {
            add { this.add_EnterCell(value); }
            remove { this.remove_EnterCell(value); }
        }
        event _DGSpreadEvents_ScrollXEventHandler _DGSpreadEvents_Event.ScrollX
        {
            add { this.add_ScrollX(value); }
            remove { this.remove_ScrollX(value); }
        }
        event _DGSpreadEvents_ScrollYEventHandler _DGSpreadEvents_Event.ScrollY
        {
            add { this.add_ScrollY(value); }
            remove { this.remove_ScrollY(value); }
        }

        /// <summary>
        /// Unadvises every helper still connected and releases the connection point.
        /// </summary>
        ~_DGSpreadEvents_EventProvider()
        {
            // lockTaken is set by Monitor.Enter only once the lock is actually held. The finally
            // block uses it so that it never calls Exit on a lock this thread does not own.
            bool lockTaken = false;
            try
            {
                // The finalizer locks the provider object itself. Any other code that locks the
                // same object waits until this cleanup finishes.
                Monitor.Enter(this, ref lockTaken);
                // With no connection point held there is nothing to unadvise or release. Returning
                // here still runs the finally block, which releases the lock.
                if (this.m_ConnectionPoint == null)
                    return;
                // The count is read once before the loop. Each entry is cast to
                // _DGSpreadEvents_SinkHelper, and its m_dwCookie identifies the connection to
                // Unadvise. A failed cast or a failed Unadvise throws, which ends the loop early.
                int count = this.m_aEventSinkHelpers.Count;
                for (int index = 0; index < count; ++index)
                    this.m_ConnectionPoint.Unadvise(((_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index]).m_dwCookie);
                // The release comes after the loop because every Unadvise call needs the
                // connection point. If any earlier call threw, control jumps to the catch block
                // and this line is skipped.
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
            }
            catch (Exception)
            {
            }
            finally
            {
                // This line runs whether the body returned early, finished normally or threw into
                // the empty catch block. Because the catch block is empty, no exception leaves the
                // finalizer.
                if (lockTaken)
                    Monitor.Exit(this);
            }
        }
    }
}
