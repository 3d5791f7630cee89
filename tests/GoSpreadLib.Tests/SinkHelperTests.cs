/*
 * Calls _DGSpreadEvents_SinkHelper directly. One test sets delegates and checks that their
 * arguments and a by-reference key come through. The other leaves every delegate null and checks
 * that the calls return quietly.
 */
using GoSpreadLib;
using Xunit;

public class SinkHelperTests
{
    [Fact]
    public void ForwardsEachEventToItsDelegate()
    {
        var sink = new _DGSpreadEvents_SinkHelper();
        int[] got = null;
        sink.m_CmbSelChangedDelegate = (iy, ix, n) => got = new[] { iy, ix, n };
        sink.m_FireKeyPressDelegate = (ref short c) => c = 0;
        short key = 13;
        sink.CmbSelChanged(2, 3, 1);
        sink.FireKeyPress(ref key);
        Assert.Equal(new[] { 2, 3, 1 }, got);
        Assert.Equal(0, key);
    }

    [Fact]
    public void DropsAnEventWithNoDelegate()
    {
        var sink = new _DGSpreadEvents_SinkHelper();
        short key = 13;
        sink.FireClick();
        sink.FireKeyPress(ref key);
        sink.EnterCell(1, 2, 3, 4);
        // The key is still 13 because no handler ran to change it.
        Assert.Equal(13, key);
    }
}
