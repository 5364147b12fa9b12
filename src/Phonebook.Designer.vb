<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Phonebook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Phonebook))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.exportgroup_btn = New System.Windows.Forms.Button()
        Me.importgroup_btn = New System.Windows.Forms.Button()
        Me.updategroup_btn = New System.Windows.Forms.Button()
        Me.newgroup_btn = New System.Windows.Forms.Button()
        Me.removegroup_btn = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.search_btn = New System.Windows.Forms.Button()
        Me.search_cmb = New System.Windows.Forms.ComboBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.exportpersonal_btn = New System.Windows.Forms.Button()
        Me.importpersonal_btn = New System.Windows.Forms.Button()
        Me.updatepersonal_btn = New System.Windows.Forms.Button()
        Me.newpersonal_btn = New System.Windows.Forms.Button()
        Me.removepersonal_btn = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.response_area = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cancel_btn = New System.Windows.Forms.Button()
        Me.set_btn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(0, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(423, 284)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.exportgroup_btn)
        Me.TabPage1.Controls.Add(Me.importgroup_btn)
        Me.TabPage1.Controls.Add(Me.updategroup_btn)
        Me.TabPage1.Controls.Add(Me.newgroup_btn)
        Me.TabPage1.Controls.Add(Me.removegroup_btn)
        Me.TabPage1.ImageIndex = 7
        Me.TabPage1.Location = New System.Drawing.Point(4, 39)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(415, 241)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(8, 53)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(399, 182)
        Me.DataGridView1.TabIndex = 27
        '
        'exportgroup_btn
        '
        Me.exportgroup_btn.Enabled = False
        Me.exportgroup_btn.Image = CType(resources.GetObject("exportgroup_btn.Image"), System.Drawing.Image)
        Me.exportgroup_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exportgroup_btn.Location = New System.Drawing.Point(335, 6)
        Me.exportgroup_btn.Name = "exportgroup_btn"
        Me.exportgroup_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.exportgroup_btn.Size = New System.Drawing.Size(72, 40)
        Me.exportgroup_btn.TabIndex = 26
        Me.exportgroup_btn.Tag = ""
        Me.exportgroup_btn.Text = "Export"
        Me.exportgroup_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exportgroup_btn.UseVisualStyleBackColor = True
        '
        'importgroup_btn
        '
        Me.importgroup_btn.Enabled = False
        Me.importgroup_btn.Image = CType(resources.GetObject("importgroup_btn.Image"), System.Drawing.Image)
        Me.importgroup_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.importgroup_btn.Location = New System.Drawing.Point(256, 6)
        Me.importgroup_btn.Name = "importgroup_btn"
        Me.importgroup_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.importgroup_btn.Size = New System.Drawing.Size(73, 40)
        Me.importgroup_btn.TabIndex = 25
        Me.importgroup_btn.Tag = ""
        Me.importgroup_btn.Text = "Import"
        Me.importgroup_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.importgroup_btn.UseVisualStyleBackColor = True
        '
        'updategroup_btn
        '
        Me.updategroup_btn.Image = CType(resources.GetObject("updategroup_btn.Image"), System.Drawing.Image)
        Me.updategroup_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updategroup_btn.Location = New System.Drawing.Point(171, 6)
        Me.updategroup_btn.Name = "updategroup_btn"
        Me.updategroup_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.updategroup_btn.Size = New System.Drawing.Size(79, 40)
        Me.updategroup_btn.TabIndex = 24
        Me.updategroup_btn.Tag = ""
        Me.updategroup_btn.Text = "Update"
        Me.updategroup_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.updategroup_btn.UseVisualStyleBackColor = True
        '
        'newgroup_btn
        '
        Me.newgroup_btn.Image = CType(resources.GetObject("newgroup_btn.Image"), System.Drawing.Image)
        Me.newgroup_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newgroup_btn.Location = New System.Drawing.Point(100, 6)
        Me.newgroup_btn.Name = "newgroup_btn"
        Me.newgroup_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.newgroup_btn.Size = New System.Drawing.Size(65, 40)
        Me.newgroup_btn.TabIndex = 23
        Me.newgroup_btn.Tag = ""
        Me.newgroup_btn.Text = "New"
        Me.newgroup_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.newgroup_btn.UseVisualStyleBackColor = True
        '
        'removegroup_btn
        '
        Me.removegroup_btn.Image = CType(resources.GetObject("removegroup_btn.Image"), System.Drawing.Image)
        Me.removegroup_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.removegroup_btn.Location = New System.Drawing.Point(8, 6)
        Me.removegroup_btn.Name = "removegroup_btn"
        Me.removegroup_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.removegroup_btn.Size = New System.Drawing.Size(86, 40)
        Me.removegroup_btn.TabIndex = 22
        Me.removegroup_btn.Tag = ""
        Me.removegroup_btn.Text = "Remove"
        Me.removegroup_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.removegroup_btn.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.search_btn)
        Me.TabPage2.Controls.Add(Me.search_cmb)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.exportpersonal_btn)
        Me.TabPage2.Controls.Add(Me.importpersonal_btn)
        Me.TabPage2.Controls.Add(Me.updatepersonal_btn)
        Me.TabPage2.Controls.Add(Me.newpersonal_btn)
        Me.TabPage2.Controls.Add(Me.removepersonal_btn)
        Me.TabPage2.ImageIndex = 10
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(415, 241)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'search_btn
        '
        Me.search_btn.Image = CType(resources.GetObject("search_btn.Image"), System.Drawing.Image)
        Me.search_btn.Location = New System.Drawing.Point(380, 53)
        Me.search_btn.Name = "search_btn"
        Me.search_btn.Size = New System.Drawing.Size(27, 23)
        Me.search_btn.TabIndex = 34
        Me.search_btn.UseVisualStyleBackColor = True
        '
        'search_cmb
        '
        Me.search_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.search_cmb.FormattingEnabled = True
        Me.search_cmb.Location = New System.Drawing.Point(8, 53)
        Me.search_cmb.Name = "search_cmb"
        Me.search_cmb.Size = New System.Drawing.Size(366, 21)
        Me.search_cmb.TabIndex = 33
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(8, 80)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(399, 154)
        Me.DataGridView2.TabIndex = 32
        '
        'exportpersonal_btn
        '
        Me.exportpersonal_btn.Enabled = False
        Me.exportpersonal_btn.Image = CType(resources.GetObject("exportpersonal_btn.Image"), System.Drawing.Image)
        Me.exportpersonal_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exportpersonal_btn.Location = New System.Drawing.Point(335, 6)
        Me.exportpersonal_btn.Name = "exportpersonal_btn"
        Me.exportpersonal_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.exportpersonal_btn.Size = New System.Drawing.Size(72, 40)
        Me.exportpersonal_btn.TabIndex = 31
        Me.exportpersonal_btn.Tag = ""
        Me.exportpersonal_btn.Text = "Export"
        Me.exportpersonal_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.exportpersonal_btn.UseVisualStyleBackColor = True
        '
        'importpersonal_btn
        '
        Me.importpersonal_btn.Enabled = False
        Me.importpersonal_btn.Image = CType(resources.GetObject("importpersonal_btn.Image"), System.Drawing.Image)
        Me.importpersonal_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.importpersonal_btn.Location = New System.Drawing.Point(256, 6)
        Me.importpersonal_btn.Name = "importpersonal_btn"
        Me.importpersonal_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.importpersonal_btn.Size = New System.Drawing.Size(73, 40)
        Me.importpersonal_btn.TabIndex = 30
        Me.importpersonal_btn.Tag = ""
        Me.importpersonal_btn.Text = "Import"
        Me.importpersonal_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.importpersonal_btn.UseVisualStyleBackColor = True
        '
        'updatepersonal_btn
        '
        Me.updatepersonal_btn.Enabled = False
        Me.updatepersonal_btn.Image = CType(resources.GetObject("updatepersonal_btn.Image"), System.Drawing.Image)
        Me.updatepersonal_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updatepersonal_btn.Location = New System.Drawing.Point(171, 6)
        Me.updatepersonal_btn.Name = "updatepersonal_btn"
        Me.updatepersonal_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.updatepersonal_btn.Size = New System.Drawing.Size(79, 40)
        Me.updatepersonal_btn.TabIndex = 29
        Me.updatepersonal_btn.Tag = ""
        Me.updatepersonal_btn.Text = "Update"
        Me.updatepersonal_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.updatepersonal_btn.UseVisualStyleBackColor = True
        '
        'newpersonal_btn
        '
        Me.newpersonal_btn.Enabled = False
        Me.newpersonal_btn.Image = CType(resources.GetObject("newpersonal_btn.Image"), System.Drawing.Image)
        Me.newpersonal_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.newpersonal_btn.Location = New System.Drawing.Point(100, 6)
        Me.newpersonal_btn.Name = "newpersonal_btn"
        Me.newpersonal_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.newpersonal_btn.Size = New System.Drawing.Size(65, 40)
        Me.newpersonal_btn.TabIndex = 28
        Me.newpersonal_btn.Tag = ""
        Me.newpersonal_btn.Text = "New"
        Me.newpersonal_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.newpersonal_btn.UseVisualStyleBackColor = True
        '
        'removepersonal_btn
        '
        Me.removepersonal_btn.Enabled = False
        Me.removepersonal_btn.Image = CType(resources.GetObject("removepersonal_btn.Image"), System.Drawing.Image)
        Me.removepersonal_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.removepersonal_btn.Location = New System.Drawing.Point(8, 6)
        Me.removepersonal_btn.Name = "removepersonal_btn"
        Me.removepersonal_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.removepersonal_btn.Size = New System.Drawing.Size(86, 40)
        Me.removepersonal_btn.TabIndex = 27
        Me.removepersonal_btn.Tag = ""
        Me.removepersonal_btn.Text = "Remove"
        Me.removepersonal_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.removepersonal_btn.UseVisualStyleBackColor = True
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
        'response_area
        '
        Me.response_area.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.response_area.Location = New System.Drawing.Point(4, 359)
        Me.response_area.Name = "response_area"
        Me.response_area.ReadOnly = True
        Me.response_area.Size = New System.Drawing.Size(411, 113)
        Me.response_area.TabIndex = 2
        Me.response_area.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 343)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Server Response Monitor"
        '
        'cancel_btn
        '
        Me.cancel_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancel_btn.Image = CType(resources.GetObject("cancel_btn.Image"), System.Drawing.Image)
        Me.cancel_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_btn.Location = New System.Drawing.Point(206, 13)
        Me.cancel_btn.Name = "cancel_btn"
        Me.cancel_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancel_btn.Size = New System.Drawing.Size(78, 40)
        Me.cancel_btn.TabIndex = 30
        Me.cancel_btn.Tag = ""
        Me.cancel_btn.Text = "Cancel"
        Me.cancel_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancel_btn.UseVisualStyleBackColor = True
        '
        'set_btn
        '
        Me.set_btn.Image = CType(resources.GetObject("set_btn.Image"), System.Drawing.Image)
        Me.set_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.set_btn.Location = New System.Drawing.Point(143, 13)
        Me.set_btn.Name = "set_btn"
        Me.set_btn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.set_btn.Size = New System.Drawing.Size(57, 40)
        Me.set_btn.TabIndex = 29
        Me.set_btn.Tag = ""
        Me.set_btn.Text = "Set"
        Me.set_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.set_btn.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel2.Controls.Add(Me.response_area)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.cancel_btn)
        Me.Panel2.Controls.Add(Me.set_btn)
        Me.Panel2.Location = New System.Drawing.Point(1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(423, 483)
        Me.Panel2.TabIndex = 3
        '
        'Phonebook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 476)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Phonebook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Phonebook"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents response_area As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents removegroup_btn As System.Windows.Forms.Button
    Friend WithEvents exportgroup_btn As System.Windows.Forms.Button
    Friend WithEvents importgroup_btn As System.Windows.Forms.Button
    Friend WithEvents updategroup_btn As System.Windows.Forms.Button
    Friend WithEvents newgroup_btn As System.Windows.Forms.Button
    Friend WithEvents exportpersonal_btn As System.Windows.Forms.Button
    Friend WithEvents importpersonal_btn As System.Windows.Forms.Button
    Friend WithEvents updatepersonal_btn As System.Windows.Forms.Button
    Friend WithEvents newpersonal_btn As System.Windows.Forms.Button
    Friend WithEvents removepersonal_btn As System.Windows.Forms.Button
    Friend WithEvents cancel_btn As System.Windows.Forms.Button
    Friend WithEvents set_btn As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents search_btn As System.Windows.Forms.Button
    Friend WithEvents search_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
End Class
