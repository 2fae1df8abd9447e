''' <summary>
''' Saves a new password and the passpref choice as records 20 and 40 of file number 1, which must
''' already be open. It then shows main when FormToGoBackTo is 1, or passwordlist otherwise, and
''' resets FormToGoBackTo to 0; cancel returns the same way without writing.
''' </summary>
Public Class password

    Private Sub b_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cancel.Click
        If FormToGoBackTo = 1 Then
            main.Show()
        Else
            passwordlist.Show()
        End If
        FormToGoBackTo = 0
        Me.Close()
    End Sub

    Private Sub b_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_set.Click
        ' Blanks record 20 before the new password is written there.
        Module1.mainpassword = "                    "
        vloc = 20
        FilePut(1, Module1.mainpassword, vloc)
        Module1.mainpassword = t_password.Text
        ' If neither option is checked, passpref keeps its earlier value.
        If o_no.Checked = True Then
            passpref = False
        End If
        If o_yes.Checked = True Then
            passpref = True
        End If
        vloc = 20
        FilePut(1, Module1.mainpassword, vloc)
        vloc = vloc + 20
        FilePut(1, passpref, vloc)

        If FormToGoBackTo = 1 Then
            main.Show()
        Else
            passwordlist.Show()
        End If
        FormToGoBackTo = 0
        Me.Close()
    End Sub



    Private Sub password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
