''' <summary>
''' Tests the contact list on main. Each test seeds the data file, starts main and drives it through
''' its controls, answering any message boxes with Gui.Answer. It then checks what is listed and the
''' bytes in the data file. Contact i is stored at byte i*500+150, counting from 1, and the contact
''' count is at byte 5.
''' </summary>
Public Class ContactTests

    ''' <summary>
    ''' Takes first and last names in pairs. The other fields are built from the pair's index n (0,
    ''' 2, 4, ...), so the second contact gets number 555-0102, address "2 Main St" and zip 62702.
    ''' </summary>
    Private Shared Sub Stored(ParamArray names() As String)
        Header(names.Length \ 2)
        For n = 0 To names.Length - 1 Step 2
            ' n is always even, so n \ 2 is the contact's slot in the file.
            Contact(n \ 2, names(n), names(n + 1), "555-010" & n, n & " Main St", "Springfield, IL", "6270" & n, "note " & n, names(n) & "@mail.example")
        Next
    End Sub

    <Fact>
    Public Sub AddStoresEveryFieldAtItsRecordAndListsIt()
        Run(Sub()
                Stored("Alice", "Smith")
                Dim main = StartMain()
                main.t_name.Text = "Bob"
                main.b_add.PerformClick()
                Assert.Equal("Bob", main.t_firstname.Text)
                main.t_lastname.Text = "Jones"
                main.t_number.Text = "555-0199"
                main.t_address.Text = "9 Elm Rd"
                main.t_citystate.Text = "Dover, DE"
                main.t_zip.Text = "19901"
                main.t_additional.Text = "works nights"
                main.t_email.Text = "bob@mail.example"
                ' An empty result means no message box opened, so the add was accepted without
                ' complaint.
                Assert.Empty(Answer(Sub() main.b_finished.PerformClick()))
                ' In first-name order an entry is shown as the first name, two spaces, then the
                ' last name.
                Assert.Equal({"Alice  Smith", "Bob  Jones"}, Listed(main.list1))
                Dim data = Ended()
                ' The count at byte 5 went from 1 to 2, so the new contact landed in slot 1, at
                ' 500+150 = 650.
                Assert.Equal(2, Int(data, 5))
                Dim fields = {"Bob", "Jones", "555-0199", "9 Elm Rd", "Dover, DE", "19901", "works nights", "bob@mail.example"}
                ' These are field offsets within a 500-byte record: first, last, number, address,
                ' city/state, zip, additional, e-mail.
                Dim offsets = {0, 20, 40, 60, 90, 120, 130, 310}
                For n = 0 To 7
                    ' Reading one byte past each value, then trimming, checks that the field is
                    ' padded with spaces and not run on into the next field.
                    Assert.Equal(fields(n), Text(data, 650 + offsets(n), fields(n).Length + 1))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AddRefusesABlankNameMissingFieldsAndADuplicate()
        Run(Sub()
                Stored("Alice", "Smith", "Bob", "Jones")
                Dim main = StartMain()
                main.t_name.Text = "   "
                ' The single message box is answered OK; a blank or all-space name is refused
                ' before add mode starts.
                Dim said = Answer(Sub() main.b_add.PerformClick(), Ok)
                Assert.StartsWith("Invalid name", said.Single())
                main.t_name.Text = "Carol"
                main.b_add.PerformClick()
                ' Only one required field is blank on each pass; the other two are refilled first,
                ' so each message comes from that field alone.
                For Each missing In {main.t_firstname, main.t_lastname, main.t_number}
                    main.t_firstname.Text = "Bob"
                    main.t_lastname.Text = "Jones"
                    main.t_number.Text = "555-0123"
                    missing.Text = ""
                    said = Answer(Sub() main.b_finished.PerformClick(), Ok)
                    Assert.StartsWith("Missing Information", said.Single())
                Next
                main.t_number.Text = "555-0123"
                said = Answer(Sub() main.b_finished.PerformClick(), Ok)
                ' The number 555-0123 differs from the stored one, yet the same first and last
                ' name is still refused as a duplicate.
                Assert.StartsWith("Duplicate entries", said.Single())
                ' None of the refused attempts raised the stored count.
                Assert.Equal(2, Int(Ended(), 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub TypingSelectsTheFirstMatchAndClickingShowsTheStoredFields()
        Run(Sub()
                Stored("Alice", "Smith", "Bob", "Jones", "Albert", "King")
                Dim main = StartMain()
                ' "Albert" sorts ahead of "Alice", so this expects the alphabetically first match
                ' to be selected and its fields loaded at once.
                main.t_name.Text = "Al"
                Assert.Equal("Albert  King", main.list1.Text)
                Assert.Equal("King", main.t_lastname.Text.Trim())
                ' Selecting by index must load the second seeded record: n=2 gives 555-0102, "2
                ' Main St", 62702 and "note 2".
                main.list1.SelectedIndex = main.list1.FindString("Bob")
                Assert.Equal("Bob", main.t_firstname.Text.Trim())
                Assert.Equal("555-0102", main.t_number.Text.Trim())
                Assert.Equal("2 Main St", main.t_address.Text.Trim())
                Assert.Equal("Springfield, IL", main.t_citystate.Text.Trim())
                Assert.Equal("62702", main.t_zip.Text.Trim())
                Assert.Equal("note 2", main.t_additional.Text)
                Assert.Equal("Bob@mail.example", main.t_email.Text.Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub EditRewritesThatContactOnly()
        Run(Sub()
                Stored("Alice", "Smith", "Bob", "Jones")
                Dim main = StartMain()
                main.list1.SelectedIndex = main.list1.FindString("Bob")
                main.b_edit.PerformClick()
                main.t_number.Text = "555-7777"
                Assert.Empty(Answer(Sub() main.b_finished.PerformClick()))
                Dim data = Ended()
                Assert.Equal(2, Int(data, 5))
                ' Contact 0's number sits at 150+40 = 190 and is unchanged; only contact 1, at 650
                ' and 690, was rewritten.
                Assert.Equal("555-0100", Text(data, 190, 20))
                Assert.Equal("Bob", Text(data, 650, 20))
                Assert.Equal("555-7777", Text(data, 690, 20))
            End Sub)
    End Sub

    <Fact>
    Public Sub LastNameOrderIsListedAndKeptForTheNextStart()
        Run(Sub()
                Stored("Alice", "Smith", "Bob", "Jones")
                Dim main = StartMain()
                main.o_last.PerformClick()
                Assert.Equal({"Jones,  Bob", "Smith,  Alice"}, Listed(main.list1))
                ' The flag at byte 15 is true for first-name order, so false shows the switch was
                ' saved right away.
                Assert.False(Flag(Ended(), 15))
                ' Ended closed every form, so this start reads the order back from the file.
                main = StartMain()
                Assert.True(main.o_last.Checked)
                Assert.Equal({"Jones,  Bob", "Smith,  Alice"}, Listed(main.list1))
                ' In last-name order, the text typed before Add becomes the last name, so only the
                ' first name and number are filled in here.
                main.t_name.Text = "King"
                main.b_add.PerformClick()
                main.t_firstname.Text = "Carol"
                main.t_number.Text = "555-0104"
                Assert.Empty(Answer(Sub() main.b_finished.PerformClick()))
                Assert.Equal({"Jones,  Bob", "King,  Carol", "Smith,  Alice"}, Listed(main.list1))
                ' After finishing, the last-name box is editable again.
                Assert.True(main.t_lastname.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub AContactWithNoNumberIsNotListedAndTheOthersShowTheirOwnRecordInEitherOrder()
        Run(Sub()
                Header(2)
                ' This contact has no phone number.
                Contact(0, "Alice", "Smith", "")
                Contact(1, "Bob", "Jones", "555-0101")
                Dim main = StartMain()
                ' Only the contact with a number is listed.
                Assert.Equal({"Bob  Jones"}, Listed(main.list1))
                ' Index 0 in the list must load Bob's record from slot 1, not slot 0, in both
                ' orders.
                main.list1.SelectedIndex = 0
                Assert.Equal("Bob", main.t_firstname.Text.Trim())
                main.o_last.PerformClick()
                Assert.Equal({"Jones,  Bob"}, Listed(main.list1))
                main.list1.SelectedIndex = 0
                Assert.Equal("555-0101", main.t_number.Text.Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredASixthContactIsRefusedWithTheRegisterDialog()
        Run(Sub()
                ' Five stored contacts is the limit while unregistered.
                Stored("A", "One", "B", "Two", "C", "Three", "D", "Four", "E", "Five")
                Dim main = StartMain()
                main.t_name.Text = "Frank"
                ' Two modal windows open in turn: the message box, answered OK, and then the
                ' register window, left through its exit button.
                Dim said = Answer(Sub() main.b_add.PerformClick(), Ok,
                                  Sub(f) DirectCast(f, ZaldeLio.FENSALIX_CL_register).b_exit.PerformClick())
                Assert.StartsWith("Please support us", said(0))
                Assert.Equal("FENSALIX ContactList Registration $3.00", said(1))
                ' Add mode never started, so the finish button stays hidden.
                Assert.False(main.b_finished.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAllCancelledKeepsBothFiles()
        Run(Sub()
                Stored("Alice", "Smith")
                Entries("mail.example", "ann", "pw1")
                Dim main = StartMain()
                ' With no answer given, Answer cancels the confirmation, so neither file may be
                ' deleted.
                Dim said = Answer(Sub() main.b_delnums.PerformClick())
                Assert.StartsWith("Delete ALL saved data?", said.Single())
                Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "ContactList_data.dat")))
                Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "ContactList_pass.dat")))
            End Sub)
    End Sub
End Class
