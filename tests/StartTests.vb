''' <summary>
''' Tests what happens at start. With no data file, the terms window opens modally; accepting it
''' writes a default header and shows an empty list. Declining sets Module1.response to 2. The about
''' window must show the product details and return to main.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartAcceptedWritesTheHeaderAndShowsAnEmptyList()
        Run(Sub()
                ' Run deleted all data files, so main asks for the terms before anything else.
                Dim said = Answer(Sub() StartMain(),
                                  Sub(f)
                                      Dim terms = DirectCast(f, ZaldeLio.disclaimer)
                                      terms.r_accept.Checked = True
                                      terms.b_finish.PerformClick()
                                  End Sub)
                Assert.Equal({"disclaimer / Terms of Use"}, said)
                Assert.True(Forms.main.Visible)
                Assert.Empty(Forms.main.list1.Items)
                Dim data = Ended()
                ' These are the defaults of a new header: unregistered, no contacts, first-name
                ' order, blank password and no password at start.
                Assert.False(Flag(data, 1))
                Assert.Equal(0, Int(data, 5))
                Assert.True(Flag(data, 15))
                Assert.Equal("", Text(data, 20, 20))
                Assert.False(Flag(data, 40))
            End Sub)
    End Sub

    <Fact>
    Public Sub DecliningTheTermsAnswersTwo()
        Run(Sub()
                Forms.disclaimer.Show()
                Forms.disclaimer.r_decline.Checked = True
                Forms.disclaimer.b_finish.PerformClick()
                ' The decline is reported through response alone; main is never opened here.
                Assert.Equal(2, ZaldeLio.Module1.response)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutFromMainComesBackToMain()
        Run(Sub()
                Header()
                Dim main = StartMain()
                main.AboutToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.False(main.Visible)
                Assert.Equal("FENSALIX ContactList", Forms.aboutfrm.l_name.Text)
                ' The version label shows the assembly version after the word "Version".
                Assert.Contains("4.0.0", Forms.aboutfrm.l_version.Text)
                Forms.aboutfrm.b_ok.PerformClick()
                Assert.True(main.Visible)
            End Sub)
    End Sub
End Class
