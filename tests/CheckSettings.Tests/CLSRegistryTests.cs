/*
 * Checks that CLSRegistry round-trips a named string value in the current user's registry and that
 * a missing value reads as an empty string. Delete is shared with CLSSettingsTests to remove a
 * value after a test.
 */
using CheckSettings;
using Microsoft.Win32;
using Xunit;

public class CLSRegistryTests
{
    /// <summary>Removes a value from the program's key, whatever maker's folder holds it.</summary>
    internal static void Delete(string name)
    {
        // Software is opened read-only, and only each maker's CheckPrint subkey is opened
        // writable. The ?. skips makers without that subkey, and false stops DeleteValue from
        // throwing when the value is absent.
        using (var software = Registry.CurrentUser.OpenSubKey("Software"))
            foreach (var maker in software.GetSubKeyNames())
                using (var key = software.OpenSubKey(maker + @"\CheckPrint", true))
                    key?.DeleteValue(name, false);
    }

    [Fact]
    public void WriteThenReadRoundTripsAndUnsetReadsEmpty()
    {
        CLSRegistry.Write("CheckSettingsTests", "Tahoma");
        Assert.Equal("Tahoma", CLSRegistry.Read("CheckSettingsTests"));
        Delete("CheckSettingsTests");
        Assert.Equal("", CLSRegistry.Read("CheckSettingsTests"));
    }
}
