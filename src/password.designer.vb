<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class password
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_password = New System.Windows.Forms.TextBox
        Me.o_yes = New System.Windows.Forms.RadioButton
        Me.b_set = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.o_no = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 94)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Here you can use password protection for this program. To use no password, select" & _
            " 'No Password'."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_password
        '
        Me.t_password.Location = New System.Drawing.Point(93, 119)
        Me.t_password.MaxLength = 20
        Me.t_password.Name = "t_password"
        Me.t_password.Size = New System.Drawing.Size(199, 20)
        Me.t_password.TabIndex = 0
        '
        'o_yes
        '
        Me.o_yes.AutoSize = True
        Me.o_yes.Checked = True
        Me.o_yes.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o_yes.Location = New System.Drawing.Point(93, 152)
        Me.o_yes.Name = "o_yes"
        Me.o_yes.Size = New System.Drawing.Size(153, 27)
        Me.o_yes.TabIndex = 1
        Me.o_yes.TabStop = True
        Me.o_yes.Text = "Password Protect"
        Me.o_yes.UseVisualStyleBackColor = True
        '
        'b_set
        '
        Me.b_set.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_set.Location = New System.Drawing.Point(93, 232)
        Me.b_set.Name = "b_set"
        Me.b_set.Size = New System.Drawing.Size(144, 23)
        Me.b_set.TabIndex = 3
        Me.b_set.Text = "Set Password"
        Me.b_set.UseVisualStyleBackColor = True
        '
        'b_cancel
        '
        Me.b_cancel.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_cancel.Location = New System.Drawing.Point(261, 232)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(101, 23)
        Me.b_cancel.TabIndex = 4
        Me.b_cancel.Text = "Cancel"
        Me.b_cancel.UseVisualStyleBackColor = True
        '
        'o_no
        '
        Me.o_no.AutoSize = True
        Me.o_no.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o_no.Location = New System.Drawing.Point(93, 185)
        Me.o_no.Name = "o_no"
        Me.o_no.Size = New System.Drawing.Size(120, 27)
        Me.o_no.TabIndex = 5
        Me.o_no.Text = "No Password"
        Me.o_no.UseVisualStyleBackColor = True
        '
        'password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.o_no)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.b_set)
        Me.Controls.Add(Me.o_yes)
        Me.Controls.Add(Me.t_password)
        Me.Controls.Add(Me.Label1)
        Me.Name = "password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSALIX ContactList - Password Settings"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_password As System.Windows.Forms.TextBox
    Friend WithEvents o_yes As System.Windows.Forms.RadioButton
    Friend WithEvents b_set As System.Windows.Forms.Button
    Friend WithEvents b_cancel As System.Windows.Forms.Button
    Friend WithEvents o_no As System.Windows.Forms.RadioButton
End Class
