Partial Public Class passwordlist
    'This is where confidential, personal information for each user is stored
    Const MF_BYPOSITION As Integer = &H400
    ''' <summary>
    ''' RemoveMenu ORs these two flags so that its second argument is read as a zero-based menu
    ''' position, not as a command ID.
    ''' </summary>
    Const MF_REMOVE As Integer = &H1000
    ''' <summary>
    ''' These Win32 imports are used only by the Load handler, which strips entries from this
    ''' window's system menu.
    ''' </summary>
    Private Declare Function DrawMenuBar Lib "user32.dll" (ByVal hwnd As IntPtr) As IntPtr
    Private Declare Function GetSystemMenu Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    Private Declare Function GetMenuItemCount Lib "user32.dll" (ByVal hMenu As IntPtr) As Integer
    Private Declare Function RemoveMenu Lib "user32.dll" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' The form hides instead of closing, so it and file number 2 stay open while the About form is
    ''' shown.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        aboutfrm.Show()
        ' Every handler here that hands off to another form while this one hides sets this same
        ' value, 2, first.
        Module1.FormToGoBackTo = 2
        Me.Hide()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        Module1.FormToGoBackTo = 2
        password.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' File number 2 is the handle that every record read and write in this form uses, so leaving
    ''' this window closes it; Load opens it again on the next visit.
    ''' </summary>
    Private Sub BackToMainToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackToMainToolStripMenuItem.Click
        main.Show()
        FileClose(2)
        Me.Close()
    End Sub

    ''' <summary>
    ''' This does the same as the Back To Main menu item: it shows main, closes file number 2 and
    ''' closes this form.
    ''' </summary>
    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        main.Show()
        FileClose(2)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts an add. The search text becomes the proposed name. Setting editing to "adding", or
    ''' anything other than "yes", makes b_save run its duplicate-name check and append a new record
    ''' instead of overwriting the selected one.
    ''' </summary>
    Private Sub b_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_add.Click
        t_newaddress.Text = t_webname.Text
        t_username.Focus()
        b_save.Visible = True
        Module1.editing = "adding"
    End Sub

    Private Sub passwordlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim hMenu As System.IntPtr
        Dim nIndex As Integer
        ' In the standard system menu the last two positions hold the Close item and the separator
        ' above it. Removing both takes the title-bar close away, so the user leaves through
        ' b_exit or the menu, which close file 2. DrawMenuBar redraws the changed menu.
        hMenu = GetSystemMenu(Me.Handle, 0)
        nIndex = GetMenuItemCount(hMenu)
        If nIndex > 2 Then
            RemoveMenu(hMenu, (nIndex - 1), MF_BYPOSITION Or MF_REMOVE)
            RemoveMenu(hMenu, (nIndex - 2), MF_BYPOSITION Or MF_REMOVE)
            DrawMenuBar(Me.Handle)
        End If

        wn = "                                                  "

        ' The file is closed first because number 2 may still be open from an earlier visit, and
        ' FileOpen on a number that is already open raises an error.
        FileClose(2)

        ' If the data file does not exist, nothing is opened and both lists stay empty.
        If System.IO.File.Exists(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ContactList_pass.dat") Then
            vloc = 10

            FileOpen(2, System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ContactList_pass.dat", OpenMode.Binary)
            ' The record count is stored at byte position 10 of the file. Records start at
            ' position 20.
            FileGet(2, Module1.passnums, vloc)

            i = 0
            Do Until i = Module1.passnums
                ' Each record is 150 bytes wide: a 50-character name at +0, a 40-character user
                ' name at +50 and a 40-character password at +90. For example, record 2 starts at
                ' 2*150+20 = 320, with its user name at 370 and its password at 410.
                vloc = i * 150 + 20
                i = i + 1
                ' In binary mode, FileGet into a string reads as many characters as the variable
                ' currently holds, so the padded value must be reset before each read.
                wn = "                                                 "
                FileGet(2, wn, vloc)
                ' Both lists get the same items in file order. secretlist is the one whose index
                ' is used as the record number when a record is read or written.
                secretlist.Items.Add(wn)
                list1.Items.Add(wn)
            Loop


        End If


    End Sub

    ''' <summary>
    ''' Clicking the search box clears the selection and the detail fields, which hides Edit until a
    ''' record is picked again.
    ''' </summary>
    Private Sub t_webname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_webname.Click
        list1.SelectedIndex = -1
        b_edit.Visible = False
        t_newaddress.Text = ""
        t_username.Text = ""
        t_password.Text = ""
    End Sub

    Private Sub t_webname_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_webname.MouseMove
        ToolStripStatusLabel1.Text = "Type here to add or search website username and password information."
    End Sub

    ''' <summary>
    ''' Empty search text hides Add and Edit and clears the details. Any text shows Add.
    ''' </summary>
    Private Sub t_webname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_webname.TextChanged
        If t_webname.Text = "" Then
            b_add.Visible = False
            b_edit.Visible = False
            t_newaddress.Text = ""
            t_username.Text = ""
            t_password.Text = ""
            list1.ClearSelected()
        End If
        If t_webname.Text <> "" Then
            b_add.Visible = True
        End If

        Dim index As Integer

        Module1.searchstring = t_webname.Text
        If Module1.searchstring <> String.Empty Then
            ' FindString returns the first item that starts with the text, ignoring case.
            ' Selecting it raises list1_SelectedIndexChanged, which loads that record's fields.
            index = list1.FindString(Module1.searchstring)
            If Not index = -1 Then
                list1.SetSelected(index, True)
            Else
                list1.SelectedIndex = -1
                b_edit.Visible = False
                t_newaddress.Text = ""
                t_username.Text = ""
                t_password.Text = ""
            End If
        End If
    End Sub

    Private Sub list1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles list1.MouseMove
        ToolStripStatusLabel1.Text = "Click here to view a stored site's information."
    End Sub

    ''' <summary>
    ''' Loads the selected record's fields from file 2 into the text boxes. The file must already be
    ''' open from Load or b_save.
    ''' </summary>
    Private Sub list1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list1.SelectedIndexChanged
        If list1.SelectedIndex = -1 Then
            'do nothing
        Else
            'matching code
            b_edit.Visible = True
            Module1.temp = list1.Text
            ' The record number is found by scanning secretlist from 0 until its text equals
            ' list1's text. With duplicate names the first match would win, which is why b_save
            ' rejects duplicates.
            secretlist.SelectedIndex = 0
            Module1.i = 0
            Module1.un = "                                        "
            Module1.up = "                                        "
            Module1.wn = "                                                 "
            Do Until Module1.temp = secretlist.Text
                secretlist.SelectedIndex += 1
            Loop
            Module1.i = secretlist.SelectedIndex

            ' For example, if the match is at index 1, the name is read at 170, the user name at
            ' 220 and the password at 260. The padded strings are trimmed before display.
            Module1.vloc = Module1.i * 150 + 20
            Module1.i = Module1.i + 1
            FileGet(2, Module1.wn, Module1.vloc)
            Module1.vloc = Module1.vloc + 50
            FileGet(2, Module1.un, Module1.vloc)
            Module1.vloc = Module1.vloc + 40
            FileGet(2, Module1.up, Module1.vloc)

            t_newaddress.Text = Module1.wn.Trim
            t_username.Text = Module1.un.Trim
            t_password.Text = Module1.up.Trim
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Process.Start("http:\\www.rentavocomputercorp.com")
    End Sub


    ''' <summary>
    ''' Reopens file 2, checks for duplicate names unless editing, enforces the registration limit,
    ''' validates the three fields, then overwrites the selected record or appends one and reloads
    ''' both lists.
    ''' </summary>
    Private Sub b_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save.Click
        vloc = 20
        i = 0

        Dim conflict As String
        FileClose(2)
        FileOpen(2, System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ContactList_pass.dat", OpenMode.Binary)

        ' The loop walks every stored name from position 20 in steps of 150 and compares each
        ' trimmed name with the new address.
        Do Until i = passnums
            wn = "                                                 "
            FileGet(2, Module1.wn, vloc)
            i = i + 1
            vloc = vloc + 150
            ' When editing, the record's own name is in the file, so the duplicate check is
            ' skipped for edits.
            If t_newaddress.Text = Module1.wn.Trim And Module1.editing <> "yes" Then
                conflict = Module1.wn.Trim

                t_newaddress.Text = ""
                t_newaddress.Focus()
                MsgBox("There is already a record '" & conflict & "'. You must use a different name instead of " & conflict & ". The reason you cannot use duplicate entries is because it would cause the search and save functions to work improperly.", MsgBoxStyle.Exclamation, "Duplicate entries cause errors! Please fix.")
                Exit Sub
            End If
        Loop

        ' Unregistered use stops once more than four records exist. With five stored, passnums is
        ' 5, so saving is refused; this holds even when editing.
        If Not registered And (passnums > 4) Then
            MsgBox("You must register this program to continue using it. Registration is simple and only costs $3.00. Your registration key will be emailed within 24 hours upon cleared payment.", MsgBoxStyle.Information, "Please support us by getting your unlimited version today.")
            Module1.FormToGoBackTo = 2
            FENSALIX_CL_register.Show()
        Else

            ' The typed values are copied into the shared wn, un and up strings before validation.
            ' Any empty field stops the save without writing anything.
            wn = t_newaddress.Text
            un = t_username.Text
            up = t_password.Text


            If t_newaddress.Text = "" Then
                MsgBox("You must enter a web address. Example: rentavocomputercorp.com.", MsgBoxStyle.Information, "Missing information.")
                t_newaddress.Focus()
                Exit Sub
            End If
            If t_username.Text = "" Then
                MsgBox("You must enter a user name for this entry.", MsgBoxStyle.Information, "Missing information.")
                t_username.Focus()
                Exit Sub
            End If
            If t_password.Text = "" Then
                MsgBox("You must enter a password for this entry.", MsgBoxStyle.Information, "Missing information.")
                t_password.Focus()
                Exit Sub
            End If

            ToolStripProgressBar1.Visible = True
            ToolStripProgressBar1.Value = 50

            If editing = "yes" Then


                ' The edit path blanks the selected record's 130 data bytes first, then writes the
                ' three fields at the selected index's offsets. It depends on secretlist still
                ' holding the selection made when the record was picked.
                preparepassfile()
                vloc = secretlist.SelectedIndex * 150 + 20
                FilePut(2, wn, vloc)
                vloc = vloc + 50
                FilePut(2, un, vloc)
                vloc = vloc + 40
                FilePut(2, up, vloc)


                ' Both lists are rebuilt from the file so that their contents and indexes match
                ' the stored records again.
                secretlist.Items.Clear()
                list1.Items.Clear()
                b_save.Visible = False
                t_webname.Text = ""

                i = 0
                Do Until i = passnums
                    vloc = i * 150 + 20
                    i = i + 1
                    wn = "                                                 "
                    FileGet(2, wn, vloc)
                    secretlist.Items.Add(wn)
                    list1.Items.Add(wn)
                Loop



                t_newaddress.Text = ""
                t_username.Text = ""
                t_password.Text = ""
                t_webname.Focus()

                ToolStripProgressBar1.Value = 100
                ToolStripProgressBar1.Value = 0
                ToolStripProgressBar1.Visible = False


            Else


                ToolStripProgressBar1.Value = 50

                ' The append path blanks the slot at index passnums, then re-reads the count from
                ' position 10 and writes the new fields at count*150+20. For example, with 3
                ' records the new name goes at 470.
                preparepassfile()
                vloc = 10
                FileGet(2, Module1.passnums, vloc)
                vloc = Module1.passnums * 150 + 20
                FilePut(2, wn, vloc)
                vloc = vloc + 50
                FilePut(2, un, vloc)
                vloc = vloc + 40
                FilePut(2, up, vloc)
                secretlist.Items.Clear()
                list1.Items.Clear()
                b_save.Visible = False
                t_webname.Text = ""

                i = 0
                ' The reload runs to passnums+1 because the stored count has not yet been raised
                ' to include the record just written.
                Do Until i = Module1.passnums + 1
                    vloc = i * 150 + 20
                    i = i + 1
                    wn = "                                                 "
                    FileGet(2, Module1.wn, vloc)
                    vloc = vloc + 130
                    secretlist.Items.Add(wn)
                    list1.Items.Add(wn)
                Loop

                ' The count is written back only after the record itself, so position 10 always
                ' matches the records that are on disk.
                vloc = 10
                Module1.passnums = Module1.passnums + 1
                FilePut(2, passnums, vloc)

                t_newaddress.Text = ""
                t_username.Text = ""
                t_password.Text = ""
                b_save.Visible = False
                b_edit.Visible = False
                t_webname.Focus()

                ToolStripProgressBar1.Value = 100
                ToolStripProgressBar1.Visible = False
            End If


        End If
    End Sub

    ''' <summary>
    ''' Edit mode changes what b_save does and makes clicking a detail box clear it for retyping.
    ''' </summary>
    Private Sub b_edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_edit.Click
        b_save.Visible = True
        Module1.editing = "yes"
        b_edit.Visible = False

    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Blue
    End Sub
    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Label1.ForeColor = Color.Red
        ToolStripStatusLabel1.Text = "Click here to visit the author's website."
    End Sub

    Private Sub BackToMainToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BackToMainToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click here to back to the contact list window."
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChangePasswordToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click here to set or change ContactList password."
    End Sub

    Private Sub AboutToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AboutToolStripMenuItem.MouseMove
        ToolStripStatusLabel1.Text = "Click to get general information on this program."
    End Sub

    Private Sub b_add_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_add.MouseMove
        ToolStripStatusLabel1.Text = "Click here to add the website you just typed."
    End Sub

    ''' <summary>
    ''' In edit mode a click empties the box, so a new value can be typed over the stored one.
    ''' </summary>
    Private Sub t_newaddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_newaddress.Click
        If Module1.editing = "yes" Then
            t_newaddress.Clear()
        End If

    End Sub

    ''' <summary>
    ''' This one handler serves all three detail boxes. Enter is turned into Tab so that focus moves
    ''' to the next field, and Handled stops the key from being processed further.
    ''' </summary>
    Private Sub t_newaddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_newaddress.KeyPress, t_username.KeyPress, t_password.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{tab}")
            e.Handled = True
        Else
        End If
    End Sub

    Private Sub t_newaddress_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_newaddress.MouseMove
        ToolStripStatusLabel1.Text = "Type the web address you'd like to store. Exclude the http:\\www. for more efficient searches."
    End Sub

    Private Sub b_edit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_edit.MouseMove
        ToolStripStatusLabel1.Text = "Click here to edit the selected web record."
    End Sub

    Private Sub t_username_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_username.Click
        If Module1.editing = "yes" Then
            t_username.Clear()
        End If
    End Sub

    Private Sub t_username_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_username.MouseMove
        ToolStripStatusLabel1.Text = "Type the username you must use to access this website."
    End Sub

    Private Sub t_password_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_password.Click
        If Module1.editing = "yes" Then
            t_password.Clear()
        End If
    End Sub

    Private Sub t_password_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles t_password.MouseMove
        ToolStripStatusLabel1.Text = "Type the password you must use to access this website."
    End Sub

    Private Sub b_save_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_save.MouseMove
        ToolStripStatusLabel1.Text = "Click here to save any changes you've made to the current listing."
    End Sub

    Private Sub b_exit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b_exit.MouseMove
        ToolStripStatusLabel1.Text = "Click here to exit this window and go back to the contact list window."

    End Sub

    Private Sub ToolStripStatusLabel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripStatusLabel1.MouseMove
        ToolStripStatusLabel1.Text = "This is called a status bar. It's function is quite obvious."
    End Sub

    Private Sub passwordlist_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ToolStripStatusLabel1.Text = "FENSALIX ContactList - password organizer by Rentavo Computer Corp."
    End Sub

    ''' <summary>
    ''' Overwrites the 130 data bytes of the target slot (the selected record when editing,
    ''' otherwise index passnums) with spaces. A shorter new value then leaves no trailing
    ''' characters from the old one.
    ''' </summary>
    Private Sub preparepassfile()
        If editing = "yes" Then
            Module1.vloc = secretlist.SelectedIndex * 150 + 20
        Else
            Module1.vloc = passnums * 150 + 20
        End If
        temp = "                                                                                                                                  "
        FilePut(2, temp, vloc)
    End Sub

    ''' <summary>
    ''' Unlike the limit prompt in b_save, which uses Show, this opens the register form modally.
    ''' </summary>
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        If registered = True Then
            MsgBox("You've already registered this program.", MsgBoxStyle.Information, "Already registered")
        Else
            Module1.FormToGoBackTo = 2
            FENSALIX_CL_register.ShowDialog()
        End If
    End Sub

    Private Sub RegisterToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RegisterToolStripMenuItem.MouseMove
        If Module1.registered = False Then
            ToolStripStatusLabel1.Text = "Click to register this product."
        Else
            ToolStripStatusLabel1.Text = "This product is already registered."
        End If
    End Sub

End Class
