/*
 * Checks the user store and the login form on a fresh database, where user 1 exists with password
 * 123. CodeNext proposes the next code, IsCodeFree reports which codes are taken, and the login
 * form sets ClsUser.SelectedUserID only on a correct password.
 */
using CheckMain.Bussinesse;
using CheckMain.Forms;
using Xunit;

public class UserTests : FreshDatabase
{
    [Fact]
    public void FirstUserEntersAndNewUserGetsTheNextCode()
    {
        ClsUser user = new ClsUser();
        Assert.True(user.CheckInfo(1, "123"));
        Assert.False(user.CheckInfo(1, "124"));
        // With only user 1, the next code is 2.
        Assert.Equal(2, user.CodeNext());
        Assert.False(ClsUser.IsCodeFree(1));
        Assert.True(ClsUser.IsCodeFree(2));

        // A user saved with that code is read back as ID 2 and can log in with its own password.
        new ClsUser { NameUser = "حسابدار", PassUser = "رمز", Code = user.CodeNext(), Statuse = true }.Save();
        ClsUser saved = new ClsUser(2);
        Assert.Equal(new object[] { "حسابدار", 2 }, new object[] { saved.NameUser, saved.Code });
        Assert.True(user.CheckInfo(2, "رمز"));
        Assert.False(ClsUser.IsCodeFree(2));
        saved.Delete(2);
        Assert.Equal(0, new ClsUser(2).ID);
    }

    [Fact]
    public void LoginRefusesAWrongPasswordAndSetsTheSelectedUserOnTheRightOne()
    {
        // Cleared so that, after a wrong password, the assertion shows the form did not set it.
        ClsUser.SelectedUserID = 0;
        using (FRMLogin login = new FRMLogin())
        {
            login.Show();
            // The user box starts on user 1.
            Assert.Equal(1, login.CmbUser.SelectedValue);
            login.TXTPass.Text = "124";
            // OK is queued for the message box the wrong password raises.
            ListPanelTests.Answer(System.Windows.Forms.DialogResult.OK);
            login.BtnOK.PerformClick();
            Assert.Equal(0, ClsUser.SelectedUserID);
            Assert.NotEqual(System.Windows.Forms.DialogResult.OK, login.DialogResult);
            login.TXTPass.Text = "123";
            login.BtnOK.PerformClick();
            // The right password closes the form with OK; the selected user is checked after the
            // form is disposed.
            Assert.Equal(System.Windows.Forms.DialogResult.OK, login.DialogResult);
        }
        Assert.Equal(1, ClsUser.SelectedUserID);
    }
}
