<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FENSALIX_CL_register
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENSALIX_CL_register))
        Me.B_PAYPAL = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.regtext = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.b_ok = New System.Windows.Forms.Button()
        Me.b_exit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'B_PAYPAL
        '
        Me.B_PAYPAL.Image = CType(resources.GetObject("B_PAYPAL.Image"), System.Drawing.Image)
        Me.B_PAYPAL.Location = New System.Drawing.Point(163, 176)
        Me.B_PAYPAL.Name = "B_PAYPAL"
        Me.B_PAYPAL.Size = New System.Drawing.Size(150, 55)
        Me.B_PAYPAL.TabIndex = 2
        Me.B_PAYPAL.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(453, 164)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'regtext
        '
        Me.regtext.Location = New System.Drawing.Point(55, 267)
        Me.regtext.MaxLength = 10
        Me.regtext.Name = "regtext"
        Me.regtext.Size = New System.Drawing.Size(140, 20)
        Me.regtext.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Registration Key:"
        '
        'b_ok
        '
        Me.b_ok.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_ok.Location = New System.Drawing.Point(201, 258)
        Me.b_ok.Name = "b_ok"
        Me.b_ok.Size = New System.Drawing.Size(75, 29)
        Me.b_ok.TabIndex = 1
        Me.b_ok.Text = "Ok"
        Me.b_ok.UseVisualStyleBackColor = True
        '
        'b_exit
        '
        Me.b_exit.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_exit.Image = CType(resources.GetObject("b_exit.Image"), System.Drawing.Image)
        Me.b_exit.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_exit.Location = New System.Drawing.Point(379, 223)
        Me.b_exit.Margin = New System.Windows.Forms.Padding(4)
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(85, 64)
        Me.b_exit.TabIndex = 3
        Me.b_exit.Text = "Exit"
        Me.b_exit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_exit.UseVisualStyleBackColor = True
        '
        'FENSALIX_CL_register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.b_exit)
        Me.Controls.Add(Me.b_ok)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.regtext)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_PAYPAL)
        Me.Name = "FENSALIX_CL_register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSALIX ContactList Registration $3.00"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_PAYPAL As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents regtext As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents b_ok As System.Windows.Forms.Button
    Friend WithEvents b_exit As System.Windows.Forms.Button
End Class
