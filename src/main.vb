''' <summary>
''' Keeps a contact list in one binary data file in the user's local application data folder. The
''' file is opened as file number 1 when the form loads and stays open for every later read and
''' write. A header near the start holds the registration flag, the record count, the name-order
''' preference, a password, a password flag and three 25-character strings. Each contact takes a
''' 500-byte slot starting at offset 150, with fixed-width fields. Two lists are built from the
''' file: secretlist holds every record in file order, so its index maps to a slot, and list1 is
''' what the user sees and searches. A save goes through preparefile, then AddNewContact or
''' EditingContact, then RegenerateContactList, and the shared editing string ("adding", "yes", "no"
''' or empty) decides which path runs.
''' </summary>
Public Class main

    ''' <summary>
    ''' Pads each field buffer with spaces to its fixed width, because FileGet on a String reads as
    ''' many characters as the variable already holds. Call this before every read so each field
    ''' takes exactly its own bytes from the slot.
    ''' </summary>
    Public Sub SetVariableSpaces()
        firstname = New String(" "c, 19)
        lastname = New String(" "c, 20)
        number = New String(" "c, 20)
        address = New String(" "c, 30)
        citystate = New String(" "c, 30)
        zip = New String(" "c, 10)
        additional = New String(" "c, 180)
        email = New String(" "c, 50)

    End Sub

    ''' <summary>
    ''' Besides emptying the detail boxes, this re-enables the last-name box, which b_add_Click
    ''' locks when names are ordered by last name.
    ''' </summary>
    Public Sub ClearTextBoxes()
        t_firstname.Text = ""
        t_lastname.Text = ""
        t_number.Text = ""
        t_address.Text = ""
        t_citystate.Text = ""
        t_zip.Text = ""
        t_additional.Text = ""
        t_email.Text = ""
        t_lastname.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the record count from header offset 5, then inserts the display name of each record
    ''' with a non-blank number into both lists, in the order the radio buttons choose. The lists
    ''' are not cleared first.
    ''' </summary>
    Public Sub reload()
        vloc = 5
        FileGet(1, numofnumbers, vloc)
        SetVariableSpaces()
        i = 0
        While i <> numofnumbers
            ' Slot start for record i: record 0 is at 150 and record 3 at 3*500+150 = 1650. First
            ' name, last name and number follow at +0, +20 and +40.
            vloc = i * 500 + 150
            i = i + 1
            FileGet(1, firstname, vloc)
            vloc = vloc + 20
            FileGet(1, lastname, vloc)
            vloc = vloc + 20
            FileGet(1, number, vloc)
            If o_last.Checked = True And number.Trim <> "" Then
                list1.Items.Insert(i, lastname.Trim & ",  " & firstname.Trim)
                secretlist.Items.Insert(i, lastname.Trim & ",  " & firstname.Trim)
            End If
            If o_first.Checked = True And number.Trim <> "" Then
                list1.Items.Insert(i, firstname.Trim & "  " & lastname.Trim)
                secretlist.Items.Insert(i, firstname.Trim & "  " & lastname.Trim)
            End If

        End While

    End Sub

    Private Sub main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' On first run, builds the data file with default header values. Then it opens the file and
    ''' fills the lists; file number 1 stays open for all the other handlers.
    ''' </summary>
    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A missing file means first run. The disclaimer dialog must leave response at 1, or the
        ' program ends before any file is created.
        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ContactList_data.dat") = False Then
            disclaimer.ShowDialog()
            If response <> 1 Then End
            FileOpen(1, Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ContactList_data.dat", OpenMode.Binary)
            'applydefaults 
            vloc = 1
            ' Header layout written below: registered at byte 1, record count at 5, preference at
            ' 15, the 20-character password at 20, the password flag at 40, and the three
            ' 25-character strings at 45, 70 and 95. All of these lie before the first record slot
            ' at 150.
            registered = False
            numofnumbers = 0
            ' True selects first-name order (o_first) and False selects last-name order, as the
            ' read-back below shows.
            preference = True
            mainpassword = New String(" "c, 20)
            passpref = False

            'setdefaultcontacts
            to1 = New String(" "c, 25)
            to2 = New String(" "c, 25)
            to3 = New String(" "c, 25)

            'fileput region
            FilePut(1, registered, vloc)
            vloc = 5
            FilePut(1, numofnumbers, vloc)
            vloc = 15
            FilePut(1, preference, vloc)
            vloc = 20
            FilePut(1, mainpassword, vloc)
            vloc = 40
            FilePut(1, passpref, vloc)
            vloc = 45
            FilePut(1, to1, vloc)
            vloc = 70
            FilePut(1, to2, vloc)
            vloc = 95
            FilePut(1, to3, vloc)
            ' The file is closed here so that the single FileOpen below serves both a first run
            ' and every later run.
            FileClose(1)

        End If

        FileOpen(1, Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ContactList_data.dat", OpenMode.Binary)
        ' Sized to 20 so that FileGet reads exactly the password field, from offset 20 up to the
        ' flag at 40.
        mainpassword = New String(" "c, 20)


        vloc = 1
        FileGet(1, registered, vloc)
        vloc = 5
        FileGet(1, numofnumbers, vloc)
        vloc = 15
        FileGet(1, preference, vloc)
        vloc = 20
        FileGet(1, mainpassword, vloc)
        vloc = 40
        FileGet(1, passpref, vloc)
        ' Checking a radio button raises its CheckedChanged handler, which writes the same
        ' preference straight back to offset 15.
        If preference = True Then o_first.Checked = True
        If preference = False Then o_last.Checked = True
        If registered = True Then Me.Text = "FENSALIX ContactList by Rentavo Computer Corp. - Version 4 (Mar 2008)"
        ' Every record goes into secretlist, but only records with a non-blank number go into
        ' list1. So a list1 position can be lower than the matching secretlist position, and
        ' list1_SelectedIndexChanged maps between them by text.
        If numofnumbers > 0 Then
            i = 0
            SetVariableSpaces()
            vloc = i * 500 + 150
            While i <> numofnumbers
                i = i + 1
                FileGet(1, firstname, vloc)
                vloc = vloc + 20
                FileGet(1, lastname, vloc)
                vloc = vloc + 20
                FileGet(1, number, vloc)
                ' Steps of 20 + 20 + 460 bring vloc to the start of the next slot, e.g. 150 to
                ' 650.
                vloc = vloc + 460
                If o_last.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(lastname.Trim & ",  " & firstname.Trim)
                    secretlist.Items.Add(lastname.Trim & ",  " & firstname.Trim)
                End If
                If o_first.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(firstname.Trim & "  " & lastname.Trim)
                    secretlist.Items.Add(firstname.Trim & "  " & lastname.Trim)
                End If
            End While
        End If

        ' When the password flag is set, this form hides and the password form is shown modally
        ' before the list can be used.
        If passpref = True Then Me.Hide() : passfrm.ShowDialog()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormToGoBackTo = 1
        Me.Hide()
        aboutfrm.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub PasswordSetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordSetToolStripMenuItem.Click
        Me.Hide()
        FormToGoBackTo = 1
        password.Show()
    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        End
    End Sub

    Private Sub PasswordManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordManagerToolStripMenuItem.Click
        FormToGoBackTo = 1
        Me.Hide()
        If -passpref = 2 And mainpassword <> "" Then
            passfrm.ShowDialog()
        Else
            passwordlist.Show()
        End If
    End Sub

    ''' <summary>
    ''' Starts an add. A blank search name is rejected. Unregistered copies are sent to the register
    ''' dialog once five or more records exist (count &gt; 4). Otherwise the typed name goes into
    ''' the first- or last-name box by the current order, and editing becomes "adding" for
    ''' preparefile and b_finished_Click.
    ''' </summary>
    Private Sub b_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_add.Click
        'verify the name is not empty or a space

        b_edit.Visible = False
        b_add.Visible = False
        ClearTextBoxes()
        temp = t_name.Text.Trim
        If temp = "" Then
            MsgBox("You attempted to enter an empty space as a name. You must enter a valid name.", MsgBoxStyle.Exclamation, "Invalid name")
            t_name.Focus()
        Else
            If registered = False And numofnumbers > 4 Then
                MsgBox("You must register this program to continue using it. Registration is simple and only costs $3.00. Your registration key will be emailed within 24 hours upon cleared payment.", 64, "Please support us by getting your unlimited version today.")
                FormToGoBackTo = 1
                FENSALIX_CL_register.ShowDialog()
            Else
                b_finished.Visible = True
                If o_first.Checked = True Then
                    t_firstname.Text = t_name.Text
                    t_lastname.Focus()
                End If
                If o_last.Checked = True Then
                    ' In last-name order the search text is the last name, so that box is locked;
                    ' ClearTextBoxes unlocks it later.
                    t_lastname.Text = t_name.Text
                    t_lastname.Enabled = False
                    t_firstname.Focus()
                End If
                editing = "adding"
            End If
        End If

    End Sub


    Private Sub t_email_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_email.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's e-mail address here."
    End Sub

    ''' <summary>
    ''' The label gets the untrimmed text. Assigning the trimmed text raises TextChanged once more,
    ''' and after that the text no longer changes.
    ''' </summary>
    Private Sub t_email_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_email.TextChanged
        l_email.Text = t_email.Text
        t_email.Text = Trim(t_email.Text)
    End Sub

    Private Sub t_additional_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_additional.Click
        ' Moves the caret to the end, so a click on the box appends instead of inserting in the
        ' middle.
        t_additional.SelectionStart = t_additional.Text.Length
    End Sub

    Private Sub t_additional_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_additional.MouseMove
        ToolStripStatusLabel1.Text = "Type additional information about this contact here. (180 characters max)"
    End Sub


    Private Sub t_additional_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_additional.TextChanged
        ' Shows the room left in the 180-character field; for example, 45 typed characters give
        ' "Additional Information (135)".
        l_additional.Text = "Additional Information (" & 180 - t_additional.Text.Length & ")"
    End Sub

    Private Sub b_delnums_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_delnums.Click
        response = MsgBox("You are about to delete all the data saved by this program. This function cannot be undone. Continue only if you are sure you want to delete all your contact data, username data, and password data you have stored using this program. Click ok to continue, otherwise click cancel", MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Delete ALL saved data?")
        If response = MsgBoxResult.Cancel Then

        ElseIf response = MsgBoxResult.Ok Then
            ' FileClose with no argument closes every open file, including number 1, so the data
            ' file can be deleted. The program then ends, because every other handler reads or
            ' writes that open file.
            FileClose()
            System.IO.File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ContactList_data.dat")
            System.IO.File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ContactList_pass.dat")
            MsgBox("Files deleted. This program must now close.", MsgBoxStyle.Information, "Deleted")
            End
        End If

    End Sub


    Private Sub list1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles list1.MouseMove
        ToolStripStatusLabel1.Text = "Click one of these records to view its information."
    End Sub

    ''' <summary>
    ''' Loads the selected contact. Because list1 can leave records out, the slot index comes from
    ''' secretlist, scanned from index 0 until its text equals list1's text. The duplicate check in
    ''' b_finished_Click keeps that text unique.
    ''' </summary>
    Private Sub list1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list1.SelectedIndexChanged
        ' An index of -1 means nothing is selected, for example after t_name_Click or a failed
        ' search, and nothing is loaded.
        If list1.SelectedIndex = -1 Then

        Else
            b_edit.Visible = True
            b_envelope.Visible = True
            b_finished.Visible = False
            secretlist.SelectedIndex = 0
            temp = list1.Text
            temp = temp.Trim
            temp2 = secretlist.Text.Trim
            If temp <> temp2 Then
                While temp <> temp2
                    secretlist.SelectedIndex += 1
                    temp2 = secretlist.Text.Trim
                End While
            End If


            'begin loading required information now
            i = secretlist.SelectedIndex

            ' Field offsets inside a slot: first name 0, last name 20, number 40, address 60,
            ' city/state 90, zip 120, additional 130, email 310. For secretlist index 2 the slot
            ' starts at 1150, so the email is read at 1460.
            vloc = i * 500 + 150
            ' The buffers are re-padded here because t_name_Click sets them to empty strings,
            ' which would make FileGet read nothing.
            SetVariableSpaces()
            FileGet(1, firstname, vloc)
            vloc = vloc + 20
            FileGet(1, lastname, vloc)
            vloc = vloc + 20
            FileGet(1, number, vloc)
            vloc = vloc + 20
            FileGet(1, address, vloc)
            vloc = vloc + 30
            FileGet(1, citystate, vloc)
            vloc = vloc + 30
            FileGet(1, zip, vloc)
            vloc = vloc + 10

            FileGet(1, additional, vloc)
            vloc = vloc + 180

            FileGet(1, email, vloc)
            vloc = vloc + 40

            t_firstname.Text = firstname
            t_lastname.Text = lastname
            t_number.Text = number
            t_address.Text = address
            t_citystate.Text = citystate
            t_zip.Text = zip
            ' Only the additional text is trimmed, so the 180-character counter counts real text.
            ' The other boxes keep their padding until clicked, and their Click handlers trim it.
            t_additional.Text = additional.Trim
            t_email.Text = email

        End If

    End Sub

    ''' <summary>
    ''' Resets the whole form on a click in the search box: it clears the search text, hides the
    ''' action buttons, empties the boxes and field buffers, and deselects list1.
    ''' </summary>
    Private Sub t_name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.Click
        t_name.Text = ""
        b_add.Visible = False
        b_edit.Visible = False
        b_finished.Visible = False
        b_envelope.Visible = False
        ClearTextBoxes()
        firstname = ""
        lastname = ""
        number = ""
        address = ""
        citystate = ""
        zip = ""
        additional = ""
        email = ""
        list1.SelectedIndex = -1
    End Sub

    Private Sub t_name_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_name.MouseMove
        ToolStripStatusLabel1.Text = "Type here to conduct a name search of saved records."
    End Sub

    Private Sub t_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.TextChanged

        ' The first text change after b_add_Click is swallowed: it only clears editing to "" and
        ' runs no search.
        If editing = "adding" Then
            editing = ""
            Exit Sub
        End If
        b_edit.Visible = False
        'First we should empty the textboxes and hide edit button
        If t_name.Text = "" Then
            b_add.Visible = False
            ClearTextBoxes()
            list1.SelectedIndex = -1
            b_envelope.Visible = False

        End If
        If t_name.Text <> "" Then
            b_add.Visible = True
        End If
        'begin search mechanism
        searchstring = t_name.Text
        If searchstring <> String.Empty Then
            Dim FoundAt As Integer
            ' FindString returns the first item that begins with the search text, ignoring case,
            ' or -1. Selecting that item raises list1_SelectedIndexChanged, which loads the
            ' record's fields.
            FoundAt = list1.FindString(searchstring)
            If FoundAt <> -1 Then

                list1.SetSelected(FoundAt, True)
                b_envelope.Visible = True
            Else
                list1.SelectedIndex = -1
                ClearTextBoxes()
                b_envelope.Visible = False
            End If
        End If
    End Sub

    Private Sub l_email_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles l_email.LinkClicked
        ' Passes a mailto: address to the shell, which opens the default mail client.
        System.Diagnostics.Process.Start("mailto:" & l_email.Text.Trim)
    End Sub

    ' the following 2 subs save whether first name or last name is preferred
    Private Sub o_first_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o_first.CheckedChanged
        ' Stores the order choice at offset 15 as soon as it changes, so the next start uses it.
        If o_first.Checked = True Then
            vloc = 15
            preference = True
            FilePut(1, preference, vloc)
        End If
    End Sub
    Private Sub o_last_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o_last.CheckedChanged
        If o_last.Checked = True Then
            vloc = 15
            preference = False
            FilePut(1, preference, vloc)
        End If
    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        System.Diagnostics.Process.Start("http:\\www.contactlist-vendor.example")
    End Sub


    ''' <summary>
    ''' Saves the form. First name, last name and number are required. An edit overwrites the
    ''' selected slot. An add first scans every record for the same trimmed first and last name and
    ''' refuses a duplicate, since list1_SelectedIndexChanged matches records by their display text.
    ''' </summary>
    Private Sub b_finished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_finished.Click
        'check for missing data before submittingChanges
        If t_firstname.Text = "" Or t_lastname.Text = "" Or t_number.Text = "" Then
            MsgBox("The following fields must not be left blank: first name, last name, and number. If you are storing a business name that has no 'last name' then simply use the same name for both first and last names. If you do not know a phone number to a contact you need to store, simply enter ? for number. Deleting a single stored contact is only possible by editing its information; For example, using all ? (question marks) for all fields or simply store another contacts information there.", MsgBoxStyle.Information, "Missing Information")


        Else
            If editing = "yes" Then
                EditingContact()
                RegenerateContactList()
            Else
                vloc = 150
                i = 0
                Dim fname As String = ""
                Dim lname As String = ""
                SetVariableSpaces()
                While i <> numofnumbers
                    i = i + 1
                    ' The last name is read only when the first names match. The +20 here and the
                    ' +480 below keep a 500-byte step, e.g. 150 to 170 to 650.
                    FileGet(1, firstname, vloc)
                    vloc = vloc + 20
                    If t_firstname.Text.Trim = firstname.Trim Then
                        FileGet(1, lastname, vloc)
                        If t_lastname.Text.Trim = lastname.Trim Then
                            fname = firstname.Trim
                            lname = lastname.Trim
                            t_lastname.Text = ""
                            t_lastname.Focus()

                            MsgBox("There is already a record '" & fname & " " & lname & "'. If you are trying to store a cell phone contact for " & fname & ", try using something like " & lname & " (cell) for the last name. The same will work fine for fax, work, extension, & etc... The reason you cannot use duplicate entries is because it would cause the search and save functions to work improperly.", MsgBoxStyle.Exclamation, "Duplicate entries cause errors! Please fix.")

                            Exit Sub

                        End If

                    End If
                    vloc = vloc + 480
                End While
                ' The progress bar steps to 10 and 50 here, and RegenerateContactList sets 100
                ' before hiding it.
                ToolStripProgressBar1.Visible = True
                ToolStripProgressBar1.Value = 10
                ' A new record is written only while editing is still "adding".
                ' RegenerateContactList then rebuilds the lists either way.
                If editing = "adding" Then AddNewContact()
                ToolStripProgressBar1.Value = 50
                RegenerateContactList()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to edit mode: b_finished_Click then sees editing = "yes" and overwrites the
    ''' selected slot.
    ''' </summary>
    Private Sub b_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_edit.Click
        editing = "yes"
        b_finished.Visible = True
        b_edit.Visible = False
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Blue
    End Sub

    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        ToolStripStatusLabel1.Text = "Click here to visit the author's website."
        Label1.ForeColor = Color.Red
    End Sub

    Private Sub b_add_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_add.MouseMove
        ToolStripStatusLabel1.Text = "Click here to add the record you just typed."
    End Sub

    Private Sub main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ToolStripStatusLabel1.Text = "FENSALIX ContactList - By Rentavo Computer Corp."
    End Sub

    ''' <summary>
    ''' Rebuilds both lists from the file in the newly chosen order. While an add or edit is pending
    ''' it does nothing, so the lists keep their old order until RegenerateContactList runs.
    ''' </summary>
    Private Sub o_first_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o_first.Click
        If editing = "yes" Or editing = "adding" Then
            'interrupting the writing process is slow, so don't do it!

        Else
            ClearTextBoxes()

            b_edit.Visible = False
            SetVariableSpaces()
            secretlist.Items.Clear()

            list1.Items.Clear()
            i = 0
            While i <> numofnumbers
                vloc = i * 500 + 150

                FileGet(1, firstname, vloc)
                vloc = vloc + 20
                FileGet(1, lastname, vloc)
                vloc = vloc + 20
                FileGet(1, number, vloc)
                If o_last.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(lastname.Trim & ",  " & firstname.Trim)
                    secretlist.Items.Insert(i, lastname.Trim & ",  " & firstname.Trim)
                End If
                If o_first.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(firstname.Trim & "  " & lastname.Trim)
                    secretlist.Items.Insert(i, firstname.Trim & "  " & lastname.Trim)
                End If
                i = i + 1
            End While
        End If
    End Sub

    Private Sub o_first_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles o_first.MouseMove
        If o_first.Checked = False Then ToolStripStatusLabel1.Text = "Click here to search list by first name." Else ToolStripStatusLabel1.Text = "This is your current search preference."
    End Sub

    ''' <summary>
    ''' The same rebuild as o_first_Click. Both read the radio button states, so each follows
    ''' whichever button is checked.
    ''' </summary>
    Private Sub o_last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o_last.Click
        If editing = "yes" Or editing = "adding" Then
            'interrupting the writing process is slow, so dont do it
        Else
            ClearTextBoxes()
            b_edit.Visible = False
            SetVariableSpaces()
            secretlist.Items.Clear()
            list1.Items.Clear()
            i = 0
            While i <> numofnumbers
                vloc = i * 500 + 150

                FileGet(1, firstname, vloc)
                vloc = vloc + 20
                FileGet(1, lastname, vloc)
                vloc = vloc + 20
                FileGet(1, number, vloc)
                If o_last.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(lastname.Trim & ",  " & firstname.Trim)
                    secretlist.Items.Insert(i, lastname.Trim & ",  " & firstname.Trim)
                End If
                If o_first.Checked = True Then
                    If number.Trim <> "" Then list1.Items.Add(firstname.Trim & "  " & lastname.Trim)
                    secretlist.Items.Insert(i, firstname.Trim & "  " & lastname.Trim)
                End If
                i = i + 1
            End While
        End If
    End Sub

    Private Sub o_last_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles o_last.MouseMove
        If o_last.Checked = False Then ToolStripStatusLabel1.Text = "Click here to search list by last name." Else ToolStripStatusLabel1.Text = "This is your current search preference."
    End Sub

    Private Sub b_edit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_edit.MouseMove
        ToolStripStatusLabel1.Text = "Click here to edit selected record. When you are finished, click the finished button."
    End Sub

    Private Sub t_firstname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_firstname.Click
        ' Strips the padding left by the fixed-width read, so typing continues right after the
        ' real text.
        t_firstname.Text = t_firstname.Text.Trim
    End Sub

    ''' <summary>
    ''' Shared by all the detail boxes. Enter moves focus to the next control as Tab would, and
    ''' marking the key handled stops the box from processing Enter itself.
    ''' </summary>
    Private Sub t_firstname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_firstname.KeyPress, t_lastname.KeyPress, t_number.KeyPress, t_additional.KeyPress, t_address.KeyPress, t_citystate.KeyPress, t_zip.KeyPress, t_email.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            'Just doing a SendKeys.Send(vbTab) won't work
            'requires an intermediate step of setting e.Handled = True
            SendKeys.Send("{tab}")
            e.Handled = True
        Else
            'Any other keys work normally.
        End If

    End Sub

    Private Sub t_firstname_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_firstname.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's first name here."
    End Sub

    Private Sub t_lastname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_lastname.Click
        t_lastname.Text = t_lastname.Text.Trim
    End Sub
    Private Sub t_lastname_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_lastname.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's last name here."
    End Sub

    Private Sub t_number_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_number.Click
        t_number.Text = t_number.Text.Trim
    End Sub

    Private Sub t_number_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_number.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's phone number here."
    End Sub


    Private Sub t_address_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_address.Click
        t_address.Text = t_address.Text.Trim
    End Sub

    Private Sub t_address_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_address.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's address here."
    End Sub

    Private Sub t_citystate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_citystate.Click
        t_citystate.Text = t_citystate.Text.Trim
    End Sub

    Private Sub t_citystate_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_citystate.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's city and state here."
    End Sub

    Private Sub t_zip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_zip.Click
        t_zip.Text = t_zip.Text.Trim
    End Sub


    Private Sub t_zip_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_zip.MouseMove
        ToolStripStatusLabel1.Text = "Type this contact's zip code here."
    End Sub

    Private Sub b_finished_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_finished.MouseMove
        ToolStripStatusLabel1.Text = "Click here to save any changes you have made to this contact."
    End Sub

    Private Sub l_email_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles l_email.MouseMove
        If l_email.Text <> "" Then
            ToolStripStatusLabel1.Text = "Click here to email this contact using your default e-mail client."
        Else
        End If
    End Sub

    Private Sub b_exit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_exit.MouseMove
        ToolStripStatusLabel1.Text = "Click here to end this program."
    End Sub


    Private Sub b_delnums_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_delnums.MouseMove
        ToolStripStatusLabel1.Text = "Click to delete ALL data saved by this program."
    End Sub

    Private Sub ToolStripProgressBar1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripProgressBar1.MouseMove
        ToolStripStatusLabel1.Text = "This is just a progress bar for saving...Nothing special."
    End Sub


    Private Sub ExitToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExitToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click here to end this program."
    End Sub

    Private Sub PasswordSetToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PasswordSetToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click here to set or change your ContactList password."
    End Sub

    Private Sub AboutToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click to get general information on this program."
    End Sub

    ''' <summary>
    ''' Appends a record. It blanks the next free slot, writes each field at its offset, raises the
    ''' count, and rebuilds the lists; RegenerateContactList also stores the count at header offset
    ''' 5. With 4 records already saved, the new slot starts at 4*500+150 = 2150.
    ''' </summary>
    Private Sub AddNewContact()
        preparefile()
        SetVariableSpaces()
        b_finished.Visible = False
        firstname = t_firstname.Text
        lastname = t_lastname.Text
        number = t_number.Text
        address = t_address.Text
        citystate = t_citystate.Text
        zip = t_zip.Text
        additional = t_additional.Text
        email = t_email.Text


        ' numofnumbers is the index of the first unused slot, so the new record goes right after
        ' the last one.
        vloc = numofnumbers * 500 + 150


        FilePut(1, firstname, vloc)
        vloc = vloc + 20
        FilePut(1, lastname, vloc)
        vloc = vloc + 20
        FilePut(1, number, vloc)
        vloc = vloc + 20
        FilePut(1, address, vloc)
        vloc = vloc + 30
        FilePut(1, citystate, vloc)
        vloc = vloc + 30
        FilePut(1, zip, vloc)
        vloc = vloc + 10
        FilePut(1, additional, vloc)
        vloc = vloc + 180
        FilePut(1, email, vloc)
        vloc = vloc + 40
        vloc = 10
        numofnumbers = numofnumbers + 1
        FilePut(1, numofnumbers, vloc)

        RegenerateContactList()
    End Sub

    ''' <summary>
    ''' Overwrites the selected record's slot in place with the box contents, after preparefile has
    ''' blanked it. The record count is unchanged.
    ''' </summary>
    Private Sub EditingContact()
        preparefile()
        firstname = t_firstname.Text
        lastname = t_lastname.Text
        number = t_number.Text
        address = t_address.Text
        citystate = t_citystate.Text
        zip = t_zip.Text
        additional = t_additional.Text
        email = t_email.Text

        ' This depends on secretlist still selecting the record that list1_SelectedIndexChanged
        ' loaded.
        vloc = secretlist.SelectedIndex * 500 + 150


        FilePut(1, firstname, vloc)
        vloc = vloc + 20
        FilePut(1, lastname, vloc)
        vloc = vloc + 20
        FilePut(1, number, vloc)
        vloc = vloc + 20
        FilePut(1, address, vloc)
        vloc = vloc + 30
        FilePut(1, citystate, vloc)
        vloc = vloc + 30
        FilePut(1, zip, vloc)
        vloc = vloc + 10
        FilePut(1, additional, vloc)
        vloc = vloc + 180
        FilePut(1, email, vloc)
        vloc = vloc + 40
    End Sub

    ''' <summary>
    ''' Rebuilds both lists from all numofnumbers records in the chosen order and clears the search
    ''' box, which raises its TextChanged handler. It then resets editing to "no", stores the count,
    ''' and clears the detail boxes and the progress bar.
    ''' </summary>
    Private Sub RegenerateContactList()
        list1.Items.Clear()
        t_name.Text = ""
        i = 0
        secretlist.Items.Clear()
        While i <> numofnumbers
            SetVariableSpaces()


            vloc = i * 500 + 150
            i = i + 1
            FileGet(1, firstname, vloc)
            vloc = vloc + 20
            FileGet(1, lastname, vloc)
            If o_last.Checked = True Then
                secretlist.Items.Add(lastname.Trim & ",  " & firstname.Trim)
                list1.Items.Add(lastname.Trim & ",  " & firstname.Trim)
            End If
            If o_first.Checked = True Then
                secretlist.Items.Add(firstname.Trim & "  " & lastname.Trim)
                list1.Items.Add(firstname.Trim & "  " & lastname.Trim)
            End If
        End While
        editing = "no"
        vloc = 5
        ' Writing the count back to the header means the next start reads the same number of
        ' slots.
        FilePut(1, numofnumbers, vloc)
        ClearTextBoxes()
        b_finished.Visible = False
        ToolStripProgressBar1.Value = 100
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Writes 360 spaces over the start of the target slot, covering all eight fields
    ''' (20+20+20+30+30+10+180+50 = 360), so a shorter new value leaves no old characters behind.
    ''' The target is the next free slot when adding, and otherwise the slot selected in secretlist.
    ''' </summary>
    Public Sub preparefile()
        temp = New String(" "c, 360)
        If editing = "adding" Then
            vloc = numofnumbers * 500 + 150
            FilePut(1, temp, vloc)

        Else
            vloc = secretlist.SelectedIndex * 500 + 150
            FilePut(1, temp, vloc)

        End If
    End Sub


    ''' <summary>
    ''' The register dialog opens only while the program is unregistered; otherwise a notice is
    ''' shown.
    ''' </summary>
    Private Sub RegisterProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterProgramToolStripMenuItem.Click
        If registered Then
            MsgBox("You've already registered this program.", 64, "Already registered")
        Else
            FormToGoBackTo = 1
            FENSALIX_CL_register.ShowDialog()
        End If
    End Sub


    Private Sub b_envelope_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_envelope.MouseMove
        ToolStripStatusLabel1.Text = "Click here to print an envelope for this contact."
    End Sub

    ''' <summary>
    ''' Copies the contact's name, address and "city/state, zip" into the three lines of the
    ''' envelope form, then hides this form. For example, city/state "Springfield, IL" with zip
    ''' "62701" gives "Springfield, IL, 62701".
    ''' </summary>
    Private Sub b_envelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_envelope.Click
        FENSALIX_CL_envelope.Show()
        FENSALIX_CL_envelope.l_to1.Text = t_firstname.Text.Trim & " " & t_lastname.Text.Trim
        FENSALIX_CL_envelope.l_to2.Text = t_address.Text.Trim
        FENSALIX_CL_envelope.l_to3.Text = t_citystate.Text.Trim & ", " & t_zip.Text.Trim
        Me.Hide()
    End Sub

    Private Sub PasswordManagerToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PasswordManagerToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Save all your login information to websites you've subscibed to."
    End Sub

    Private Sub RegisterProgramToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RegisterProgramToolStripMenuItem.MouseMove
        If Not registered Then
            ToolStripStatusLabel1.Text = "Click to register this product."
        Else
            ToolStripStatusLabel1.Text = "This product is already registered."
        End If
    End Sub
End Class
