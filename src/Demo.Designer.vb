<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Demo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Demo))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.password_txt = New System.Windows.Forms.TextBox()
        Me.reset_btn = New System.Windows.Forms.Button()
        Me.username_txt = New System.Windows.Forms.TextBox()
        Me.set_btn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.phonebook1_btn = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.countwords1_lbl = New System.Windows.Forms.Label()
        Me.send_btn = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.senderid1_txt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.messagetype1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.message1_area = New System.Windows.Forms.RichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.phoneno1_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.recipient_lbl = New System.Windows.Forms.Label()
        Me.recipient1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.update_btn = New System.Windows.Forms.Button()
        Me.remove_btn = New System.Windows.Forms.Button()
        Me.add_btn = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.checkbalance_btn = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.phonebook2_btn = New System.Windows.Forms.Button()
        Me.send2_btn = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.senderid2_txt = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.messagetype2_cmb = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.message2_area = New System.Windows.Forms.RichTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.phoneno2_txt = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.recipient2_lbl = New System.Windows.Forms.Label()
        Me.recipient2_cmb = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.response_area = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(0, -2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(496, 476)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.password_txt)
        Me.TabPage1.Controls.Add(Me.reset_btn)
        Me.TabPage1.Controls.Add(Me.username_txt)
        Me.TabPage1.Controls.Add(Me.set_btn)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.ImageIndex = 19
        Me.TabPage1.Location = New System.Drawing.Point(4, 39)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(488, 433)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.ToolTipText = "pelneFen Account Setting"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Location = New System.Drawing.Point(0, -25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(488, 282)
        Me.Panel2.TabIndex = 10
        '
        'password_txt
        '
        Me.password_txt.Location = New System.Drawing.Point(203, 337)
        Me.password_txt.Name = "password_txt"
        Me.password_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password_txt.Size = New System.Drawing.Size(160, 20)
        Me.password_txt.TabIndex = 9
        '
        'reset_btn
        '
        Me.reset_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.reset_btn.Image = CType(resources.GetObject("reset_btn.Image"), System.Drawing.Image)
        Me.reset_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.reset_btn.Location = New System.Drawing.Point(203, 380)
        Me.reset_btn.Name = "reset_btn"
        Me.reset_btn.Size = New System.Drawing.Size(75, 42)
        Me.reset_btn.TabIndex = 8
        Me.reset_btn.Tag = ""
        Me.reset_btn.Text = "RESET"
        Me.reset_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.reset_btn.UseVisualStyleBackColor = True
        '
        'username_txt
        '
        Me.username_txt.Location = New System.Drawing.Point(203, 299)
        Me.username_txt.Name = "username_txt"
        Me.username_txt.Size = New System.Drawing.Size(160, 20)
        Me.username_txt.TabIndex = 6
        '
        'set_btn
        '
        Me.set_btn.Image = CType(resources.GetObject("set_btn.Image"), System.Drawing.Image)
        Me.set_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.set_btn.Location = New System.Drawing.Point(284, 380)
        Me.set_btn.Name = "set_btn"
        Me.set_btn.Size = New System.Drawing.Size(79, 42)
        Me.set_btn.TabIndex = 5
        Me.set_btn.Tag = ""
        Me.set_btn.Text = "SET"
        Me.set_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.set_btn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(186, 340)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = ":"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(186, 302)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 340)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 302)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Username"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 260)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "pelneFen ACCOUNT SETTING"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.phonebook1_btn)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.countwords1_lbl)
        Me.TabPage2.Controls.Add(Me.send_btn)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.senderid1_txt)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.messagetype1_cmb)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.message1_area)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.phoneno1_txt)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.recipient_lbl)
        Me.TabPage2.Controls.Add(Me.recipient1_cmb)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.ImageIndex = 20
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(488, 433)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.ToolTipText = "Send SMS"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'phonebook1_btn
        '
        Me.phonebook1_btn.Enabled = False
        Me.phonebook1_btn.Image = CType(resources.GetObject("phonebook1_btn.Image"), System.Drawing.Image)
        Me.phonebook1_btn.Location = New System.Drawing.Point(355, 69)
        Me.phonebook1_btn.Name = "phonebook1_btn"
        Me.phonebook1_btn.Size = New System.Drawing.Size(26, 23)
        Me.phonebook1_btn.TabIndex = 26
        Me.phonebook1_btn.Tag = ""
        Me.phonebook1_btn.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(233, 217)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Characters left"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(202, 217)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 13)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "900"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(183, 217)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "/"
        '
        'countwords1_lbl
        '
        Me.countwords1_lbl.AutoSize = True
        Me.countwords1_lbl.Location = New System.Drawing.Point(152, 217)
        Me.countwords1_lbl.Name = "countwords1_lbl"
        Me.countwords1_lbl.Size = New System.Drawing.Size(13, 13)
        Me.countwords1_lbl.TabIndex = 22
        Me.countwords1_lbl.Text = "0"
        '
        'send_btn
        '
        Me.send_btn.Image = CType(resources.GetObject("send_btn.Image"), System.Drawing.Image)
        Me.send_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.send_btn.Location = New System.Drawing.Point(210, 341)
        Me.send_btn.Name = "send_btn"
        Me.send_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.send_btn.Size = New System.Drawing.Size(79, 31)
        Me.send_btn.TabIndex = 21
        Me.send_btn.Tag = ""
        Me.send_btn.Text = "SEND"
        Me.send_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.send_btn.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(152, 308)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(214, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "*Malaysia Prefix does not support Sender ID"
        '
        'senderid1_txt
        '
        Me.senderid1_txt.Location = New System.Drawing.Point(155, 285)
        Me.senderid1_txt.Name = "senderid1_txt"
        Me.senderid1_txt.Size = New System.Drawing.Size(226, 20)
        Me.senderid1_txt.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(139, 288)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 288)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Sender ID"
        '
        'messagetype1_cmb
        '
        Me.messagetype1_cmb.AllowDrop = True
        Me.messagetype1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.messagetype1_cmb.FormattingEnabled = True
        Me.messagetype1_cmb.Items.AddRange(New Object() {"1 - ASCII (English, Bahasa Melayu, etc)", "2 - Unicode (Chinese, Japanese, etc)"})
        Me.messagetype1_cmb.Location = New System.Drawing.Point(155, 243)
        Me.messagetype1_cmb.Name = "messagetype1_cmb"
        Me.messagetype1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.messagetype1_cmb.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(141, 246)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 246)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Message type"
        '
        'message1_area
        '
        Me.message1_area.Location = New System.Drawing.Point(155, 118)
        Me.message1_area.Name = "message1_area"
        Me.message1_area.Size = New System.Drawing.Size(226, 96)
        Me.message1_area.TabIndex = 13
        Me.message1_area.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(139, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 118)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Message to be sent"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(152, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(330, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "*with country code prefix & separate by semicolon for multiple recipient"
        '
        'phoneno1_txt
        '
        Me.phoneno1_txt.Location = New System.Drawing.Point(155, 71)
        Me.phoneno1_txt.Name = "phoneno1_txt"
        Me.phoneno1_txt.Size = New System.Drawing.Size(194, 20)
        Me.phoneno1_txt.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(139, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = ":"
        '
        'recipient_lbl
        '
        Me.recipient_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.recipient_lbl.AutoSize = True
        Me.recipient_lbl.Location = New System.Drawing.Point(10, 74)
        Me.recipient_lbl.Name = "recipient_lbl"
        Me.recipient_lbl.Size = New System.Drawing.Size(81, 13)
        Me.recipient_lbl.TabIndex = 7
        Me.recipient_lbl.Text = "Recipient name"
        '
        'recipient1_cmb
        '
        Me.recipient1_cmb.AllowDrop = True
        Me.recipient1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recipient1_cmb.FormattingEnabled = True
        Me.recipient1_cmb.Items.AddRange(New Object() {"Name", "Phone Number", "Phonebook"})
        Me.recipient1_cmb.Location = New System.Drawing.Point(155, 38)
        Me.recipient1_cmb.Name = "recipient1_cmb"
        Me.recipient1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.recipient1_cmb.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(139, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Set recipient by selecting"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(482, 25)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "SEND SMS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Controls.Add(Me.update_btn)
        Me.TabPage3.Controls.Add(Me.remove_btn)
        Me.TabPage3.Controls.Add(Me.add_btn)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.ImageIndex = 14
        Me.TabPage3.Location = New System.Drawing.Point(4, 39)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(488, 433)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.ToolTipText = "Task Schedular"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(9, 79)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(469, 348)
        Me.DataGridView1.TabIndex = 28
        '
        'update_btn
        '
        Me.update_btn.Image = CType(resources.GetObject("update_btn.Image"), System.Drawing.Image)
        Me.update_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.update_btn.Location = New System.Drawing.Point(279, 31)
        Me.update_btn.Name = "update_btn"
        Me.update_btn.Size = New System.Drawing.Size(87, 42)
        Me.update_btn.TabIndex = 11
        Me.update_btn.Tag = ""
        Me.update_btn.Text = "UPDATE"
        Me.update_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.update_btn.UseVisualStyleBackColor = True
        '
        'remove_btn
        '
        Me.remove_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.remove_btn.Image = CType(resources.GetObject("remove_btn.Image"), System.Drawing.Image)
        Me.remove_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.remove_btn.Location = New System.Drawing.Point(84, 31)
        Me.remove_btn.Name = "remove_btn"
        Me.remove_btn.Size = New System.Drawing.Size(89, 42)
        Me.remove_btn.TabIndex = 10
        Me.remove_btn.Tag = ""
        Me.remove_btn.Text = "REMOVE"
        Me.remove_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.remove_btn.UseVisualStyleBackColor = True
        '
        'add_btn
        '
        Me.add_btn.Image = CType(resources.GetObject("add_btn.Image"), System.Drawing.Image)
        Me.add_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.add_btn.Location = New System.Drawing.Point(179, 31)
        Me.add_btn.Name = "add_btn"
        Me.add_btn.Size = New System.Drawing.Size(94, 42)
        Me.add_btn.TabIndex = 9
        Me.add_btn.Tag = ""
        Me.add_btn.Text = "ADD NEW"
        Me.add_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.add_btn.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(3, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(482, 25)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "TASK SCHEDULAR"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.checkbalance_btn)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 39)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(488, 433)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.ToolTipText = "Check Balance"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(3, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(482, 25)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "CHECK BALANCE"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'checkbalance_btn
        '
        Me.checkbalance_btn.Image = CType(resources.GetObject("checkbalance_btn.Image"), System.Drawing.Image)
        Me.checkbalance_btn.Location = New System.Drawing.Point(204, 196)
        Me.checkbalance_btn.Name = "checkbalance_btn"
        Me.checkbalance_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkbalance_btn.Size = New System.Drawing.Size(81, 82)
        Me.checkbalance_btn.TabIndex = 22
        Me.checkbalance_btn.Tag = ""
        Me.checkbalance_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.checkbalance_btn.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.phonebook2_btn)
        Me.TabPage5.Controls.Add(Me.send2_btn)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.senderid2_txt)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.messagetype2_cmb)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.message2_area)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.phoneno2_txt)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.recipient2_lbl)
        Me.TabPage5.Controls.Add(Me.recipient2_cmb)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.ImageIndex = 21
        Me.TabPage5.Location = New System.Drawing.Point(4, 39)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(488, 433)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.ToolTipText = "Request TAC"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'phonebook2_btn
        '
        Me.phonebook2_btn.Enabled = False
        Me.phonebook2_btn.Image = CType(resources.GetObject("phonebook2_btn.Image"), System.Drawing.Image)
        Me.phonebook2_btn.Location = New System.Drawing.Point(350, 73)
        Me.phonebook2_btn.Name = "phonebook2_btn"
        Me.phonebook2_btn.Size = New System.Drawing.Size(26, 23)
        Me.phonebook2_btn.TabIndex = 49
        Me.phonebook2_btn.Tag = ""
        Me.phonebook2_btn.UseVisualStyleBackColor = True
        '
        'send2_btn
        '
        Me.send2_btn.Image = CType(resources.GetObject("send2_btn.Image"), System.Drawing.Image)
        Me.send2_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.send2_btn.Location = New System.Drawing.Point(205, 325)
        Me.send2_btn.Name = "send2_btn"
        Me.send2_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.send2_btn.Size = New System.Drawing.Size(79, 31)
        Me.send2_btn.TabIndex = 44
        Me.send2_btn.Tag = ""
        Me.send2_btn.Text = "SEND"
        Me.send2_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.send2_btn.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(147, 292)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(214, 13)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "*Malaysia Prefix does not support Sender ID"
        '
        'senderid2_txt
        '
        Me.senderid2_txt.Location = New System.Drawing.Point(150, 269)
        Me.senderid2_txt.Name = "senderid2_txt"
        Me.senderid2_txt.Size = New System.Drawing.Size(226, 20)
        Me.senderid2_txt.TabIndex = 42
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(134, 272)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 41
        Me.Label30.Text = ":"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 272)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 13)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "Sender ID"
        '
        'messagetype2_cmb
        '
        Me.messagetype2_cmb.AllowDrop = True
        Me.messagetype2_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.messagetype2_cmb.FormattingEnabled = True
        Me.messagetype2_cmb.Items.AddRange(New Object() {"1 - ASCII (English, Bahasa Melayu, etc)", "2 - Unicode (Chinese, Japanese, etc)"})
        Me.messagetype2_cmb.Location = New System.Drawing.Point(150, 227)
        Me.messagetype2_cmb.Name = "messagetype2_cmb"
        Me.messagetype2_cmb.Size = New System.Drawing.Size(226, 21)
        Me.messagetype2_cmb.TabIndex = 39
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(136, 230)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = ":"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 230)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 13)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Message type"
        '
        'message2_area
        '
        Me.message2_area.Location = New System.Drawing.Point(150, 122)
        Me.message2_area.Name = "message2_area"
        Me.message2_area.Size = New System.Drawing.Size(226, 96)
        Me.message2_area.TabIndex = 36
        Me.message2_area.Text = "Please insert this code for verification : number"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(134, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 13)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Message to be sent"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(147, 98)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(330, 13)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "*with country code prefix & separate by semicolon for multiple recipient"
        '
        'phoneno2_txt
        '
        Me.phoneno2_txt.Location = New System.Drawing.Point(150, 75)
        Me.phoneno2_txt.Name = "phoneno2_txt"
        Me.phoneno2_txt.Size = New System.Drawing.Size(194, 20)
        Me.phoneno2_txt.TabIndex = 32
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(134, 78)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 13)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = ":"
        '
        'recipient2_lbl
        '
        Me.recipient2_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.recipient2_lbl.AutoSize = True
        Me.recipient2_lbl.Location = New System.Drawing.Point(5, 78)
        Me.recipient2_lbl.Name = "recipient2_lbl"
        Me.recipient2_lbl.Size = New System.Drawing.Size(81, 13)
        Me.recipient2_lbl.TabIndex = 30
        Me.recipient2_lbl.Text = "Recipient name"
        '
        'recipient2_cmb
        '
        Me.recipient2_cmb.AllowDrop = True
        Me.recipient2_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recipient2_cmb.FormattingEnabled = True
        Me.recipient2_cmb.Items.AddRange(New Object() {"Name", "Phone Number", "Phonebook"})
        Me.recipient2_cmb.Location = New System.Drawing.Point(150, 42)
        Me.recipient2_cmb.Name = "recipient2_cmb"
        Me.recipient2_cmb.Size = New System.Drawing.Size(226, 21)
        Me.recipient2_cmb.TabIndex = 29
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(134, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = ":"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 45)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(125, 13)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "Set recipient by selecting"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(482, 25)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "ONE TIME PASSWORD VERIFICATION"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "add.png")
        Me.ImageList1.Images.SetKeyName(1, "analysis.png")
        Me.ImageList1.Images.SetKeyName(2, "balance.png")
        Me.ImageList1.Images.SetKeyName(3, "calendar.png")
        Me.ImageList1.Images.SetKeyName(4, "cancel.png")
        Me.ImageList1.Images.SetKeyName(5, "edit.png")
        Me.ImageList1.Images.SetKeyName(6, "export.png")
        Me.ImageList1.Images.SetKeyName(7, "group.png")
        Me.ImageList1.Images.SetKeyName(8, "import.png")
        Me.ImageList1.Images.SetKeyName(9, "pelnefen.png")
        Me.ImageList1.Images.SetKeyName(10, "person.png")
        Me.ImageList1.Images.SetKeyName(11, "phonebook.png")
        Me.ImageList1.Images.SetKeyName(12, "remove.png")
        Me.ImageList1.Images.SetKeyName(13, "reset.png")
        Me.ImageList1.Images.SetKeyName(14, "schedular.png")
        Me.ImageList1.Images.SetKeyName(15, "search.png")
        Me.ImageList1.Images.SetKeyName(16, "select_recipient.png")
        Me.ImageList1.Images.SetKeyName(17, "send.png")
        Me.ImageList1.Images.SetKeyName(18, "set.png")
        Me.ImageList1.Images.SetKeyName(19, "setting.png")
        Me.ImageList1.Images.SetKeyName(20, "sms.png")
        Me.ImageList1.Images.SetKeyName(21, "tac.png")
        Me.ImageList1.Images.SetKeyName(22, "view.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.Controls.Add(Me.response_area)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(2, 462)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(492, 156)
        Me.Panel1.TabIndex = 1
        '
        'response_area
        '
        Me.response_area.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.response_area.Location = New System.Drawing.Point(13, 29)
        Me.response_area.Name = "response_area"
        Me.response_area.ReadOnly = True
        Me.response_area.Size = New System.Drawing.Size(469, 113)
        Me.response_area.TabIndex = 2
        Me.response_area.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Server Response Monitor"
        '
        'Demo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 617)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Demo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "pelneFen VB.net Demo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents username_txt As System.Windows.Forms.TextBox
    Friend WithEvents set_btn As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents response_area As System.Windows.Forms.RichTextBox
    Friend WithEvents reset_btn As System.Windows.Forms.Button
    Friend WithEvents password_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents recipient1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents recipient_lbl As System.Windows.Forms.Label
    Friend WithEvents message1_area As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents phoneno1_txt As System.Windows.Forms.TextBox
    Friend WithEvents messagetype1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents send_btn As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents senderid1_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents countwords1_lbl As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents phonebook1_btn As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents checkbalance_btn As System.Windows.Forms.Button
    Friend WithEvents phonebook2_btn As System.Windows.Forms.Button
    Friend WithEvents send2_btn As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents senderid2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents messagetype2_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents message2_area As System.Windows.Forms.RichTextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents phoneno2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents recipient2_lbl As System.Windows.Forms.Label
    Friend WithEvents recipient2_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents update_btn As System.Windows.Forms.Button
    Friend WithEvents remove_btn As System.Windows.Forms.Button
    Friend WithEvents add_btn As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As DataGridView
End Class
