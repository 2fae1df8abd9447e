<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class passwordlist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(passwordlist))
        Me.list1 = New System.Windows.Forms.ListBox
        Me.b_add = New System.Windows.Forms.Button
        Me.t_webname = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.BackToMainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.b_save = New System.Windows.Forms.Button
        Me.t_newaddress = New System.Windows.Forms.TextBox
        Me.t_username = New System.Windows.Forms.TextBox
        Me.t_password = New System.Windows.Forms.TextBox
        Me.b_exit = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.secretlist = New System.Windows.Forms.ListBox
        Me.b_edit = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'list1
        '
        Me.list1.FormattingEnabled = True
        Me.list1.Location = New System.Drawing.Point(283, 186)
        Me.list1.Name = "list1"
        Me.list1.ScrollAlwaysVisible = True
        Me.list1.Size = New System.Drawing.Size(277, 95)
        Me.list1.Sorted = True
        Me.list1.TabIndex = 3
        '
        'b_add
        '
        Me.b_add.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_add.Image = CType(resources.GetObject("b_add.Image"), System.Drawing.Image)
        Me.b_add.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_add.Location = New System.Drawing.Point(71, 131)
        Me.b_add.Margin = New System.Windows.Forms.Padding(4)
        Me.b_add.Name = "b_add"
        Me.b_add.Size = New System.Drawing.Size(101, 53)
        Me.b_add.TabIndex = 2
        Me.b_add.Text = "Add name"
        Me.b_add.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_add.UseVisualStyleBackColor = True
        Me.b_add.Visible = False
        '
        't_webname
        '
        Me.t_webname.Location = New System.Drawing.Point(22, 103)
        Me.t_webname.Margin = New System.Windows.Forms.Padding(4)
        Me.t_webname.MaxLength = 50
        Me.t_webname.Name = "t_webname"
        Me.t_webname.Size = New System.Drawing.Size(246, 20)
        Me.t_webname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 76)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(250, 23)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Begin typing a web name to store"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(135, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 26)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "www.rentavocomputercorp.com"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToMainToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.AboutToolStripMenuItem, Me.RegisterToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(575, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BackToMainToolStripMenuItem
        '
        Me.BackToMainToolStripMenuItem.Name = "BackToMainToolStripMenuItem"
        Me.BackToMainToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.BackToMainToolStripMenuItem.Text = "Back to Main"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.RegisterToolStripMenuItem.Text = "Register Program"
        Me.RegisterToolStripMenuItem.ToolTipText = "FREE VERSION"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 270)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 23)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "New Web Address:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 317)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 23)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "User Name:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 365)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 23)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Password:"
        '
        'b_save
        '
        Me.b_save.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_save.Location = New System.Drawing.Point(12, 418)
        Me.b_save.Name = "b_save"
        Me.b_save.Size = New System.Drawing.Size(160, 34)
        Me.b_save.TabIndex = 7
        Me.b_save.Text = "Save Changes"
        Me.b_save.UseVisualStyleBackColor = True
        Me.b_save.Visible = False
        '
        't_newaddress
        '
        Me.t_newaddress.Location = New System.Drawing.Point(12, 297)
        Me.t_newaddress.Margin = New System.Windows.Forms.Padding(4)
        Me.t_newaddress.MaxLength = 50
        Me.t_newaddress.Name = "t_newaddress"
        Me.t_newaddress.Size = New System.Drawing.Size(212, 20)
        Me.t_newaddress.TabIndex = 4
        '
        't_username
        '
        Me.t_username.Location = New System.Drawing.Point(12, 344)
        Me.t_username.Margin = New System.Windows.Forms.Padding(4)
        Me.t_username.MaxLength = 40
        Me.t_username.Name = "t_username"
        Me.t_username.Size = New System.Drawing.Size(212, 20)
        Me.t_username.TabIndex = 5
        '
        't_password
        '
        Me.t_password.Location = New System.Drawing.Point(12, 391)
        Me.t_password.Margin = New System.Windows.Forms.Padding(4)
        Me.t_password.MaxLength = 40
        Me.t_password.Name = "t_password"
        Me.t_password.Size = New System.Drawing.Size(212, 20)
        Me.t_password.TabIndex = 6
        '
        'b_exit
        '
        Me.b_exit.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_exit.Image = CType(resources.GetObject("b_exit.Image"), System.Drawing.Image)
        Me.b_exit.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_exit.Location = New System.Drawing.Point(475, 388)
        Me.b_exit.Margin = New System.Windows.Forms.Padding(4)
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(85, 64)
        Me.b_exit.TabIndex = 9
        Me.b_exit.Text = "Exit"
        Me.b_exit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_exit.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Location = New System.Drawing.Point(8, 200)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(211, 70)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "To keep your searches simpler, you should exclude the http://www."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Location = New System.Drawing.Point(279, 127)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(281, 56)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Click a website in this list to view or modify its information."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'secretlist
        '
        Me.secretlist.FormattingEnabled = True
        Me.secretlist.Location = New System.Drawing.Point(283, 186)
        Me.secretlist.Name = "secretlist"
        Me.secretlist.ScrollAlwaysVisible = True
        Me.secretlist.Size = New System.Drawing.Size(277, 95)
        Me.secretlist.TabIndex = 46
        '
        'b_edit
        '
        Me.b_edit.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_edit.Location = New System.Drawing.Point(283, 294)
        Me.b_edit.Name = "b_edit"
        Me.b_edit.Size = New System.Drawing.Size(75, 23)
        Me.b_edit.TabIndex = 47
        Me.b_edit.Text = "Edit"
        Me.b_edit.UseVisualStyleBackColor = True
        Me.b_edit.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 457)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(575, 22)
        Me.StatusStrip1.TabIndex = 48
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(283, 332)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(173, 79)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Please report bugs in this program so we can fix them."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passwordlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 479)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.b_edit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.b_exit)
        Me.Controls.Add(Me.t_password)
        Me.Controls.Add(Me.t_username)
        Me.Controls.Add(Me.t_newaddress)
        Me.Controls.Add(Me.b_save)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.list1)
        Me.Controls.Add(Me.b_add)
        Me.Controls.Add(Me.t_webname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.secretlist)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "passwordlist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSALIX ContactList - Password Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents list1 As System.Windows.Forms.ListBox
    Friend WithEvents b_add As System.Windows.Forms.Button
    Friend WithEvents t_webname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BackToMainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents b_save As System.Windows.Forms.Button
    Friend WithEvents t_newaddress As System.Windows.Forms.TextBox
    Friend WithEvents t_username As System.Windows.Forms.TextBox
    Friend WithEvents t_password As System.Windows.Forms.TextBox
    Friend WithEvents b_exit As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents secretlist As System.Windows.Forms.ListBox
    Friend WithEvents b_edit As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
