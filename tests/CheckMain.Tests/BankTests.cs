/*
 * Checks CLSBank against a fresh database: a saved bank is read back by ID after reconnecting, an
 * edit updates the one row, and Delete keeps the row but clears st, so LoadDataBank stops listing
 * it.
 */
using CheckMain.Bussinesse;
using Xunit;

public class BankTests : FreshDatabase
{
    [Fact]
    public void SavedBankIsReadBackByLoadDataBankAfterReconnecting()
    {
        new CLSBank { Name = "ملی", HesabNO = "1234", Shobe = "تجریش", ADD = "تهران", Tel = "021", Tel2 = "022", Description = "حقوق" }.Save();
        Reconnect();
        CLSData.LoadDataBank();
        Assert.Single(CLSData.GlobalDS.Bank);
        // FullName is expected to join the name and the branch label with no space between them.
        Assert.Equal("ملیشعبه : تجریش", CLSData.GlobalDS.Bank[0].FullName);
        CLSBank bank = new CLSBank(CLSData.GlobalDS.Bank[0].ID);
        Assert.Equal(new[] { "ملی", "1234", "تجریش", "تهران", "021", "022", "حقوق" },
            new[] { bank.Name, bank.HesabNO, bank.Shobe, bank.ADD, bank.Tel, bank.Tel2, bank.Description });
        Assert.True(bank.st);
    }

    [Fact]
    public void EditKeepsTheRowAndDeleteOnlyHidesIt()
    {
        new CLSBank { Name = "ملی", Shobe = "تجریش" }.Save();
        CLSBank bank = new CLSBank(1);
        bank.Shobe = "ونک";
        bank.Save();
        CLSData.LoadDataBank();
        Assert.Single(CLSData.GlobalDS.Bank);
        Assert.Equal("ملیشعبه : ونک", CLSData.GlobalDS.Bank[0].FullName);

        bank.Delete(1);
        CLSData.LoadDataBank();
        Assert.Empty(CLSData.GlobalDS.Bank);
        // The deleted row can still be read by ID, with st false and the edited branch.
        Assert.False(new CLSBank(1).st);
        Assert.Equal("ونک", new CLSBank(1).Shobe);
    }
}
