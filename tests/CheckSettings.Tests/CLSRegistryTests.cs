using CheckSettings;
using Xunit;

public class CLSRegistryTests
{
    [Fact]
    public void WriteThenReadRoundTripsAndUnsetReadsEmpty()
    {
        CLSRegistry.Write("FontNameForm", "Tahoma");
        Assert.Equal("Tahoma", CLSRegistry.Read("FontNameForm"));
        Assert.Equal("", CLSRegistry.Read("NeverWrittenByAnyTest"));
    }
}
