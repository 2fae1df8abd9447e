''' <summary>
''' Tests the password manager opened from main's menu. Entries are 150-byte records from byte 20 of
''' the password file: web address 50 bytes, user name 40 bytes, password 40 bytes. The entry count
''' is at byte 10. Each test seeds entries, works the form and reads the file back through Ended.
''' </summary>
Public Class PasswordManagerTests

    Private Shared Sub Fill(manager As ZaldeLio.passwordlist, web As String, user As String, password As String)
        manager.t_webname.Text = web
        manager.b_add.PerformClick()
        manager.t_username.Text = user
        manager.t_password.Text = password
    End Sub

    <Fact>
    Public Sub OpensWithTheStoredEntriesListed()
        Run(Sub()
                Entries("mail.example", "ann", "pw1", "bank.example", "bob", "pw2")
                Dim manager = OpenPasswordManager()
                Assert.True(manager.Visible)
                Assert.False(Forms.main.Visible)
                ' The entries are stored mail first but listed in alphabetical order.
                Assert.Equal({"bank.example", "mail.example"}, Listed(manager.list1))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddStoresAndListsTheEntry()
        Run(Sub()
                Dim manager = OpenPasswordManager()
                Fill(manager, "shop.example", "carol", "secret")
                Assert.Empty(Answer(Sub() manager.b_save.PerformClick()))
                Assert.Equal({"shop.example"}, Listed(manager.list1))
                Dim data = Ended("ContactList_pass.dat")
                Assert.Equal(1, Int(data, 10))
                ' The first record's web address is at byte 20, the user name at 20+50 = 70 and
                ' the password at 20+90 = 110.
                Assert.Equal("shop.example", Text(data, 20, 50))
                Assert.Equal("carol", Text(data, 70, 40))
                Assert.Equal("secret", Text(data, 110, 40))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddRefusesMissingFieldsAndAStoredAddress()
        Run(Sub()
                Entries("mail.example", "ann", "pw1")
                Dim manager = OpenPasswordManager()
                Dim said As New List(Of String)
                Fill(manager, "shop.example", "carol", "secret")
                ' Blanking the address box after Fill triggers the missing web address message.
                manager.t_newaddress.Text = ""
                said.AddRange(Answer(Sub() manager.b_save.PerformClick(), Ok))
                ' Each Fill clicks Add again, so every attempt starts from a fresh add.
                Fill(manager, "shop.example", "", "secret")
                said.AddRange(Answer(Sub() manager.b_save.PerformClick(), Ok))
                Fill(manager, "shop", "carol", "")
                said.AddRange(Answer(Sub() manager.b_save.PerformClick(), Ok))
                ' This web address is already stored, so the save is refused as a duplicate even
                ' though the user name and password differ.
                Fill(manager, "mail.example", "carol", "secret")
                said.AddRange(Answer(Sub() manager.b_save.PerformClick(), Ok))
                ' Exactly one message box was seen for each refused save.
                Assert.Equal(4, said.Count)
                Assert.Contains("must enter a web address", said(0))
                Assert.Contains("must enter a user name", said(1))
                Assert.Contains("must enter a password", said(2))
                Assert.StartsWith("Duplicate entries", said(3))
                ' None of the four attempts was stored.
                Assert.Equal(1, Int(Ended("ContactList_pass.dat"), 10))
            End Sub)
    End Sub

    <Fact>
    Public Sub TypingSelectsTheFirstMatchAndShowsItsEntry()
        Run(Sub()
                Entries("mail.example", "ann", "pw1", "bank.example", "bob", "pw2")
                Dim manager = OpenPasswordManager()
                Fill(manager, "shop", "", "")
                ' A refused save must leave the name search working.
                Answer(Sub() manager.b_save.PerformClick(), Ok)
                manager.t_webname.Text = "ma"
                Assert.Equal("mail.example", manager.list1.Text.Trim())
                Assert.Equal("mail.example", manager.t_newaddress.Text)
                Assert.Equal("ann", manager.t_username.Text)
                Assert.Equal("pw1", manager.t_password.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditRewritesThatEntryOnly()
        Run(Sub()
                Entries("mail.example", "ann", "pw1", "bank.example", "bob", "pw2")
                Dim manager = OpenPasswordManager()
                ' "bank.example" was stored second, so editing it rewrites the record at 20+150 =
                ' 170.
                manager.list1.SelectedIndex = manager.list1.FindString("bank")
                manager.b_edit.PerformClick()
                manager.t_password.Text = "changed"
                Assert.Empty(Answer(Sub() manager.b_save.PerformClick()))
                Dim data = Ended("ContactList_pass.dat")
                Assert.Equal(2, Int(data, 10))
                ' The first entry's password is unchanged.
                Assert.Equal("pw1", Text(data, 110, 40))
                Assert.Equal("bank.example", Text(data, 170, 50))
                Assert.Equal("bob", Text(data, 220, 40))
                ' The second entry's password is at 170+90 = 260.
                Assert.Equal("changed", Text(data, 260, 40))
            End Sub)
    End Sub

    <Fact>
    Public Sub MenusLeadToMainPasswordAboutAndRegisterAndBack()
        Run(Sub()
                Dim manager = OpenPasswordManager()
                ' Each menu hides the manager while its window is open, and closing that window
                ' shows the manager again.
                manager.ChangePasswordToolStripMenuItem.PerformClick()
                Assert.True(Forms.password.Visible)
                Assert.False(manager.Visible)
                Forms.password.b_cancel.PerformClick()
                Assert.True(manager.Visible)
                manager.AboutToolStripMenuItem.PerformClick()
                Assert.True(Forms.aboutfrm.Visible)
                Forms.aboutfrm.b_ok.PerformClick()
                Assert.True(manager.Visible)
                Dim said = Answer(Sub() manager.RegisterToolStripMenuItem.PerformClick(),
                                  Sub(f) DirectCast(f, ZaldeLio.FENSALIX_CL_register).b_exit.PerformClick())
                Assert.Equal({"FENSALIX ContactList Registration $3.00"}, said)
                Assert.True(manager.Visible)
                manager.BackToMainToolStripMenuItem.PerformClick()
                Assert.True(Forms.main.Visible)
                ' Going back to main disposes the manager, so the next menu click below opens a
                ' new one.
                Assert.True(manager.IsDisposed)
                Forms.main.PasswordManagerToolStripMenuItem.PerformClick()
                ' The exit button returns to main as the menu item does.
                Forms.passwordlist.b_exit.PerformClick()
                Assert.True(Forms.main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredASixthEntryIsRefused()
        Run(Sub()
                ' Five stored entries is the limit while unregistered.
                Entries("a.example", "u", "p", "b.example", "u", "p", "c.example", "u", "p", "d.example", "u", "p", "e.example", "u", "p")
                Dim manager = OpenPasswordManager()
                Fill(manager, "f.example", "u", "p")
                Dim said = Answer(Sub() manager.b_save.PerformClick(), Ok)
                ' Answer joins the title and the message text with " | ". The first part is the
                ' box's title, which carries the support sentence.
                Assert.Equal("Please support us by getting your unlimited version today.", said.Single().Split("|"c)(0).Trim())
                ' The register window is left open afterwards, outside the single modal box that
                ' Answer counted.
                Assert.True(Forms.FENSALIX_CL_register.Visible)
                ' The count stays 5, so the sixth entry was not written.
                Assert.Equal(5, Int(Ended("ContactList_pass.dat"), 10))
            End Sub)
    End Sub
End Class
