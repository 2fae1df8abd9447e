''' <summary>
''' Loads three 25-character lines from open file number 1 into the l_from labels when the form
''' opens, and prints the envelope when asked. Clicking any l_from label opens envelope_from. Both
''' buttons close this form and show main again.
''' </summary>
Public Class FENSALIX_CL_envelope
    Inherits System.Windows.Forms.Form
    Private Sub b_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cancel.Click
        main.Show()
        Me.Close()
    End Sub

    Private Sub b_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_print.Click
        ' Buttons, Label2 and the label borders are hidden before printing, and Refresh repaints
        ' the form in that state.
        b_print.Visible = False
        b_cancel.Visible = False
        Label2.Visible = False
        l_from1.BorderStyle = BorderStyle.None

        l_from2.BorderStyle = BorderStyle.None

        l_from3.BorderStyle = BorderStyle.None

        l_to1.BorderStyle = BorderStyle.None

        l_to2.BorderStyle = BorderStyle.None

        l_to3.BorderStyle = BorderStyle.None

        Refresh()
        PageSetupDialog1.Document = PrintDocument1
        ' Printing runs only if the dialog returns OK and the copied printer settings are valid.
        If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            printenvelope.PrinterSettings = PageSetupDialog1.PrinterSettings
            If printenvelope.PrinterSettings.IsValid Then
                printenvelope.Print()
            End If
        End If
        main.Show()
        Me.Close()
    End Sub

    Private Sub FENSALIX_CL_envelope_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FileGet fills a string up to its current length, so each 25-space buffer sets the read
        ' size; offsets 45, 70 and 95 step by that same 25.
        to1 = "                         "
        to2 = "                         "
        to3 = "                         "
        vloc = 45
        FileGet(1, to1, vloc)
        vloc = 70
        FileGet(1, to2, vloc)
        vloc = 95
        FileGet(1, to3, vloc)
        l_from1.Text = to1
        l_from2.Text = to2
        l_from3.Text = to3
    End Sub

    Private Sub l_from1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l_from3.Click, l_from2.Click, l_from1.Click
        envelope_from.Show()
    End Sub
End Class
