Public Class aboutfrm

    Private Sub aboutfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        version = "Version " & My.Application.Info.Version.ToString
        l_name.Text = My.Application.Info.ProductName
        l_version.Text = version
        l_copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub b_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_ok.Click
        If FormToGoBackTo = 1 Then
            main.Show()
        Else
            passwordlist.Show()
        End If
        ' Reset to 0 so that a later opening which leaves it unset returns to passwordlist.
        FormToGoBackTo = 0
        Me.Close()
    End Sub

End Class
