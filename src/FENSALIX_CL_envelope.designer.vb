<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FENSALIX_CL_envelope
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENSALIX_CL_envelope))
        Me.b_cancel = New System.Windows.Forms.Button()
        Me.b_print = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.l_to3 = New System.Windows.Forms.Label()
        Me.l_to2 = New System.Windows.Forms.Label()
        Me.l_to1 = New System.Windows.Forms.Label()
        Me.l_from3 = New System.Windows.Forms.Label()
        Me.l_from2 = New System.Windows.Forms.Label()
        Me.l_from1 = New System.Windows.Forms.Label()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.printenvelope = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'b_cancel
        '
        Me.b_cancel.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_cancel.Location = New System.Drawing.Point(816, 319)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(75, 29)
        Me.b_cancel.TabIndex = 61
        Me.b_cancel.Text = "Cancel"
        Me.b_cancel.UseVisualStyleBackColor = True
        '
        'b_print
        '
        Me.b_print.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_print.Location = New System.Drawing.Point(816, 274)
        Me.b_print.Name = "b_print"
        Me.b_print.Size = New System.Drawing.Size(75, 29)
        Me.b_print.TabIndex = 60
        Me.b_print.Text = "Print"
        Me.b_print.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(825, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(68, 71)
        Me.Panel1.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 66)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Affix postage here"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l_to3
        '
        Me.l_to3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_to3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_to3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_to3.Location = New System.Drawing.Point(318, 214)
        Me.l_to3.Name = "l_to3"
        Me.l_to3.Size = New System.Drawing.Size(307, 28)
        Me.l_to3.TabIndex = 58
        '
        'l_to2
        '
        Me.l_to2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_to2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_to2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_to2.Location = New System.Drawing.Point(318, 183)
        Me.l_to2.Name = "l_to2"
        Me.l_to2.Size = New System.Drawing.Size(307, 28)
        Me.l_to2.TabIndex = 57
        '
        'l_to1
        '
        Me.l_to1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_to1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_to1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_to1.Location = New System.Drawing.Point(318, 152)
        Me.l_to1.Name = "l_to1"
        Me.l_to1.Size = New System.Drawing.Size(307, 28)
        Me.l_to1.TabIndex = 56
        '
        'l_from3
        '
        Me.l_from3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_from3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_from3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_from3.Location = New System.Drawing.Point(12, 77)
        Me.l_from3.Name = "l_from3"
        Me.l_from3.Size = New System.Drawing.Size(250, 26)
        Me.l_from3.TabIndex = 55
        '
        'l_from2
        '
        Me.l_from2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_from2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_from2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_from2.Location = New System.Drawing.Point(12, 46)
        Me.l_from2.Name = "l_from2"
        Me.l_from2.Size = New System.Drawing.Size(250, 26)
        Me.l_from2.TabIndex = 54
        '
        'l_from1
        '
        Me.l_from1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_from1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.l_from1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_from1.Location = New System.Drawing.Point(12, 15)
        Me.l_from1.Name = "l_from1"
        Me.l_from1.Size = New System.Drawing.Size(250, 26)
        Me.l_from1.TabIndex = 53
        '
        'printenvelope
        '
        Me.printenvelope.Form = Me
        Me.printenvelope.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.printenvelope.PrinterSettings = CType(resources.GetObject("printenvelope.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.printenvelope.PrintFileName = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(685, 15)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Note: On some printers, you may need to test a print on a full size paper in lan" & _
            "dscape mode, then place envelope accordingly."
        '
        'FENSALIX_CL_envelope
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(906, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.b_print)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.l_to3)
        Me.Controls.Add(Me.l_to2)
        Me.Controls.Add(Me.l_to1)
        Me.Controls.Add(Me.l_from3)
        Me.Controls.Add(Me.l_from2)
        Me.Controls.Add(Me.l_from1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FENSALIX_CL_envelope"
        Me.Text = "FENSALIX ContactList envelope maker"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_cancel As System.Windows.Forms.Button
    Friend WithEvents b_print As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents l_to3 As System.Windows.Forms.Label
    Friend WithEvents l_to2 As System.Windows.Forms.Label
    Friend WithEvents l_to1 As System.Windows.Forms.Label
    Friend WithEvents l_from3 As System.Windows.Forms.Label
    Friend WithEvents l_from2 As System.Windows.Forms.Label
    Friend WithEvents l_from1 As System.Windows.Forms.Label
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents printenvelope As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
