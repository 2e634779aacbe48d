/*
 * Checks that CLSSettings.LastRowIndex, kept under the registry value LastIndex, reads back what
 * was written and reads 0 for non-numeric text. The user's own value is read when each test's
 * instance is created and restored in Dispose.
 */
using System;
using CheckSettings;
using Xunit;

public class CLSSettingsTests : IDisposable
{
    // The user's own last row, put back after each test.
    private readonly string _saved = CLSRegistry.Read("LastIndex");

    public void Dispose()
    {
        // An empty read means the value was not set, so it is deleted rather than written back as
        // empty.
        if (_saved == "")
            CLSRegistryTests.Delete("LastIndex");
        else
            CLSRegistry.Write("LastIndex", _saved);
    }

    [Fact]
    public void LastRowIndexReadsStoredValue()
    {
        CLSSettings.LastRowIndex = 7;
        Assert.Equal(7, CLSSettings.LastRowIndex);
    }

    [Fact]
    public void LastRowIndexIsZeroWhenNotNumeric()
    {
        // Written as raw text through CLSRegistry, bypassing the integer property.
        CLSRegistry.Write("LastIndex", "abc");
        Assert.Equal(0, CLSSettings.LastRowIndex);
    }
}
