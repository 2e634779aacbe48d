using CheckSettings;
using Xunit;

public class CLSSettingsTests
{
    [Fact]
    public void LastRowIndexReadsStoredValue()
    {
        CLSSettings.LastRowIndex = 7;
        Assert.Equal(7, CLSSettings.LastRowIndex);
    }
}
