/*
 * Saves received (CLSCheckM) and issued (CLSCheckSH) cheques and a chequebook (CLSDasteCheck) on a
 * fresh database, reads them back, and checks that a state change through ChangeState followed by
 * Save keeps the other fields. The payer and receiver names come from the phonebook row whose ID
 * the cheque holds, so each cheque test saves that person first.
 */
using System;
using CheckMain.Bussinesse;
using Xunit;

public class ChequeTests : FreshDatabase
{
    [Fact]
    public void ReceivedChequeIsSavedWithNamesAndChangesState()
    {
        new CLSPhonebook { FullName = "علی رضایی" }.Save();
        new CLSCheckM { NUmber = "778899", Price = 1500000.50m, PardazandehID = 1, Bank = "ملت", ST = ENStatus.mojod, SarresidM = new DateTime(2024, 3, 20), ReceptionDateM = new DateTime(2024, 3, 1), Amani = true, Description = "اجاره" }.Save();

        CLSCheckM cheque = new CLSCheckM(1);
        Assert.Equal(new object[] { "778899", 1500000.50m, "علی رضایی", "ملت", ENStatus.mojod, new DateTime(2024, 3, 20), true, "اجاره" },
            new object[] { cheque.NUmber, cheque.Price, cheque.PardazandehName, cheque.Bank, cheque.ST, cheque.SarresidM, cheque.Amani, cheque.Description });
        // 20 March 2024 is 1 Farvardin 1403, so SarresidSH is expected to be the due date in the
        // Persian calendar.
        Assert.Equal("1403/01/01", cheque.SarresidSH);

        cheque.ST = ENStatus.Vosol;
        cheque.ChangeState(1);
        cheque.Description = "وصول";
        cheque.Save();
        CLSCheckM changed = new CLSCheckM(1);
        Assert.Equal(new object[] { ENStatus.Vosol, "وصول شده", "وصول", 1500000.50m }, new object[] { changed.ST, changed.STName, changed.Description, changed.Price });
        // Neither the change to Vosol nor the Save fills Date2M or DateVosol.
        Assert.Equal(new DateTime?[] { null, null }, new[] { changed.Date2M, changed.DateVosol });
    }

    [Fact]
    public void IssuedChequeIsSavedAndChangesState()
    {
        new CLSPhonebook { FullName = "فروشگاه" }.Save();
        // BankID 3 and BankName are stored as given, with no bank row saved.
        new CLSCheckSH { NUmber = "1001", Price = 250000, GirandehID = 1, BankID = 3, BankName = "ملی", ST = ENST.Pardakhtani, PardakhtDateM = new DateTime(2024, 3, 20), Date2M = new DateTime(2024, 3, 20), SarresidM = new DateTime(2024, 4, 20) }.Save();

        CLSCheckSH cheque = new CLSCheckSH(1);
        Assert.Equal(new object[] { "1001", 250000m, "فروشگاه", 3, ENST.Pardakhtani, new DateTime(2024, 4, 20) },
            new object[] { cheque.NUmber, cheque.Price, cheque.GirandehName, cheque.BankID, cheque.ST, cheque.SarresidM });

        cheque.ST = ENST.batel;
        cheque.ChangeState(1);
        cheque.Price = 300000;
        cheque.Save();
        CLSCheckSH changed = new CLSCheckSH(1);
        Assert.Equal(new object[] { ENST.batel, 300000m }, new object[] { changed.ST, changed.Price });
        Assert.Equal("باطل شده", changed.STName);
    }

    [Fact]
    public void ChequebookIsSavedEditedAndDeleted()
    {
        new CLSDasteCheck { Number = 5001, BankID = 1, BankName = "ملی", ST = 1, STName = "فعال" }.Save();
        // The chequebook is read back by its Number, not by a generated ID.
        CLSDasteCheck book = new CLSDasteCheck(5001);
        Assert.Equal("ملی", book.BankName);

        book.BankName = "ملت";
        book.Save();
        Assert.Equal("ملت", new CLSDasteCheck(5001).BankName);

        // Delete, keyed by the chequebook number, sets ST to 0 and leaves the row and its bank
        // name readable.
        book.Delete(5001);
        Assert.Equal(0, new CLSDasteCheck(5001).ST);
        Assert.Equal("ملت", new CLSDasteCheck(5001).BankName);
    }
}
