<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.t_name = New System.Windows.Forms.TextBox
        Me.b_add = New System.Windows.Forms.Button
        Me.o_first = New System.Windows.Forms.RadioButton
        Me.o_last = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.b_exit = New System.Windows.Forms.Button
        Me.t_firstname = New System.Windows.Forms.TextBox
        Me.t_lastname = New System.Windows.Forms.TextBox
        Me.t_number = New System.Windows.Forms.TextBox
        Me.t_additional = New System.Windows.Forms.TextBox
        Me.t_address = New System.Windows.Forms.TextBox
        Me.t_citystate = New System.Windows.Forms.TextBox
        Me.t_zip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.l_additional = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.t_email = New System.Windows.Forms.TextBox
        Me.b_finished = New System.Windows.Forms.Button
        Me.list1 = New System.Windows.Forms.ListBox
        Me.b_delnums = New System.Windows.Forms.Button
        Me.secretlist = New System.Windows.Forms.ListBox
        Me.l_email = New System.Windows.Forms.LinkLabel
        Me.b_edit = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.b_envelope = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.PasswordSetToolStripMenuItem, Me.PasswordManagerToolStripMenuItem, Me.AboutToolStripMenuItem, Me.RegisterProgramToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(749, 24)
        Me.MenuStrip1.TabIndex = 17
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'PasswordSetToolStripMenuItem
        '
        Me.PasswordSetToolStripMenuItem.Name = "PasswordSetToolStripMenuItem"
        Me.PasswordSetToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.PasswordSetToolStripMenuItem.Text = "Password Set"
        '
        'PasswordManagerToolStripMenuItem
        '
        Me.PasswordManagerToolStripMenuItem.Name = "PasswordManagerToolStripMenuItem"
        Me.PasswordManagerToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.PasswordManagerToolStripMenuItem.Text = "Password Manager"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'RegisterProgramToolStripMenuItem
        '
        Me.RegisterProgramToolStripMenuItem.Name = "RegisterProgramToolStripMenuItem"
        Me.RegisterProgramToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.RegisterProgramToolStripMenuItem.Text = "Register Program"
        Me.RegisterProgramToolStripMenuItem.ToolTipText = "This is a free version."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(184, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 26)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "www.contactlist-vendor.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 94)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Begin typing a name to store"
        '
        't_name
        '
        Me.t_name.Location = New System.Drawing.Point(33, 121)
        Me.t_name.Margin = New System.Windows.Forms.Padding(4)
        Me.t_name.MaxLength = 19
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(212, 22)
        Me.t_name.TabIndex = 0
        '
        'b_add
        '
        Me.b_add.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_add.Image = CType(resources.GetObject("b_add.Image"), System.Drawing.Image)
        Me.b_add.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_add.Location = New System.Drawing.Point(86, 151)
        Me.b_add.Margin = New System.Windows.Forms.Padding(4)
        Me.b_add.Name = "b_add"
        Me.b_add.Size = New System.Drawing.Size(102, 53)
        Me.b_add.TabIndex = 1
        Me.b_add.Text = "Add name"
        Me.b_add.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_add.UseVisualStyleBackColor = True
        Me.b_add.Visible = False
        '
        'o_first
        '
        Me.o_first.AutoSize = True
        Me.o_first.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o_first.Location = New System.Drawing.Point(28, 33)
        Me.o_first.Name = "o_first"
        Me.o_first.Size = New System.Drawing.Size(126, 22)
        Me.o_first.TabIndex = 0
        Me.o_first.Text = "First Name"
        Me.o_first.UseVisualStyleBackColor = True
        '
        'o_last
        '
        Me.o_last.AutoSize = True
        Me.o_last.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o_last.Location = New System.Drawing.Point(28, 59)
        Me.o_last.Name = "o_last"
        Me.o_last.Size = New System.Drawing.Size(116, 22)
        Me.o_last.TabIndex = 1
        Me.o_last.Text = "Last Name"
        Me.o_last.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.o_first)
        Me.GroupBox1.Controls.Add(Me.o_last)
        Me.GroupBox1.Location = New System.Drawing.Point(562, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Preference"
        '
        'b_exit
        '
        Me.b_exit.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_exit.Image = CType(resources.GetObject("b_exit.Image"), System.Drawing.Image)
        Me.b_exit.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_exit.Location = New System.Drawing.Point(647, 425)
        Me.b_exit.Margin = New System.Windows.Forms.Padding(4)
        Me.b_exit.Name = "b_exit"
        Me.b_exit.Size = New System.Drawing.Size(85, 64)
        Me.b_exit.TabIndex = 12
        Me.b_exit.Text = "Exit"
        Me.b_exit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_exit.UseVisualStyleBackColor = True
        '
        't_firstname
        '
        Me.t_firstname.Location = New System.Drawing.Point(33, 256)
        Me.t_firstname.MaxLength = 19
        Me.t_firstname.Name = "t_firstname"
        Me.t_firstname.Size = New System.Drawing.Size(164, 22)
        Me.t_firstname.TabIndex = 2
        '
        't_lastname
        '
        Me.t_lastname.Location = New System.Drawing.Point(203, 256)
        Me.t_lastname.MaxLength = 20
        Me.t_lastname.Name = "t_lastname"
        Me.t_lastname.Size = New System.Drawing.Size(164, 22)
        Me.t_lastname.TabIndex = 3
        '
        't_number
        '
        Me.t_number.Location = New System.Drawing.Point(373, 256)
        Me.t_number.MaxLength = 20
        Me.t_number.Name = "t_number"
        Me.t_number.Size = New System.Drawing.Size(164, 22)
        Me.t_number.TabIndex = 4
        '
        't_additional
        '
        Me.t_additional.AcceptsReturn = True
        Me.t_additional.Location = New System.Drawing.Point(329, 314)
        Me.t_additional.MaxLength = 180
        Me.t_additional.Multiline = True
        Me.t_additional.Name = "t_additional"
        Me.t_additional.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.t_additional.Size = New System.Drawing.Size(247, 94)
        Me.t_additional.TabIndex = 8
        '
        't_address
        '
        Me.t_address.Location = New System.Drawing.Point(33, 323)
        Me.t_address.MaxLength = 30
        Me.t_address.Name = "t_address"
        Me.t_address.Size = New System.Drawing.Size(203, 22)
        Me.t_address.TabIndex = 5
        '
        't_citystate
        '
        Me.t_citystate.Location = New System.Drawing.Point(33, 386)
        Me.t_citystate.MaxLength = 30
        Me.t_citystate.Name = "t_citystate"
        Me.t_citystate.Size = New System.Drawing.Size(203, 22)
        Me.t_citystate.TabIndex = 6
        '
        't_zip
        '
        Me.t_zip.Location = New System.Drawing.Point(242, 386)
        Me.t_zip.MaxLength = 10
        Me.t_zip.Name = "t_zip"
        Me.t_zip.Size = New System.Drawing.Size(72, 22)
        Me.t_zip.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(29, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "First Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(199, 233)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 20)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Last Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(369, 233)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 20)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Address"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 363)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 20)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "City/State"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(238, 363)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 20)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Zip"
        '
        'l_additional
        '
        Me.l_additional.AutoSize = True
        Me.l_additional.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_additional.Location = New System.Drawing.Point(325, 291)
        Me.l_additional.Name = "l_additional"
        Me.l_additional.Size = New System.Drawing.Size(211, 20)
        Me.l_additional.TabIndex = 23
        Me.l_additional.Text = "Additional Information (180)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(325, 421)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 20)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Email Address"
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(329, 444)
        Me.t_email.MaxLength = 40
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(247, 22)
        Me.t_email.TabIndex = 9
        '
        'b_finished
        '
        Me.b_finished.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_finished.Image = CType(resources.GetObject("b_finished.Image"), System.Drawing.Image)
        Me.b_finished.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_finished.Location = New System.Drawing.Point(189, 425)
        Me.b_finished.Margin = New System.Windows.Forms.Padding(4)
        Me.b_finished.Name = "b_finished"
        Me.b_finished.Size = New System.Drawing.Size(108, 64)
        Me.b_finished.TabIndex = 10
        Me.b_finished.Text = "Finished"
        Me.b_finished.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_finished.UseVisualStyleBackColor = True
        Me.b_finished.Visible = False
        '
        'list1
        '
        Me.list1.FormattingEnabled = True
        Me.list1.ItemHeight = 16
        Me.list1.Location = New System.Drawing.Point(252, 92)
        Me.list1.Name = "list1"
        Me.list1.ScrollAlwaysVisible = True
        Me.list1.Size = New System.Drawing.Size(286, 100)
        Me.list1.Sorted = True
        Me.list1.TabIndex = 15
        '
        'b_delnums
        '
        Me.b_delnums.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_delnums.Location = New System.Drawing.Point(33, 496)
        Me.b_delnums.Name = "b_delnums"
        Me.b_delnums.Size = New System.Drawing.Size(142, 23)
        Me.b_delnums.TabIndex = 14
        Me.b_delnums.Text = "Delete Saved Data"
        Me.b_delnums.UseVisualStyleBackColor = True
        '
        'secretlist
        '
        Me.secretlist.FormattingEnabled = True
        Me.secretlist.ItemHeight = 16
        Me.secretlist.Location = New System.Drawing.Point(268, 92)
        Me.secretlist.Name = "secretlist"
        Me.secretlist.ScrollAlwaysVisible = True
        Me.secretlist.Size = New System.Drawing.Size(270, 100)
        Me.secretlist.TabIndex = 26
        '
        'l_email
        '
        Me.l_email.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l_email.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_email.Location = New System.Drawing.Point(326, 469)
        Me.l_email.Name = "l_email"
        Me.l_email.Size = New System.Drawing.Size(250, 20)
        Me.l_email.TabIndex = 27
        '
        'b_edit
        '
        Me.b_edit.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_edit.Location = New System.Drawing.Point(358, 200)
        Me.b_edit.Name = "b_edit"
        Me.b_edit.Size = New System.Drawing.Size(75, 23)
        Me.b_edit.TabIndex = 3
        Me.b_edit.Text = "Edit"
        Me.b_edit.UseVisualStyleBackColor = True
        Me.b_edit.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 524)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(749, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(220, 17)
        Me.ToolStripStatusLabel1.Text = "FENSALIX ContactList - Rentavo Computer Corp."
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'b_envelope
        '
        Me.b_envelope.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_envelope.Image = CType(resources.GetObject("b_envelope.Image"), System.Drawing.Image)
        Me.b_envelope.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.b_envelope.Location = New System.Drawing.Point(562, 220)
        Me.b_envelope.Name = "b_envelope"
        Me.b_envelope.Size = New System.Drawing.Size(170, 61)
        Me.b_envelope.TabIndex = 30
        Me.b_envelope.Text = "Make envelope"
        Me.b_envelope.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.b_envelope.UseVisualStyleBackColor = True
        Me.b_envelope.Visible = False
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 546)
        Me.Controls.Add(Me.b_envelope)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.b_edit)
        Me.Controls.Add(Me.l_email)
        Me.Controls.Add(Me.b_delnums)
        Me.Controls.Add(Me.list1)
        Me.Controls.Add(Me.b_finished)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.l_additional)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.t_zip)
        Me.Controls.Add(Me.t_citystate)
        Me.Controls.Add(Me.t_address)
        Me.Controls.Add(Me.t_additional)
        Me.Controls.Add(Me.t_number)
        Me.Controls.Add(Me.t_lastname)
        Me.Controls.Add(Me.t_firstname)
        Me.Controls.Add(Me.b_exit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.b_add)
        Me.Controls.Add(Me.t_name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.secretlist)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSALIX ContactList by Rentavo Computer Corp. Copyright © 2004 - 2008"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents b_add As System.Windows.Forms.Button
    Friend WithEvents o_first As System.Windows.Forms.RadioButton
    Friend WithEvents o_last As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents b_exit As System.Windows.Forms.Button
    Friend WithEvents t_firstname As System.Windows.Forms.TextBox
    Friend WithEvents t_lastname As System.Windows.Forms.TextBox
    Friend WithEvents t_number As System.Windows.Forms.TextBox
    Friend WithEvents t_additional As System.Windows.Forms.TextBox
    Friend WithEvents t_address As System.Windows.Forms.TextBox
    Friend WithEvents t_citystate As System.Windows.Forms.TextBox
    Friend WithEvents t_zip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents l_additional As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents t_email As System.Windows.Forms.TextBox
    Friend WithEvents b_finished As System.Windows.Forms.Button
    Friend WithEvents list1 As System.Windows.Forms.ListBox
    Friend WithEvents b_delnums As System.Windows.Forms.Button
    Friend WithEvents secretlist As System.Windows.Forms.ListBox
    Friend WithEvents l_email As System.Windows.Forms.LinkLabel
    Friend WithEvents b_edit As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents RegisterProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents b_envelope As System.Windows.Forms.Button

End Class
