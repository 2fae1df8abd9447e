''' <summary>
''' Edits the three return-address lines for the envelope form, kept in open file number 1 at
''' positions 45, 70 and 95. On load, each position is read into shared string variables and shown
''' in the text boxes. Save copies the boxes to the envelope labels, blanks all three slots, then
''' writes the new text. The no-return button clears the labels and blanks the slots, and cancel
''' just closes. File 1 must already be open before this form loads.
''' </summary>
Public Class envelope_from

    Private Sub b_noreturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_noreturn.Click


        FENSALIX_CL_envelope.l_from1.Text = ""
        FENSALIX_CL_envelope.l_from2.Text = ""
        FENSALIX_CL_envelope.l_from3.Text = ""

        ' The positions sit 25 apart (45, 70, 95), matching the 25-space blanks, so each write
        ' covers one slot. The labels are emptied too, so the envelope shows no sender.
        vloc = 45
        to1 = "                         "
        to2 = "                         "
        to3 = "                         "
        FilePut(1, to1, vloc)
        vloc = 70
        FilePut(1, to2, vloc)
        vloc = 95
        FilePut(1, to3, vloc)
        Me.Close()
    End Sub

    Private Sub b_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save.Click
        FENSALIX_CL_envelope.l_from1.Text = t_from1.Text
        FENSALIX_CL_envelope.l_from2.Text = t_from2.Text
        FENSALIX_CL_envelope.l_from3.Text = t_from3.Text
        'erase out the old info in the from fields before writing the new
        vloc = 45
        to1 = "                         "
        to2 = "                         "
        to3 = "                         "
        FilePut(1, to1, vloc)
        vloc = 70
        FilePut(1, to2, vloc)
        vloc = 95
        FilePut(1, to3, vloc)


        to1 = t_from1.Text
        to2 = t_from2.Text
        to3 = t_from3.Text
        vloc = 45
        FilePut(1, to1, vloc)
        vloc = 70
        FilePut(1, to2, vloc)
        vloc = 95
        FilePut(1, to3, vloc)
        Me.Close()
        
    End Sub

    ''' <summary>
    ''' Leaves both the file and the envelope labels unchanged.
    ''' </summary>
    Private Sub b_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cancel.Click
        Me.Close()
    End Sub

    Private Sub envelope_from_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each buffer starts as 25 spaces, the same width as one slot.
        to1 = "                         "
        to2 = "                         "
        to3 = "                         "
        vloc = 45
        FileGet(1, to1, vloc)
        vloc = 70
        FileGet(1, to2, vloc)
        vloc = 95
        FileGet(1, to3, vloc)

        ' The text boxes show the slots as read, trailing padding included.
        t_from1.Text = to1
        t_from2.Text = to2
        t_from3.Text = to3

    End Sub

    ''' <summary>
    ''' Clicking trims the padding left from the fixed-width slot, so typing continues right after
    ''' the real text.
    ''' </summary>
    Private Sub t_from1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_from1.Click
        t_from1.Text = t_from1.Text.Trim()
    End Sub

    Private Sub t_from2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_from2.Click
        t_from2.Text = t_from2.Text.Trim()
    End Sub

    Private Sub t_from3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_from3.Click
        t_from3.Text = t_from3.Text.Trim()
    End Sub
End Class
