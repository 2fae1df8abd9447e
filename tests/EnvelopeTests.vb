''' <summary>
''' Tests the envelope window opened from main. OpenEnvelope seeds one contact and a return address,
''' selects the contact and opens the envelope. The tests then check the printed lines, the print
''' path and the return-address editor, which writes three 25-byte fields at bytes 45, 70 and 95 of
''' the data file.
''' </summary>
Public Class EnvelopeTests

    Private Shared Function OpenEnvelope() As ZaldeLio.FENSALIX_CL_envelope
        Header(1)
        ' The return address lines go at bytes 45, 70 and 95, each 25 bytes wide, as Header lays
        ' them out.
        Put("ContactList_data.dat", 45, "Ann Sender", 70, "1 Post Rd", 95, "Hometown, OH 44101")
        Contact(0, "Bob", "Jones", "555-0100", "2 Main St", "Springfield, IL", "62702")
        Dim main = StartMain()
        ' Typing the first name selects the only contact, so the envelope has an addressee.
        main.t_name.Text = "Bob"
        main.b_envelope.PerformClick()
        Application.DoEvents()
        Return Forms.FENSALIX_CL_envelope
    End Function

    Private Shared Function Lines(ParamArray labels() As Control) As String()
        Return labels.Select(Function(label) label.Text.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub EnvelopeShowsTheContactToAndTheStoredFromAndCancelReturns()
        Run(Sub()
                Dim envelope = OpenEnvelope()
                Assert.False(Forms.main.Visible)
                ' The third line joins city/state and zip with a comma and a space.
                Assert.Equal({"Bob Jones", "2 Main St", "Springfield, IL, 62702"}, Lines(envelope.l_to1, envelope.l_to2, envelope.l_to3))
                Assert.Equal({"Ann Sender", "1 Post Rd", "Hometown, OH 44101"}, Lines(envelope.l_from1, envelope.l_from2, envelope.l_from3))
                envelope.b_cancel.PerformClick()
                Assert.True(Forms.main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintHidesTheButtonsAndBordersThenReturnsToMain()
        Run(Sub()
                Dim envelope = OpenEnvelope()
                Dim shown As Boolean() = Nothing
                Answer(Sub() envelope.b_print.PerformClick(),
                       Sub(f)
                           ' This is captured while the print dialog is open. By then the buttons
                           ' and Label2 are hidden and the address labels have no border, so they
                           ' cannot appear on the printed image.
                           shown = {envelope.b_print.Visible, envelope.b_cancel.Visible, envelope.Label2.Visible, envelope.l_to1.BorderStyle <> BorderStyle.None}
                           ' Cancelling the print dialog must still return to main and dispose the
                           ' envelope.
                           f.DialogResult = DialogResult.Cancel
                       End Sub)
                Assert.Equal({False, False, False, False}, shown)
                Assert.True(Forms.main.Visible)
                Assert.True(envelope.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturnAddressIsSavedBlankedOrLeftAsItWas()
        Run(Sub()
                Dim envelope = OpenEnvelope()
                ' Labels have no PerformClick, so Control.OnClick is called through reflection to
                ' raise the click.
                Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                onClick.Invoke(envelope.l_from2, {EventArgs.Empty})
                Dim from = Forms.envelope_from
                Assert.Equal({"Ann Sender", "1 Post Rd", "Hometown, OH 44101"}, Lines(from.t_from1, from.t_from2, from.t_from3))
                from.t_from1.Text = "Cal Writer"
                ' Cancel must discard the edit and leave the label as it was.
                from.b_cancel.PerformClick()
                Assert.Equal("Ann Sender", envelope.l_from1.Text.Trim())
                onClick.Invoke(envelope.l_from1, {EventArgs.Empty})
                Forms.envelope_from.t_from1.Text = "Cal Writer"
                Forms.envelope_from.t_from2.Text = "3 Oak Ln"
                Forms.envelope_from.t_from3.Text = "Lakeside, MI"
                ' Save updates the labels and writes all three lines into the data file.
                Forms.envelope_from.b_save.PerformClick()
                Assert.Equal({"Cal Writer", "3 Oak Ln", "Lakeside, MI"}, Lines(envelope.l_from1, envelope.l_from2, envelope.l_from3))
                Dim data = Ended()
                Assert.Equal({"Cal Writer", "3 Oak Ln", "Lakeside, MI"}, {Text(data, 45, 25), Text(data, 70, 25), Text(data, 95, 25)})
                ' OpenEnvelope rewrites the header, so the original return address is stored again
                ' before No Return is tried.
                envelope = OpenEnvelope()
                onClick.Invoke(envelope.l_from3, {EventArgs.Empty})
                Forms.envelope_from.b_noreturn.PerformClick()
                Assert.Equal({"", "", ""}, Lines(envelope.l_from1, envelope.l_from2, envelope.l_from3))
                data = Ended()
                ' The blanked lines are stored as spaces, which trim to empty.
                Assert.Equal({"", "", ""}, {Text(data, 45, 25), Text(data, 70, 25), Text(data, 95, 25)})
            End Sub)
    End Sub
End Class
