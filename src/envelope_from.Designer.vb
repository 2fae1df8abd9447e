<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class envelope_from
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
        Me.b_noreturn = New System.Windows.Forms.Button
        Me.b_save = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.t_from1 = New System.Windows.Forms.TextBox
        Me.t_from2 = New System.Windows.Forms.TextBox
        Me.t_from3 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 20)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "From:"
        '
        'b_noreturn
        '
        Me.b_noreturn.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_noreturn.Location = New System.Drawing.Point(30, 147)
        Me.b_noreturn.Name = "b_noreturn"
        Me.b_noreturn.Size = New System.Drawing.Size(150, 29)
        Me.b_noreturn.TabIndex = 3
        Me.b_noreturn.Text = "No return address"
        Me.b_noreturn.UseVisualStyleBackColor = True
        '
        'b_save
        '
        Me.b_save.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_save.Location = New System.Drawing.Point(30, 182)
        Me.b_save.Name = "b_save"
        Me.b_save.Size = New System.Drawing.Size(150, 29)
        Me.b_save.TabIndex = 4
        Me.b_save.Text = "Save address"
        Me.b_save.UseVisualStyleBackColor = True
        '
        'b_cancel
        '
        Me.b_cancel.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_cancel.Location = New System.Drawing.Point(227, 225)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(78, 29)
        Me.b_cancel.TabIndex = 5
        Me.b_cancel.Text = "Cancel"
        Me.b_cancel.UseVisualStyleBackColor = True
        '
        't_from1
        '
        Me.t_from1.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_from1.Location = New System.Drawing.Point(30, 42)
        Me.t_from1.MaxLength = 25
        Me.t_from1.Name = "t_from1"
        Me.t_from1.Size = New System.Drawing.Size(250, 29)
        Me.t_from1.TabIndex = 0
        '
        't_from2
        '
        Me.t_from2.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_from2.Location = New System.Drawing.Point(30, 77)
        Me.t_from2.MaxLength = 25
        Me.t_from2.Name = "t_from2"
        Me.t_from2.Size = New System.Drawing.Size(250, 29)
        Me.t_from2.TabIndex = 1
        '
        't_from3
        '
        Me.t_from3.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_from3.Location = New System.Drawing.Point(30, 112)
        Me.t_from3.MaxLength = 25
        Me.t_from3.Name = "t_from3"
        Me.t_from3.Size = New System.Drawing.Size(250, 29)
        Me.t_from3.TabIndex = 2
        '
        'envelope_from
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.t_from3)
        Me.Controls.Add(Me.t_from2)
        Me.Controls.Add(Me.t_from1)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.b_save)
        Me.Controls.Add(Me.b_noreturn)
        Me.Controls.Add(Me.Label1)
        Me.Name = "envelope_from"
        Me.Text = "Mail from:"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents b_noreturn As System.Windows.Forms.Button
    Friend WithEvents b_save As System.Windows.Forms.Button
    Friend WithEvents b_cancel As System.Windows.Forms.Button
    Friend WithEvents t_from1 As System.Windows.Forms.TextBox
    Friend WithEvents t_from2 As System.Windows.Forms.TextBox
    Friend WithEvents t_from3 As System.Windows.Forms.TextBox
End Class
