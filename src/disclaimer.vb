''' <summary>
''' Records the user's disclaimer choice in response when finish is clicked, 1 for accept and 2
''' otherwise, then closes the form.
''' </summary>
Public Class disclaimer

    Private Sub disclaimer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub r_decline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r_decline.CheckedChanged

    End Sub

    Private Sub b_finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_finish.Click
        If r_accept.Checked = True Then
            response = 1
        Else
            ' Anything but accept checked, including no choice at all, gives 2.
            response = 2
        End If

        Me.Close()

    End Sub
End Class
