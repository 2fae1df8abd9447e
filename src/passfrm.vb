''' <summary>
''' Compares the typed password with Module1.mainpassword, opening main on a match and ending the
''' program on the third mismatch.
''' </summary>
Public Class passfrm

    Private Sub b_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_ok.Click
        ' Static keeps the miss count across clicks.
        Static x As Integer
        If Module1.mainpassword.Trim = t_password.Text.Trim Then
            main.Show()
            Me.Close()
        Else
            Label1.Text = "             Access Denied!"
            x = x + 1
            If x = 3 Then
                End
            End If
            Label1.ForeColor = Color.Red
            t_password.Text = ""
            t_password.Focus()
        End If
    End Sub

End Class
