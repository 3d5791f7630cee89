/*
 * Connects .NET delegates to a COM object's outgoing event interface through the connection-point
 * protocol. The constructor keeps the object's IConnectionPointContainer. The first add_ call runs
 * Init to look up the connection point. Every add_ call then creates a fresh sink helper, advises
 * it to the connection point, records the returned cookie and the single delegate, and appends the
 * helper to the list. Each remove_ call finds the first helper holding an equal delegate for that
 * event, unadvises its cookie and drops it. Removing the last helper releases the connection point
 * and resets both fields to null, so the next add_ starts again from Init. All add_ and remove_
 * bodies run under a monitor lock on this instance, which serialises changes to the shared list
 * and connection point.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;

namespace GoSpreadLib
{
  [ComVisible(false)]    internal sealed partial class _DGSpreadEvents_EventProvider : _DGSpreadEvents_Event, IDisposable
  {
    /// <summary>
    /// Set once by the constructor's cast and never cleared. Init queries it each time the
    /// connection point has to be obtained again.
    /// </summary>
    private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
    /// <summary>
    /// Holds one sink helper per successful add_ call, in the order they were added. It is null
    /// until Init runs and becomes null again when the last helper is removed. The remove_ methods
    /// check it for null before doing anything else.
    /// </summary>
    private System.Collections.ArrayList m_aEventSinkHelpers;
    /// <summary>
    /// Doubles as the "connected" flag. When it is null, the next add_ calls Init. When the final
    /// remove_ releases the COM reference, it is set back to null.
    /// </summary>
    private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

    /// <summary>
    /// Must run with the instance lock held and only while m_ConnectionPoint is null. Every add_
    /// method checks that condition before calling it.
    /// </summary>
    private void Init()
    {
      System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPointRef = null;
      // Interface identifier of the outgoing event interface whose connection point is requested
      // from the container. The 16 bytes form the GUID in System.Guid's byte-array layout.
      System.Guid riid = new System.Guid(new byte[16]
      {
        154,
        120,
        25,
        190,
        159,
        134,
        146,
        69,
        183,
        57,
        6,
        158,
        226,
        109,
        214,
        197
      });
      // A failure HRESULT surfaces as an exception here. In that case neither field below is
      // assigned, m_ConnectionPoint stays null, and the next add_ tries Init again.
      this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out connectionPointRef);
      this.m_ConnectionPoint = connectionPointRef;
      // A new, empty list is created each time a connection point is obtained. This pairs every
      // list with the connection point that issued its helpers' cookies.
      this.m_aEventSinkHelpers = new System.Collections.ArrayList();
    }

    /// <summary>
    /// Registers a FireClick handler. Each call advises its own new helper, so adding the same
    /// handler twice gives two helpers with two cookies, and two remove_ calls are needed to undo
    /// both.
    /// </summary>
    public void add_FireClick(_DGSpreadEvents_FireClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        // The ref lockTaken overload reports whether the lock was actually acquired. The finally
        // block uses that flag so it only calls Exit after a successful Enter.
        Monitor.Enter(this, ref lockTaken);
        // Lazy connection. For example, the first add_ of any event, or the first one after the
        // list was emptied, finds null here and calls Init before Advise.
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        // Advise subscribes the helper object as an event sink. The cookie it returns is the only
        // token Unadvise accepts later, which is why it is stored on the helper.
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        // Each helper carries exactly one delegate. The other delegate fields stay null, and the
        // remove_ methods rely on that to skip helpers that belong to other events.
        helper.m_FireClickDelegate = handler;
        // The helper is appended only after Advise has returned. If Advise throws, the list is
        // left unchanged and the finally block still releases the lock.
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        // Runs on both the normal path and the exception path, so a failing Init or Advise never
        // leaves the instance locked.
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Removes at most one registration: the lowest-indexed helper whose FireClick delegate equals
    /// the handler. If nothing matches, it returns without changing anything.
    /// </summary>
    public void remove_FireClick(_DGSpreadEvents_FireClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        // A null list means nothing has been added yet, or the last helper was already removed.
        // Either way there is nothing to unadvise.
        if (this.m_aEventSinkHelpers == null)
          return;
        // The count is read before any removal. Below, it separates the case of other helpers
        // remaining (count > 1) from the case where the list has just been emptied (count == 1).
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        // An empty but non-null list happens when Init succeeded and the following Advise threw.
        // The method returns here instead of indexing into the empty list.
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // Delegate Equals compares target and method, so a new delegate built from the same
          // instance method still matches. For example, with the list [A:click, B:dblclick,
          // C:click] and C's handler: index 0 fails Equals, index 1 has a null click field, and
          // index 2 matches.
          if (eventSinkHelper.m_FireClickDelegate == null || !eventSinkHelper.m_FireClickDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            // The last index was checked without a match, so the handler was never registered for
            // this event. The call has no effect.
            return;
          }
          // The helper leaves the list before Unadvise. If Unadvise throws, the list has already
          // dropped it, while m_ConnectionPoint is kept because the reset step below is skipped.
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          // With count 3 and one match, two helpers still depend on the connection point, so it
          // stays open. Only when count was 1 does execution fall through to the release step.
          if (count > 1)
            break;
          // This drops the runtime callable wrapper's reference to the COM connection point, so it
          // must come after the final Unadvise that still uses it.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          // Resetting both fields returns the provider to its initial state. The next add_ then
          // sees a null connection point and calls Init, which creates a fresh list.
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireDblClick handler. The helper stores it in its own delegate field, separate
    /// from the one FireClick uses, so a single helper never serves two events.
    /// </summary>
    public void add_FireDblClick(_DGSpreadEvents_FireDblClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        // Every event shares the one connection point, so each helper subscribes to the whole
        // event interface. The one delegate field that is set decides which event that helper
        // forwards to.
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireDblClickDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Removes the first helper whose FireDblClick delegate equals the handler. Helpers added
    /// through other add_ methods have a null field here and are skipped.
    /// </summary>
    public void remove_FireDblClick(_DGSpreadEvents_FireDblClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // A helper registered for FireClick has a null m_FireDblClickDelegate. The null check
          // rejects it before Equals is reached.
          if (eventSinkHelper.m_FireDblClickDelegate == null || !eventSinkHelper.m_FireDblClickDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          // Other helpers, of any event type, still use the connection point, so it is kept open.
          if (count > 1)
            break;
          // The list has become empty, so the connection point is released and the fields are
          // reset for a later Init.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireKeyDown handler. The lock makes the Init check, Advise and list append one
    /// atomic step against other add_ and remove_ calls on this instance.
    /// </summary>
    public void add_FireKeyDown(_DGSpreadEvents_FireKeyDownEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireKeyDownDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Removing a handler that was added twice takes two calls. Each call unadvises only the
    /// lowest-indexed matching helper's cookie.
    /// </summary>
    public void remove_FireKeyDown(_DGSpreadEvents_FireKeyDownEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // Only the FireKeyDown field is compared. A helper holding the same delegate instance
          // under a different event is not matched here.
          if (eventSinkHelper.m_FireKeyDownDelegate == null || !eventSinkHelper.m_FireKeyDownDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          // The count captured before RemoveAt decides this branch. Comparing the list's count
          // after removal against zero would make the same decision.
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireKeyPress handler. It follows the same advise-then-record order, so the
    /// cookie and delegate are set on the helper before it becomes visible in the list.
    /// </summary>
    public void add_FireKeyPress(_DGSpreadEvents_FireKeyPressEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireKeyPressDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a FireKeyPress handler. A null list or a missing handler makes this a no-op.
    /// </summary>
    public void remove_FireKeyPress(_DGSpreadEvents_FireKeyPressEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // Matches by delegate equality rather than by reference. Passing an equal but newly
          // created delegate still removes the registration.
          if (eventSinkHelper.m_FireKeyPressDelegate == null || !eventSinkHelper.m_FireKeyPressDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          // Reached only when the matched helper was the single entry in the list.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireKeyUp handler, initialising the shared connection point if no helper
    /// currently exists.
    /// </summary>
    public void add_FireKeyUp(_DGSpreadEvents_FireKeyUpEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireKeyUpDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters the first matching FireKeyUp helper and closes the connection point if that was
    /// the last helper of any kind.
    /// </summary>
    public void remove_FireKeyUp(_DGSpreadEvents_FireKeyUpEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_FireKeyUpDelegate == null || !eventSinkHelper.m_FireKeyUpDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          // Unadvise uses the cookie that Advise returned for this particular helper. Any other
          // helpers' subscriptions are untouched.
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireMouseDown handler. Under the lock, a concurrent remove_ that empties the
    /// list cannot interleave between the Init check and Advise.
    /// </summary>
    public void add_FireMouseDown(_DGSpreadEvents_FireMouseDownEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireMouseDownDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a FireMouseDown handler. The scan walks indices from 0 to count - 1 and stops at
    /// the first match.
    /// </summary>
    public void remove_FireMouseDown(_DGSpreadEvents_FireMouseDownEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_FireMouseDownDelegate == null || !eventSinkHelper.m_FireMouseDownDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          // From here on, the event source no longer calls this helper, so the delegate is no
          // longer invoked through it.
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireMouseDblClick handler with its own helper and cookie.
    /// </summary>
    public void add_FireMouseDblClick(_DGSpreadEvents_FireMouseDblClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireMouseDblClickDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters the first equal FireMouseDblClick delegate. Later duplicates stay registered.
    /// </summary>
    public void remove_FireMouseDblClick(_DGSpreadEvents_FireMouseDblClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_FireMouseDblClickDelegate == null || !eventSinkHelper.m_FireMouseDblClickDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          // The release happens while the lock is still held, so an add_ waiting on the lock finds
          // the connection point null and calls Init.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireMouseMove handler. Frequent add_ and remove_ cycles of a single handler
    /// reconnect each time, because the last removal releases the connection point.
    /// </summary>
    public void add_FireMouseMove(_DGSpreadEvents_FireMouseMoveEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireMouseMoveDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a FireMouseMove handler. A handler registered under a different event type is
    /// not affected.
    /// </summary>
    public void remove_FireMouseMove(_DGSpreadEvents_FireMouseMoveEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // Skips helpers whose mouse-move field is null, meaning they were created for other
          // events.
          if (eventSinkHelper.m_FireMouseMoveDelegate == null || !eventSinkHelper.m_FireMouseMoveDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a FireMouseUp handler, following the same lazy Init, Advise and append steps.
    /// </summary>
    public void add_FireMouseUp(_DGSpreadEvents_FireMouseUpEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_FireMouseUpDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a FireMouseUp handler and releases the connection point when no helpers remain.
    /// </summary>
    public void remove_FireMouseUp(_DGSpreadEvents_FireMouseUpEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_FireMouseUpDelegate == null || !eventSinkHelper.m_FireMouseUpDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          // Unadvise runs only after a match is found, so an unknown handler never reaches the COM
          // object.
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a BtnClick handler in its own helper's m_BtnClickDelegate field.
    /// </summary>
    public void add_BtnClick(_DGSpreadEvents_BtnClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_BtnClickDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters the first helper whose BtnClick delegate equals the handler.
    /// </summary>
    public void remove_BtnClick(_DGSpreadEvents_BtnClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_BtnClickDelegate == null || !eventSinkHelper.m_BtnClickDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          // Keeping the connection point open while other helpers remain preserves their cookies,
          // which were issued by this same connection point.
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a ChkClick handler with its own advise cookie.
    /// </summary>
    public void add_ChkClick(_DGSpreadEvents_ChkClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_ChkClickDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a ChkClick handler. It does nothing when the provider has no helpers.
    /// </summary>
    public void remove_ChkClick(_DGSpreadEvents_ChkClickEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          // Short-circuit order matters here. The null test runs first, so Equals is never called
          // on a null field.
          if (eventSinkHelper.m_ChkClickDelegate == null || !eventSinkHelper.m_ChkClickDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a CmbSelChanged handler, creating the connection point first if it is null.
    /// </summary>
    public void add_CmbSelChanged(_DGSpreadEvents_CmbSelChangedEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_CmbSelChangedDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters the first matching CmbSelChanged helper.
    /// </summary>
    public void remove_CmbSelChanged(_DGSpreadEvents_CmbSelChangedEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_CmbSelChangedDelegate == null || !eventSinkHelper.m_CmbSelChangedDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          // A later add_ of any event calls Init again, which asks the container for a new
          // connection point.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a LeaveCell handler through a new helper and cookie.
    /// </summary>
    public void add_LeaveCell(_DGSpreadEvents_LeaveCellEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_LeaveCellDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a LeaveCell handler and handles a missing or empty list by returning early.
    /// </summary>
    public void remove_LeaveCell(_DGSpreadEvents_LeaveCellEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_LeaveCellDelegate == null || !eventSinkHelper.m_LeaveCellDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          // The entries after this index shift down by one. This is harmless because the loop
          // exits right after the removal.
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers an EnterCell handler, sharing the one connection point with every other event's
    /// helpers.
    /// </summary>
    public void add_EnterCell(_DGSpreadEvents_EnterCellEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_EnterCellDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters the first EnterCell helper whose delegate equals the handler.
    /// </summary>
    public void remove_EnterCell(_DGSpreadEvents_EnterCellEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_EnterCellDelegate == null || !eventSinkHelper.m_EnterCellDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          // Uses the cookie captured in the matching add_ call for this helper.
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a ScrollX handler. Advise happens before the delegate is stored on the helper.
    /// </summary>
    public void add_ScrollX(_DGSpreadEvents_ScrollXEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_ScrollXDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a ScrollX handler. Only one matching helper is removed per call.
    /// </summary>
    public void remove_ScrollX(_DGSpreadEvents_ScrollXEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_ScrollXDelegate == null || !eventSinkHelper.m_ScrollXDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          // Final removal: the COM reference is released, and the fields are cleared just below so
          // the provider can reconnect later.
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Registers a ScrollY handler, using the same locked, lazily initialised registration steps as
    /// the other events.
    /// </summary>
    public void add_ScrollY(_DGSpreadEvents_ScrollYEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_ConnectionPoint == null)
          this.Init();
        _DGSpreadEvents_SinkHelper helper = new _DGSpreadEvents_SinkHelper();
        int pdwCookie = 0;
        this.m_ConnectionPoint.Advise(helper, out pdwCookie);
        helper.m_dwCookie = pdwCookie;
        helper.m_ScrollYDelegate = handler;
        this.m_aEventSinkHelpers.Add(helper);
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// Unregisters a ScrollY handler, closing the connection once no helper of any event remains.
    /// </summary>
    public void remove_ScrollY(_DGSpreadEvents_ScrollYEventHandler handler)
    {
      bool lockTaken = false;
      try
      {
        Monitor.Enter(this, ref lockTaken);
        if (this.m_aEventSinkHelpers == null)
          return;
        int count = this.m_aEventSinkHelpers.Count;
        int index = 0;
        if (0 >= count)
          return;
        while (true)
        {
          _DGSpreadEvents_SinkHelper eventSinkHelper = (_DGSpreadEvents_SinkHelper) this.m_aEventSinkHelpers[index];
          if (eventSinkHelper.m_ScrollYDelegate == null || !eventSinkHelper.m_ScrollYDelegate.Equals(handler))
          {
            ++index;
            if (index < count)
              continue;
            return;
          }
          this.m_aEventSinkHelpers.RemoveAt(index);
          // After this call, the event source stops delivering events to this helper's sink.
          this.m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
          if (count > 1)
            break;
          Marshal.ReleaseComObject(this.m_ConnectionPoint);
          this.m_ConnectionPoint = null;
          this.m_aEventSinkHelpers = null;
          break;
        }
      }
      finally
      {
        if (lockTaken)
          Monitor.Exit(this);
      }
    }

    /// <summary>
    /// The argument must implement IConnectionPointContainer, or the cast throws
    /// InvalidCastException. The constructor does not contact the COM object: the lookup is
    /// deferred until the first add_ call.
    /// </summary>
    public _DGSpreadEvents_EventProvider(object container)
    {
      // Only the container is kept here. The connection point and the helper list stay null until
      // an add_ call runs Init.
      this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) container;
    }

    /// <summary>
    /// Invokes Finalize through reflection on this instance, which dispatches virtually to the
    /// most-derived override. It then tells the garbage collector not to run the finalizer again
    /// for this object.
    /// </summary>
    public void Dispose()
    {
      typeof(object).GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
      // Without this call, the runtime could finalize the object later and run the same
      // finalization a second time.
      GC.SuppressFinalize(this);
    }
  }
}
