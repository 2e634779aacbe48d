/*
 * Checks the phonebook with its group and title tables. Records are saved, the CLSData loaders
 * fill the shared GlobalDS tables, and a loaded person keeps its group and title. A second test
 * shows that Delete hides a person from the loaded list while the record can still be opened by
 * ID.
 */
using CheckMain.Bussinesse;
using Xunit;

public class PhonebookTests : FreshDatabase
{
    [Fact]
    public void PersonIsSavedWithGroupAndTitleAndListed()
    {
        new CLSPhonebookGR { Name = "مشتریان", Description = "خرید" }.Save();
        new CLSPhonebookTI { Name = "آقای", Description = "" }.Save();
        CLSPhonebookGR group = new CLSPhonebookGR(1);
        CLSPhonebookTI title = new CLSPhonebookTI(1);
        // The person carries both the ID and the name of its group and title, taken from the
        // records just saved.
        new CLSPhonebook { Name = "علی", Family = "رضایی", FullName = "آقای علی رضایی", GRPID = group.ID, GRPName = group.Name, TitleID = title.ID, Title = title.Name, Mob1 = "0912" }.Save();

        // The loaders must run before GlobalDS is read; each table then holds one row, read at
        // index 0.
        CLSData.LoadPhonebook_GroupData();
        CLSData.LoadPhonebook_Title();
        CLSData.LoadPhonebook_Data();
        Assert.Equal("مشتریان", CLSData.GlobalDS.PhoneBookGRP[0].Name);
        Assert.Equal("آقای", CLSData.GlobalDS.PhoneBookTitle[0].Name);
        Assert.Equal("آقای علی رضایی", CLSData.GlobalDS.PhoneBook[0].FullName);
        CLSPhonebook person = new CLSPhonebook(CLSData.GlobalDS.PhoneBook[0].ID);
        Assert.Equal(new object[] { 1, "مشتریان", 1, "آقای", "0912" }, new object[] { person.GRPID, person.GRPName, person.TitleID, person.Title, person.Mob1 });

        // Deleting title 1 and reloading leaves the title table empty.
        new CLSPhonebookTI().Delete(1);
        CLSData.LoadPhonebook_Title();
        Assert.Empty(CLSData.GlobalDS.PhoneBookTitle);
    }

    [Fact]
    public void SavingALoadedPersonKeepsDescriptionAndDeletion()
    {
        new CLSPhonebook { Name = "علی", FullName = "علی", Description = "بدهکار" }.Save();
        // The person is loaded and deleted, then loaded again and saved; that second save must
        // neither bring it back nor lose its description.
        new CLSPhonebook(1).Delete();
        new CLSPhonebook(1).Save();

        CLSPhonebook person = new CLSPhonebook(1);
        Assert.Equal("بدهکار", person.Description);
        // st false marks the person as deleted, and the loaded list leaves such persons out.
        Assert.False(person.st);
        CLSData.LoadPhonebook_Data();
        Assert.Empty(CLSData.GlobalDS.PhoneBook);
    }
}
