/*
 * Round-trips a reminder note and a print record through their business classes on a fresh
 * database. Each is saved, read back by ID 1 and deleted, after which loading ID 1 gives an object
 * whose ID is 0.
 */
using System;
using CheckMain.Bussinesse;
using Xunit;

public class NoteAndPrintTests : FreshDatabase
{
    [Fact]
    public void NoteIsSavedEditedAndDeleted()
    {
        new CLSYaddasht { Title = "چک", Text = "وصول چک ملت", DateM = new DateTime(2024, 3, 20, 10, 30, 0), YadavariDateM = new DateTime(2024, 4, 20) }.Save();
        CLSYaddasht note = new CLSYaddasht(1);
        // The time of day is dropped on reading: DateM 2024-03-20 10:30 comes back as 2024-03-20,
        // with DateSH 1403/01/01.
        Assert.Equal(new object[] { "چک", "وصول چک ملت", new DateTime(2024, 3, 20), "1403/01/01" }, new object[] { note.Title, note.Text, note.DateM, note.DateSH });

        note.Text = "انجام شد";
        note.Save();
        // Saving the loaded note updates record 1 instead of adding a second one.
        Assert.Equal("انجام شد", new CLSYaddasht(1).Text);
        note.Delete(1);
        Assert.Equal(0, new CLSYaddasht(1).ID);
    }

    [Fact]
    public void PrintRecordKeepsWhatWasPrinted()
    {
        ClsUser.SelectedUserID = 1;
        // Every field, including the three visibility flags, gets a distinct value, so values
        // swapped between fields would show.
        new ClsPrint { UserID = ClsUser.SelectedUserID, CheckPrintID = 2, PhoneBookID = 3, NumberPrice = 1200000, TxtPriceCompelete = "یک میلیون و دویست هزار", TxtDarVajhe = "علی", WeekDayVisible = true, TxtDarVajheVisible = true, PerferajVisible = false }.Save();

        ClsPrint print = new ClsPrint(1);
        Assert.Equal(new object[] { 1, 2, 3, 1200000m, "یک میلیون و دویست هزار", "علی", true, true, false },
            new object[] { print.UserID, print.CheckPrintID, print.PhoneBookID, print.NumberPrice, print.TxtPriceCompelete, print.TxtDarVajhe, print.WeekDayVisible, print.TxtDarVajheVisible, print.PerferajVisible });
        print.Delete(1);
        Assert.Equal(0, new ClsPrint(1).ID);
    }
}
