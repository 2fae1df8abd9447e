''' <summary>
''' Tests the settings kept in the data file header and the windows that read them. These are the
''' stored password at byte 20, its at-start flag at byte 40, the password prompt shown at start,
''' and the register window, whose rejected keys must leave the registered flag at byte 1 false.
''' </summary>
Public Class StartPasswordAndRegisterTests

    <Fact>
    Public Sub PasswordSetStoresPasswordAndFlagAndCancelStoresNothing()
        Run(Sub()
                Header()
                Dim main = StartMain()
                ' Opening password setup hides main until Set or Cancel is clicked.
                main.PasswordSetToolStripMenuItem.PerformClick()
                Assert.False(main.Visible)
                Forms.password.t_password.Text = "letmein"
                ' Choosing Yes sets the flag at byte 40 that makes the next start ask for the
                ' password.
                Forms.password.o_yes.Checked = True
                Forms.password.b_set.PerformClick()
                Assert.True(main.Visible)
                main.PasswordSetToolStripMenuItem.PerformClick()
                Forms.password.t_password.Text = "other"
                Forms.password.o_no.Checked = True
                ' Cancel must write neither the new password nor the No choice; the file below
                ' still holds the first pair.
                Forms.password.b_cancel.PerformClick()
                Assert.True(main.Visible)
                Dim data = Ended()
                Assert.Equal("letmein", Text(data, 20, 20))
                Assert.True(Flag(data, 40))
            End Sub)
    End Sub

    <Fact>
    Public Sub StartUpPasswordDeniesAWrongOneAndOpensMainWithTheRightOne()
        Run(Sub()
                Header(password:="letmein", required:=True)
                Dim denied = "", left = "x"
                ' With the flag set, the password prompt opens modally before main is shown, so it
                ' is answered here.
                Dim said = Answer(Sub() StartMain(),
                                  Sub(f)
                                      Dim ask = DirectCast(f, ZaldeLio.passfrm)
                                      ask.t_password.Text = "guess"
                                      ask.b_ok.PerformClick()
                                      ' A wrong password shows the denial text and clears the box.
                                      ' The right one then lets main open.
                                      denied = ask.Label1.Text
                                      left = ask.t_password.Text
                                      ask.t_password.Text = "letmein"
                                      ask.b_ok.PerformClick()
                                  End Sub)
                Assert.Equal({"Enter Current Password"}, said)
                Assert.Equal("Access Denied!", denied.Trim())
                Assert.Equal("", left)
                Assert.True(Forms.main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRejectsEmptyShortAndUnlistedKeysAndComesBackToMain()
        Run(Sub()
                Header()
                Dim main = StartMain()
                Dim said = Answer(Sub() main.RegisterProgramToolStripMenuItem.PerformClick(),
                                  Sub(f)
                                      Dim register = DirectCast(f, ZaldeLio.FENSALIX_CL_register)
                                      ' The keys tried are empty, three letters and ten letters;
                                      ' each opens its own message box, answered OK.
                                      For Each key In {"", "abc", "zzzzzzzzzz"}
                                          register.regtext.Text = key
                                          register.b_ok.PerformClick()
                                      Next
                                      register.b_exit.PerformClick()
                                  End Sub, Ok, Ok, Ok)
                ' The count is the register window's title plus the three refusals.
                Assert.Equal(4, said.Count)
                Assert.StartsWith("Empty textbox?", said(1))
                Assert.StartsWith("Invalid Key", said(2))
                Assert.StartsWith("Invalid Key", said(3))
                Assert.True(main.Visible)
                Assert.False(ZaldeLio.Module1.registered)
                ' No key was accepted, so byte 1 stays false in the file as well as in memory.
                Assert.False(Flag(Ended(), 1))
            End Sub)
    End Sub
End Class
