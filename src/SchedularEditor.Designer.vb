<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedularEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedularEditor))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cancel_btn = New System.Windows.Forms.Button()
        Me.day1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.month1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.week1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.minute1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.hour1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.taskdescription1_txt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.trigger1_cmb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.phoneno1_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.recipient_lbl = New System.Windows.Forms.Label()
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.response_area = New System.Windows.Forms.RichTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.response_area)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.DateTimePicker)
        Me.Panel1.Controls.Add(Me.cancel_btn)
        Me.Panel1.Controls.Add(Me.day1_cmb)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.month1_cmb)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.week1_cmb)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.minute1_cmb)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.hour1_cmb)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.taskdescription1_txt)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.trigger1_cmb)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.countwords1_lbl)
        Me.Panel1.Controls.Add(Me.send_btn)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.senderid1_txt)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.messagetype1_cmb)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.message1_area)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.phoneno1_txt)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.recipient_lbl)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(397, 744)
        Me.Panel1.TabIndex = 0
        '
        'cancel_btn
        '
        Me.cancel_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancel_btn.Image = CType(resources.GetObject("cancel_btn.Image"), System.Drawing.Image)
        Me.cancel_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_btn.Location = New System.Drawing.Point(194, 557)
        Me.cancel_btn.Name = "cancel_btn"
        Me.cancel_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancel_btn.Size = New System.Drawing.Size(78, 40)
        Me.cancel_btn.TabIndex = 76
        Me.cancel_btn.Tag = ""
        Me.cancel_btn.Text = "Cancel"
        Me.cancel_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancel_btn.UseVisualStyleBackColor = True
        '
        'day1_cmb
        '
        Me.day1_cmb.AllowDrop = True
        Me.day1_cmb.AutoCompleteCustomSource.AddRange(New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.day1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.day1_cmb.FormattingEnabled = True
        Me.day1_cmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.day1_cmb.Location = New System.Drawing.Point(154, 515)
        Me.day1_cmb.Name = "day1_cmb"
        Me.day1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.day1_cmb.TabIndex = 75
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(140, 518)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 74
        Me.Label29.Text = ":"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 518)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 13)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "Day"
        '
        'month1_cmb
        '
        Me.month1_cmb.AllowDrop = True
        Me.month1_cmb.AutoCompleteCustomSource.AddRange(New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.month1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.month1_cmb.FormattingEnabled = True
        Me.month1_cmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.month1_cmb.Location = New System.Drawing.Point(154, 478)
        Me.month1_cmb.Name = "month1_cmb"
        Me.month1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.month1_cmb.TabIndex = 72
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(140, 481)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 13)
        Me.Label27.TabIndex = 71
        Me.Label27.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 481)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "Month"
        '
        'week1_cmb
        '
        Me.week1_cmb.AllowDrop = True
        Me.week1_cmb.AutoCompleteCustomSource.AddRange(New String() {"1", "2", "3", "4", "5", "6", "7"})
        Me.week1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.week1_cmb.FormattingEnabled = True
        Me.week1_cmb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.week1_cmb.Location = New System.Drawing.Point(154, 442)
        Me.week1_cmb.Name = "week1_cmb"
        Me.week1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.week1_cmb.TabIndex = 69
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(140, 445)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 13)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = ":"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 445)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Week"
        '
        'minute1_cmb
        '
        Me.minute1_cmb.AllowDrop = True
        Me.minute1_cmb.AutoCompleteCustomSource.AddRange(New String() {"00", "15", "30", "45"})
        Me.minute1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.minute1_cmb.FormattingEnabled = True
        Me.minute1_cmb.Items.AddRange(New Object() {"00", "15", "30", "45"})
        Me.minute1_cmb.Location = New System.Drawing.Point(154, 406)
        Me.minute1_cmb.Name = "minute1_cmb"
        Me.minute1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.minute1_cmb.TabIndex = 66
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(140, 409)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 13)
        Me.Label23.TabIndex = 65
        Me.Label23.Text = ":"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 409)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 13)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "Minute"
        '
        'hour1_cmb
        '
        Me.hour1_cmb.AllowDrop = True
        Me.hour1_cmb.AutoCompleteCustomSource.AddRange(New String() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.hour1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hour1_cmb.FormattingEnabled = True
        Me.hour1_cmb.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.hour1_cmb.Location = New System.Drawing.Point(154, 368)
        Me.hour1_cmb.Name = "hour1_cmb"
        Me.hour1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.hour1_cmb.TabIndex = 63
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(140, 371)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 13)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = ":"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 371)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Hour"
        '
        'taskdescription1_txt
        '
        Me.taskdescription1_txt.Location = New System.Drawing.Point(154, 260)
        Me.taskdescription1_txt.Name = "taskdescription1_txt"
        Me.taskdescription1_txt.Size = New System.Drawing.Size(226, 20)
        Me.taskdescription1_txt.TabIndex = 60
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(140, 335)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 335)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Send Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 299)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 299)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Trigger"
        '
        'trigger1_cmb
        '
        Me.trigger1_cmb.AllowDrop = True
        Me.trigger1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trigger1_cmb.FormattingEnabled = True
        Me.trigger1_cmb.Items.AddRange(New Object() {"Onetime", "Daily", "Weekly", "Monthly"})
        Me.trigger1_cmb.Location = New System.Drawing.Point(154, 296)
        Me.trigger1_cmb.Name = "trigger1_cmb"
        Me.trigger1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.trigger1_cmb.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(140, 263)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = ":"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 263)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Task Description"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(232, 143)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Characters left"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(201, 143)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 13)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "900"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(182, 143)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 13)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "/"
        '
        'countwords1_lbl
        '
        Me.countwords1_lbl.AutoSize = True
        Me.countwords1_lbl.Location = New System.Drawing.Point(151, 143)
        Me.countwords1_lbl.Name = "countwords1_lbl"
        Me.countwords1_lbl.Size = New System.Drawing.Size(13, 13)
        Me.countwords1_lbl.TabIndex = 46
        Me.countwords1_lbl.Text = "0"
        '
        'send_btn
        '
        Me.send_btn.Image = CType(resources.GetObject("send_btn.Image"), System.Drawing.Image)
        Me.send_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.send_btn.Location = New System.Drawing.Point(122, 557)
        Me.send_btn.Name = "send_btn"
        Me.send_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.send_btn.Size = New System.Drawing.Size(66, 40)
        Me.send_btn.TabIndex = 45
        Me.send_btn.Tag = ""
        Me.send_btn.Text = "SET"
        Me.send_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.send_btn.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(151, 234)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(214, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "*Malaysia Prefix does not support Sender ID"
        '
        'senderid1_txt
        '
        Me.senderid1_txt.Location = New System.Drawing.Point(154, 211)
        Me.senderid1_txt.Name = "senderid1_txt"
        Me.senderid1_txt.Size = New System.Drawing.Size(226, 20)
        Me.senderid1_txt.TabIndex = 43
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(138, 214)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 214)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Sender ID"
        '
        'messagetype1_cmb
        '
        Me.messagetype1_cmb.AllowDrop = True
        Me.messagetype1_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.messagetype1_cmb.FormattingEnabled = True
        Me.messagetype1_cmb.Items.AddRange(New Object() {"1 - ASCII (English, Bahasa Melayu, etc)", "2 - Unicode (Chinese, Japanese, etc)"})
        Me.messagetype1_cmb.Location = New System.Drawing.Point(154, 169)
        Me.messagetype1_cmb.Name = "messagetype1_cmb"
        Me.messagetype1_cmb.Size = New System.Drawing.Size(226, 21)
        Me.messagetype1_cmb.TabIndex = 40
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(140, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 172)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Message type"
        '
        'message1_area
        '
        Me.message1_area.Location = New System.Drawing.Point(154, 44)
        Me.message1_area.Name = "message1_area"
        Me.message1_area.Size = New System.Drawing.Size(226, 96)
        Me.message1_area.TabIndex = 37
        Me.message1_area.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(138, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Message to be sent"
        '
        'phoneno1_txt
        '
        Me.phoneno1_txt.Location = New System.Drawing.Point(154, 13)
        Me.phoneno1_txt.Name = "phoneno1_txt"
        Me.phoneno1_txt.Size = New System.Drawing.Size(226, 20)
        Me.phoneno1_txt.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(138, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = ":"
        '
        'recipient_lbl
        '
        Me.recipient_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.recipient_lbl.AutoSize = True
        Me.recipient_lbl.Location = New System.Drawing.Point(9, 16)
        Me.recipient_lbl.Name = "recipient_lbl"
        Me.recipient_lbl.Size = New System.Drawing.Size(123, 13)
        Me.recipient_lbl.TabIndex = 31
        Me.recipient_lbl.Text = "Recipient phone number"
        '
        'DateTimePicker
        '
        Me.DateTimePicker.Location = New System.Drawing.Point(154, 332)
        Me.DateTimePicker.Name = "DateTimePicker"
        Me.DateTimePicker.Size = New System.Drawing.Size(226, 20)
        Me.DateTimePicker.TabIndex = 77
        '
        'response_area
        '
        Me.response_area.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.response_area.Location = New System.Drawing.Point(7, 620)
        Me.response_area.Name = "response_area"
        Me.response_area.ReadOnly = True
        Me.response_area.Size = New System.Drawing.Size(377, 113)
        Me.response_area.TabIndex = 79
        Me.response_area.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 604)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 13)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Server Response Monitor"
        '
        'SchedularEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 739)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SchedularEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schedular Editor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents countwords1_lbl As System.Windows.Forms.Label
    Friend WithEvents send_btn As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents senderid1_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents messagetype1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents message1_area As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents phoneno1_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents recipient_lbl As System.Windows.Forms.Label
    Friend WithEvents day1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents month1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents week1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents minute1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents hour1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents taskdescription1_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents trigger1_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cancel_btn As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents response_area As System.Windows.Forms.RichTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
