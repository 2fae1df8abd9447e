<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutfrm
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
        Me.l_name = New System.Windows.Forms.Label
        Me.l_version = New System.Windows.Forms.Label
        Me.l_copyright = New System.Windows.Forms.Label
        Me.b_ok = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'l_name
        '
        Me.l_name.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_name.Location = New System.Drawing.Point(23, 20)
        Me.l_name.Name = "l_name"
        Me.l_name.Size = New System.Drawing.Size(339, 30)
        Me.l_name.TabIndex = 0
        Me.l_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l_version
        '
        Me.l_version.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_version.Location = New System.Drawing.Point(23, 60)
        Me.l_version.Name = "l_version"
        Me.l_version.Size = New System.Drawing.Size(339, 27)
        Me.l_version.TabIndex = 1
        Me.l_version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l_copyright
        '
        Me.l_copyright.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_copyright.Location = New System.Drawing.Point(23, 95)
        Me.l_copyright.Name = "l_copyright"
        Me.l_copyright.Size = New System.Drawing.Size(339, 27)
        Me.l_copyright.TabIndex = 2
        Me.l_copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b_ok
        '
        Me.b_ok.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_ok.Location = New System.Drawing.Point(155, 140)
        Me.b_ok.Name = "b_ok"
        Me.b_ok.Size = New System.Drawing.Size(75, 29)
        Me.b_ok.TabIndex = 3
        Me.b_ok.Text = "Ok"
        Me.b_ok.UseVisualStyleBackColor = True
        '
        'aboutfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 185)
        Me.ControlBox = False
        Me.Controls.Add(Me.b_ok)
        Me.Controls.Add(Me.l_copyright)
        Me.Controls.Add(Me.l_version)
        Me.Controls.Add(Me.l_name)
        Me.Name = "aboutfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents l_name As System.Windows.Forms.Label
    Friend WithEvents l_version As System.Windows.Forms.Label
    Friend WithEvents l_copyright As System.Windows.Forms.Label
    Friend WithEvents b_ok As System.Windows.Forms.Button
End Class
