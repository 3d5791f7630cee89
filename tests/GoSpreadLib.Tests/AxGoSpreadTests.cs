/*
 * Tests how the AxGoSpread control raises its events and how it behaves with no live control
 * behind it. Each control is built without running any constructor. The multicaster is handed that
 * control, and the tests raise events through it and read back what the control's own handlers
 * received. One test checks that a key changed by reference inside a handler reaches the original
 * caller.
 */
using System;
using System.Runtime.Serialization;
using System.Windows.Forms;
using AxGoSpreadLib;
using Xunit;

public class AxGoSpreadTests
{
    // Mono's Control constructor needs an X display, so the control is made without it; every
    // member called below is the real code. Its finalizer would run Dispose on a half-built control.
    static AxGoSpread NewControl()
    {
        // No constructor or field initializer runs, so every field keeps its default value.
        var ax = (AxGoSpread)FormatterServices.GetUninitializedObject(typeof(AxGoSpread));
        GC.SuppressFinalize(ax);
        return ax;
    }

    [Fact]
    public void MulticasterRaisesTheControlsEventsWithItsValues()
    {
        var ax = NewControl();
        var m = new AxGoSpreadEventMulticaster(ax);
        object sender = null; _DGSpreadEvents_EnterCellEvent cell = null; EventArgs click = null;
        ax.EnterCell += (s, e) => { sender = s; cell = e; };
        ax.FireClick += (s, e) => click = e;
        m.EnterCell(1, 2, 3, 4);
        m.FireClick();
        m.ScrollX(5); // nobody subscribed: dropped
        Assert.Same(ax, sender);
        // The values arrive in call order: the cell being left (row, column), then the cell being
        // entered (row, column).
        Assert.Equal(new[] { 1, 2, 3, 4 }, new[] { cell.iBefY, cell.iBefX, cell.iy, cell.ix });
        Assert.NotNull(click);
    }

    [Fact]
    public void FireKeyPressHandsTheHandlersKeyBackToTheControl()
    {
        var ax = NewControl();
        // The handler sees 65 and clears it; the assertion below passes only if the cleared value
        // travels back to the caller's key.
        ax.FireKeyPress += (s, e) => { Assert.Equal(65, e.pnChar); e.pnChar = 0; };
        short key = 65;
        new AxGoSpreadEventMulticaster(ax).FireKeyPress(ref key);
        Assert.Equal(0, key);
    }

    [Fact]
    public void MembersWithoutControlThrowNamingTheMember()
    {
        var ax = NewControl();
        // The test covers a method call, a property read and a property write, and each must throw
        // an exception whose text names the member.
        Assert.Contains("GetText2", Assert.Throws<AxHost.InvalidActiveXStateException>(() => ax.GetText2(1, 1, "")).ToString());
        Assert.Contains("Dummy", Assert.Throws<AxHost.InvalidActiveXStateException>(() => ax.Dummy).ToString());
        Assert.Contains("Dummy", Assert.Throws<AxHost.InvalidActiveXStateException>(() => ax.Dummy = true).ToString());
    }
}
