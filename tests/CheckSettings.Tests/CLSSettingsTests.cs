using CheckSettings;
using Microsoft.Win32;
using Xunit;

public class CLSSettingsTests
{
    [Fact]
    public void LastRowIndexReadsStoredValue()
    {
        CLSSettings.LastRowIndex = 7;
        Assert.Equal(7, CLSSettings.LastRowIndex);
    }

    [Fact]
    public void LastRowIndexIsZeroWhenMissingOrNotNumeric()
    {
        CLSSettings.LastRowIndex = 7;
        // Removes the value from the program's key, whatever maker's folder holds it.
        using (var software = Registry.CurrentUser.OpenSubKey("Software"))
            foreach (var maker in software.GetSubKeyNames())
                using (var key = software.OpenSubKey(maker + @"\CheckPrint", true))
                    key?.DeleteValue("LastIndex", false);
        Assert.Equal(0, CLSSettings.LastRowIndex);
        CLSRegistry.Write("LastIndex", "abc");
        Assert.Equal(0, CLSSettings.LastRowIndex);
    }
}
