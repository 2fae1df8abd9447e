''' <summary>
''' Handles a registration dialog that unlocks the program. OK checks the typed key: it must be
''' non-empty, exactly ten characters, and equal one of a fixed set of accepted strings. On success
''' it stores a registered flag and the key in records of file number 1, closes the dialog, and
''' readies the main form for adding a contact. Exit returns to the main form or the password list,
''' depending on the shared FormToGoBackTo value. The PayPal button opens a payment page in the
''' system's default browser.
''' </summary>
Public Class FENSALIX_CL_register

    Private Sub B_PAYPAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PAYPAL.Click
        ' Process.Start with a URL hands it to the shell, which opens a PayPal payment page in the
        ' default browser; nothing in this form waits for or checks the payment's result.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=sales%40contactlist%2eexample&item_name=FENSALIX%20ContactList&item_number=CCCCL&amount=3%2e00&no_shipping=0&no_note=1&currency_code=USD&lc=US")
    End Sub

    Private Sub b_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_exit.Click
        ' Only the value 1 returns to main; 0 or any other value goes to passwordlist.
        If FormToGoBackTo = 1 Then main.Show() Else passwordlist.Show()
        ' Resets the shared return target so a later opening of this dialog doesn't reuse a stale
        ' choice.
        FormToGoBackTo = 0
        Me.Close()
    End Sub

    Private Sub b_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_ok.Click
        ' The empty check comes before the length check, so blank input gets paste instructions
        ' rather than the generic invalid-key message.
        If regtext.Text = "" Then MsgBox("No key detected. Simply double-click the registration key you were emailed and press ctrl + c, then click ctrl + v to paste it into the text field and try again.", vbExclamation, "Empty textbox?") : Exit Sub
        ' Any key that isn't exactly ten characters is rejected here, before the list is scanned;
        ' a key with a stray leading or trailing space fails at this point.
        If regtext.Text.Length <> 10 Then MsgBox("The registration key you've entered is invalid. Please check the key you were sent and try again.", vbExclamation, "Invalid Key") : Exit Sub
        ' Each accepted key has an empty branch, so a match skips to the success code after End
        ' If; the whole text must equal a listed string.
        If regtext.Text = "a7G40vSd2k" Then
        ElseIf regtext.Text = "clGy0s2dWl" Then
        ElseIf regtext.Text = "u7G30q1dKu" Then
        ElseIf regtext.Text = "8fGW03cdSd" Then
        ElseIf regtext.Text = "ilG40a6d3n" Then
        ElseIf regtext.Text = "z1Gb04rduR" Then
        ElseIf regtext.Text = "KAG407FdVC" Then
        ElseIf regtext.Text = "a9Gy0c6dcm" Then
        ElseIf regtext.Text = "u7G402wd6V" Then
        ElseIf regtext.Text = "BFG30PNd6r" Then
        ElseIf regtext.Text = "00Gf0d3dcc" Then
        ElseIf regtext.Text = "l7G40vSd2k" Then
        ElseIf regtext.Text = "9hG40V4dZc" Then
        ElseIf regtext.Text = "f5Gs0Y8d4J" Then
        ElseIf regtext.Text = "B7GX0hddZ3" Then
        ElseIf regtext.Text = "T5GZ00Nd52" Then
        ElseIf regtext.Text = "g7GV0Cjdzh" Then
        ElseIf regtext.Text = "v8G00zHdDz" Then
        ElseIf regtext.Text = "6zGS0G4dm8" Then
        ElseIf regtext.Text = "t7G40vSd2k" Then
        ElseIf regtext.Text = "uaGe0ySd2f" Then
        ElseIf regtext.Text = "vbG40dSd2z" Then
        ElseIf regtext.Text = "w7qG4vvSdx" Then
        ElseIf regtext.Text = "x7F60u5d2c" Then
        ElseIf regtext.Text = "y7Qg06Gd2v" Then
        ElseIf regtext.Text = "zEGd085d2b" Then
        ElseIf regtext.Text = "aSGj0sCd2n" Then
        ElseIf regtext.Text = "b2GJ0a2d2m" Then
        ElseIf regtext.Text = "c4GK01dd2A" Then
        ElseIf regtext.Text = "dZGD03nd2B" Then
        ElseIf regtext.Text = "ecGQ0zkd2C" Then
        ElseIf regtext.Text = "fdGE0acd2D" Then
        ElseIf regtext.Text = "geGR0bzd2E" Then
        ElseIf regtext.Text = "hfGT0cld2F" Then
        ElseIf regtext.Text = "igGY0dhd2G" Then
        ElseIf regtext.Text = "jhGU0edd2H" Then
        ElseIf regtext.Text = "aiGI0ffd2I" Then
        ElseIf regtext.Text = "ajGO0gAd2J" Then
        ElseIf regtext.Text = "akG40h1d2K" Then
        ElseIf regtext.Text = "alG40i2d2L" Then
        ElseIf regtext.Text = "amG40j3d2M" Then
        ElseIf regtext.Text = "anG40k4d2N" Then
        ElseIf regtext.Text = "aoG40l5d2O" Then
        ElseIf regtext.Text = "apG40m6d2P" Then
        ElseIf regtext.Text = "aqG40n7d2Q" Then
        ElseIf regtext.Text = "arG40o8d2R" Then
        ElseIf regtext.Text = "asG40p9d2S" Then
        ElseIf regtext.Text = "atG40qAd2T" Then
        ElseIf regtext.Text = "auG40rBd2U" Then
        ElseIf regtext.Text = "avG40sCd2V" Then
        ElseIf regtext.Text = "awG40tDd2W" Then
        ElseIf regtext.Text = "axG40uEd2X" Then
        ElseIf regtext.Text = "ayG40vFd2Y" Then
        ElseIf regtext.Text = "azG40wGd2Z" Then
        ElseIf regtext.Text = "a7G50xHd2k" Then
        ElseIf regtext.Text = "a7G60yId2k" Then
        ElseIf regtext.Text = "a7G70zJd2k" Then
        ElseIf regtext.Text = "a7G80vKd2k" Then
        ElseIf regtext.Text = "a7G90vLd2k" Then
        ElseIf regtext.Text = "a7Ga0vMd2k" Then
        ElseIf regtext.Text = "a7Gb0vNd2k" Then
        ElseIf regtext.Text = "a7Gc0vOd2k" Then
        ElseIf regtext.Text = "a7Gd0vPd2k" Then
        ElseIf regtext.Text = "a7Ge0vQd2k" Then
        ElseIf regtext.Text = "a7Gf0vRd2k" Then
        ElseIf regtext.Text = "a7Gg0vSd2k" Then
        ElseIf regtext.Text = "a7Gh0vTd2k" Then
        ElseIf regtext.Text = "a7Gi0vUd2k" Then
        ElseIf regtext.Text = "a7Gj0vVd2k" Then
        ElseIf regtext.Text = "a7Gk0vWd2k" Then
        ElseIf regtext.Text = "a7Gl0vXd2k" Then
        ElseIf regtext.Text = "a7Gm0vYd2k" Then
        ElseIf regtext.Text = "a7Gn0vZd2k" Then
        ElseIf regtext.Text = "a7Go0vAd2k" Then
        ElseIf regtext.Text = "aaGp0vBd2k" Then
        ElseIf regtext.Text = "abGq0vCd2k" Then
        ElseIf regtext.Text = "acGr0vDd2k" Then
        ElseIf regtext.Text = "adGs0vEd2k" Then
        ElseIf regtext.Text = "aeGt0vFd2k" Then
        ElseIf regtext.Text = "afGu0vGd2k" Then
        ElseIf regtext.Text = "agGv0vHd2k" Then
        ElseIf regtext.Text = "ahGw0vId2k" Then
        ElseIf regtext.Text = "aiGx0vJd2k" Then
        ElseIf regtext.Text = "ajGy0vKd2k" Then
        ElseIf regtext.Text = "akGz0vLd2k" Then
        ElseIf regtext.Text = "alG401Md2k" Then
        ElseIf regtext.Text = "amG402Nd2k" Then
        ElseIf regtext.Text = "anG403Od2k" Then
        ElseIf regtext.Text = "aoG404Pd2A" Then
        ElseIf regtext.Text = "apG405Qd2B" Then
        ElseIf regtext.Text = "aqG406Rd2C" Then
        ElseIf regtext.Text = "arG407Sd2D" Then
        ElseIf regtext.Text = "asG408Td2E" Then
        ElseIf regtext.Text = "atG409Ud2F" Then
        ElseIf regtext.Text = "auG40aVd2G" Then
        ElseIf regtext.Text = "avG40bWd2H" Then
        ElseIf regtext.Text = "awG40cXd2I" Then
        ElseIf regtext.Text = "axG40dYd2J" Then
        ElseIf regtext.Text = "ayG40eZd2K" Then
        ElseIf regtext.Text = "azG40fSd2L" Then
        ElseIf regtext.Text = "aaG40gSd2M" Then
        Else
            ' Reached only for a ten-character key that matches none of the listed strings; Exit
            ' Sub leaves the stored registration data untouched.
            MsgBox("The registration key you've entered is invalid. Please check the key you were sent and try again.", vbExclamation, "Invalid Key")
            Exit Sub
        End If
        MsgBox("Thank you for registering this product. Please check us out periodically online for updates and new program releases.", vbInformation, "Thank you for registering.")
        ' registered is shared state set in memory before it is written, so the rest of the
        ' program sees the change even without rereading the file.
        registered = True
        vloc = 1
        ' FilePut writes by record number, so file number 1 must already be open in random-access
        ' mode; the flag goes to record 1.
        FilePut(1, registered, vloc)
        vloc = vloc + 99
        ' vloc becomes 1 + 99 = 100, so the key text is written to record 100, separate from the
        ' flag in record 1.
        FilePut(1, regtext.Text, vloc)
        ' Inside a form, Close() is the form's own Close, so this dismisses the dialog rather than
        ' the data file opened as number 1.
        Close()
        ' The code below acts on the main form directly and assumes it exists and holds the
        ' contact being entered.
        main.b_finished.Visible = True
        ' When the first-name option is chosen, the combined name field is copied into the
        ' first-name box and focus moves to the last name.
        If main.o_first.Checked = True Then
            main.t_firstname.Text = main.t_name.Text
            main.t_lastname.Focus()
        End If
        ' When the last-name option is chosen, the name fills the last-name box, which is then
        ' disabled so only the first name is typed next.
        If main.o_last.Checked = True Then
            main.t_lastname.Text = main.t_name.Text
            main.t_lastname.Enabled = False
            main.t_firstname.Focus()
        End If
        ' The shared editing mode is set to "adding", so later save logic treats the record as a
        ' new contact.
        editing = "adding"
    End Sub

End Class
