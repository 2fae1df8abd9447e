<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class disclaimer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(disclaimer))
        Me.Label1 = New System.Windows.Forms.Label
        Me.r_accept = New System.Windows.Forms.RadioButton
        Me.r_decline = New System.Windows.Forms.RadioButton
        Me.b_finish = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(467, 49)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please read these terms of use and choose accept or decline to the below disclaim" & _
            "er."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r_accept
        '
        Me.r_accept.AutoSize = True
        Me.r_accept.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r_accept.Location = New System.Drawing.Point(14, 13)
        Me.r_accept.Name = "r_accept"
        Me.r_accept.Size = New System.Drawing.Size(86, 24)
        Me.r_accept.TabIndex = 1
        Me.r_accept.TabStop = True
        Me.r_accept.Text = "I accept"
        Me.r_accept.UseVisualStyleBackColor = True
        '
        'r_decline
        '
        Me.r_decline.AutoSize = True
        Me.r_decline.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r_decline.Location = New System.Drawing.Point(176, 13)
        Me.r_decline.Name = "r_decline"
        Me.r_decline.Size = New System.Drawing.Size(88, 24)
        Me.r_decline.TabIndex = 2
        Me.r_decline.TabStop = True
        Me.r_decline.Text = "I decline"
        Me.r_decline.UseVisualStyleBackColor = True
        '
        'b_finish
        '
        Me.b_finish.Location = New System.Drawing.Point(352, 15)
        Me.b_finish.Name = "b_finish"
        Me.b_finish.Size = New System.Drawing.Size(75, 23)
        Me.b_finish.TabIndex = 3
        Me.b_finish.Text = "Continue"
        Me.b_finish.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.r_accept)
        Me.Panel1.Controls.Add(Me.b_finish)
        Me.Panel1.Controls.Add(Me.r_decline)
        Me.Panel1.Location = New System.Drawing.Point(16, 264)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 51)
        Me.Panel1.TabIndex = 4
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 72)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(463, 171)
        Me.RichTextBox1.TabIndex = 5
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'disclaimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 334)
        Me.ControlBox = False
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "disclaimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "disclaimer / Terms of Use"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents r_accept As System.Windows.Forms.RadioButton
    Friend WithEvents r_decline As System.Windows.Forms.RadioButton
    Friend WithEvents b_finish As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
