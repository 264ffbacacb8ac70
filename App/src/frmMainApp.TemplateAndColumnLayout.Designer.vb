Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTemplateAndColumnLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainApp))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label20 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label21 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblControlTypeCaption As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(7, 140)
        Label19.Name = "lblCustom1"
        Label19.Size = New System.Drawing.Size(80, 13)
        Label19.TabIndex = 42
        Label19.Tag = ""
        Label19.Text = "Custom value 1"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(7, 190)
        Label20.Name = "lblSnippet1"
        Label20.Size = New System.Drawing.Size(52, 13)
        Label20.TabIndex = 52
        Label20.Tag = ""
        Label20.Text = "Snippet 1"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(10, 277)
        Label21.Name = "lblSnippet2"
        Label21.Size = New System.Drawing.Size(52, 13)
        Label21.TabIndex = 54
        Label21.Tag = ""
        Label21.Text = "Snippet 2"
        '
        'lblControlTypeCaption
        '
        lblControlTypeCaption.AutoSize = True
        lblControlTypeCaption.Location = New System.Drawing.Point(11, 8)
        lblControlTypeCaption.Name = "lblControlType"
        lblControlTypeCaption.Size = New System.Drawing.Size(67, 13)
        lblControlTypeCaption.TabIndex = 204
        lblControlTypeCaption.Tag = ""
        lblControlTypeCaption.Text = "Control Type"
        '
        'tvwTemplateLO
        '
        Me.tvwTemplateLO.AllowDrop = True
        Me.tvwTemplateLO.ImageIndex = 0
        Me.tvwTemplateLO.ImageList = Me.ImageList
        Me.tvwTemplateLO.Location = New System.Drawing.Point(5, 14)
        Me.tvwTemplateLO.Name = "tvwTemplateLO"
        Me.tvwTemplateLO.SelectedImageIndex = 5
        Me.tvwTemplateLO.Size = New System.Drawing.Size(257, 378)
        Me.tvwTemplateLO.TabIndex = 0
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "msenv_13.ico")
        Me.ImageList.Images.SetKeyName(1, "app_data")
        Me.ImageList.Images.SetKeyName(2, "field")
        Me.ImageList.Images.SetKeyName(3, "server")
        Me.ImageList.Images.SetKeyName(4, "table")
        Me.ImageList.Images.SetKeyName(5, "templatelayout")
        Me.ImageList.Images.SetKeyName(6, "section")
        Me.ImageList.Images.SetKeyName(7, "textfield_key.png")
        Me.ImageList.Images.SetKeyName(8, "key")
        Me.ImageList.Images.SetKeyName(9, "textfield")
        Me.ImageList.Images.SetKeyName(10, "script")
        Me.ImageList.Images.SetKeyName(11, "1tomany")
        Me.ImageList.Images.SetKeyName(12, "view")
        Me.ImageList.Images.SetKeyName(13, "1toOne")
        '
        'tabLayout
        '
        Me.tabLayout.Controls.Add(Me.TabPage1)
        Me.tabLayout.Controls.Add(Me.TabPage2)
        Me.tabLayout.Controls.Add(Me.TabPage3)
        Me.tabLayout.Controls.Add(Me.tabDBSettings)
        Me.tabLayout.Location = New System.Drawing.Point(7, 31)
        Me.tabLayout.Name = "tabLayout"
        Me.tabLayout.SelectedIndex = 0
        Me.tabLayout.Size = New System.Drawing.Size(1067, 690)
        Me.tabLayout.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlDetail)
        Me.TabPage1.Controls.Add(Me.SectionsPanel)
        Me.TabPage1.Controls.Add(Me.pnlRoot)
        Me.TabPage1.Controls.Add(Me.tvwTemplateLO)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1059, 664)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Template Layout"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.Label149)
        Me.pnlDetail.Controls.Add(Me.txtScriptLogic)
        Me.pnlDetail.Controls.Add(Me.Label6)
        Me.pnlDetail.Controls.Add(Me.chkOr)
        Me.pnlDetail.Controls.Add(Me.chkIsEmpty)
        Me.pnlDetail.Controls.Add(Me.dgvConditions)
        Me.pnlDetail.Controls.Add(Me.Label56)
        Me.pnlDetail.Controls.Add(Me.cboLevel)
        Me.pnlDetail.Controls.Add(Me.Label42)
        Me.pnlDetail.Controls.Add(Me.cboFieldType)
        Me.pnlDetail.Controls.Add(Me.Label22)
        Me.pnlDetail.Controls.Add(Me.cboDataTypes)
        Me.pnlDetail.Controls.Add(Me.lblTemplate)
        Me.pnlDetail.Controls.Add(Me.txtDetailTemplate)
        Me.pnlDetail.Controls.Add(Me.Label7)
        Me.pnlDetail.Controls.Add(Me.txtDetailType)
        Me.pnlDetail.Controls.Add(Me.Label59)
        Me.pnlDetail.Controls.Add(Me.cboNextStep)
        Me.pnlDetail.Location = New System.Drawing.Point(269, 24)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(774, 586)
        Me.pnlDetail.TabIndex = 20
        Me.pnlDetail.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(9, 299)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(51, 13)
        Me.Label149.TabIndex = 30
        Me.Label149.Text = "Template"
        '
        'txtScriptLogic
        '
        Me.txtScriptLogic.AcceptsReturn = True
        Me.txtScriptLogic.AcceptsTab = True
        Me.txtScriptLogic.Location = New System.Drawing.Point(6, 265)
        Me.txtScriptLogic.Multiline = True
        Me.txtScriptLogic.Name = "txtScriptLogic"
        Me.txtScriptLogic.Size = New System.Drawing.Size(755, 33)
        Me.txtScriptLogic.TabIndex = 29
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Conditions"
        '
        'chkOr
        '
        Me.chkOr.AutoSize = True
        Me.chkOr.Location = New System.Drawing.Point(315, 55)
        Me.chkOr.Name = "chkOr"
        Me.chkOr.Size = New System.Drawing.Size(42, 17)
        Me.chkOr.TabIndex = 27
        Me.chkOr.Text = "OR"
        Me.chkOr.UseVisualStyleBackColor = True
        '
        'chkIsEmpty
        '
        Me.chkIsEmpty.AutoSize = True
        Me.chkIsEmpty.Location = New System.Drawing.Point(315, 78)
        Me.chkIsEmpty.Name = "chkIsEmpty"
        Me.chkIsEmpty.Size = New System.Drawing.Size(90, 17)
        Me.chkIsEmpty.TabIndex = 26
        Me.chkIsEmpty.Text = "Empty Output"
        Me.chkIsEmpty.UseVisualStyleBackColor = True
        '
        'dgvConditions
        '
        Me.dgvConditions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvConditions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvConditions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvConditions.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvConditions.Location = New System.Drawing.Point(4, 116)
        Me.dgvConditions.Name = "dgvConditions"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvConditions.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvConditions.RowHeadersWidth = 25
        Me.dgvConditions.RowTemplate.Height = 18
        Me.dgvConditions.Size = New System.Drawing.Size(752, 124)
        Me.dgvConditions.TabIndex = 25
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(9, 7)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 13)
        Me.Label56.TabIndex = 21
        Me.Label56.Text = "Level"
        '
        'cboLevel
        '
        Me.cboLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLevel.FormattingEnabled = True
        Me.cboLevel.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cboLevel.Location = New System.Drawing.Point(95, 3)
        Me.cboLevel.Name = "cboLevel"
        Me.cboLevel.Size = New System.Drawing.Size(77, 21)
        Me.cboLevel.TabIndex = 20
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(9, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "Field type"
        '
        'cboFieldType
        '
        Me.cboFieldType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldType.FormattingEnabled = True
        Me.cboFieldType.Items.AddRange(New Object() {"All fields", "All fields except primary keys", "Primary keys only", "Foreign keys only", "Associations", "Virtual fields"})
        Me.cboFieldType.Location = New System.Drawing.Point(95, 74)
        Me.cboFieldType.Name = "cboFieldType"
        Me.cboFieldType.Size = New System.Drawing.Size(201, 21)
        Me.cboFieldType.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Data type"
        '
        'cboDataTypes
        '
        Me.cboDataTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDataTypes.FormattingEnabled = True
        Me.cboDataTypes.Items.AddRange(New Object() {"Any Data Type", "String Types", "Integer Types", "Decimal Type", "Date Types", "Currency Types", "bigint", "bit", "binary", "char", "datetime", "decimal", "image", "float", "int", "money", "nchar", "ntext", "numeric", "nvarchar", "real", "uniqueidentifier", "smalldatetime", "smallint", "smallmoney", "sql_variant", "timestamp", "text", "tinyint", "varbinary", "varchar", "xml"})
        Me.cboDataTypes.Location = New System.Drawing.Point(95, 50)
        Me.cboDataTypes.Name = "cboDataTypes"
        Me.cboDataTypes.Size = New System.Drawing.Size(201, 21)
        Me.cboDataTypes.TabIndex = 1
        '
        'lblTemplate
        '
        Me.lblTemplate.AutoSize = True
        Me.lblTemplate.Location = New System.Drawing.Point(10, 248)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(94, 13)
        Me.lblTemplate.TabIndex = 10
        Me.lblTemplate.Text = "Python Expression"
        '
        'txtDetailTemplate
        '
        Me.txtDetailTemplate.AcceptsReturn = True
        Me.txtDetailTemplate.AcceptsTab = True
        Me.txtDetailTemplate.Location = New System.Drawing.Point(4, 317)
        Me.txtDetailTemplate.Multiline = True
        Me.txtDetailTemplate.Name = "txtDetailTemplate"
        Me.txtDetailTemplate.Size = New System.Drawing.Size(755, 260)
        Me.txtDetailTemplate.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Description"
        '
        'txtDetailType
        '
        Me.txtDetailType.Location = New System.Drawing.Point(95, 28)
        Me.txtDetailType.Name = "txtDetailType"
        Me.txtDetailType.Size = New System.Drawing.Size(226, 20)
        Me.txtDetailType.TabIndex = 0
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(13, 30)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(54, 13)
        Me.Label59.TabIndex = 23
        Me.Label59.Text = "Next Step"
        Me.Label59.Visible = False
        '
        'cboNextStep
        '
        Me.cboNextStep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNextStep.FormattingEnabled = True
        Me.cboNextStep.Items.AddRange(New Object() {"Process next level (if any)", "Process next level, increase Ordinal", "Process next field", "Proceed to next section"})
        Me.cboNextStep.Location = New System.Drawing.Point(97, 28)
        Me.cboNextStep.Name = "cboNextStep"
        Me.cboNextStep.Size = New System.Drawing.Size(151, 21)
        Me.cboNextStep.TabIndex = 22
        Me.cboNextStep.Visible = False
        '
        'SectionsPanel
        '
        Me.SectionsPanel.Controls.Add(Me.Label144)
        Me.SectionsPanel.Controls.Add(Me.dgvSecConditions)
        Me.SectionsPanel.Controls.Add(Me.Label5)
        Me.SectionsPanel.Controls.Add(Me.txtSectionDetail)
        Me.SectionsPanel.Controls.Add(Me.Label1)
        Me.SectionsPanel.Controls.Add(Me.txtPostSection)
        Me.SectionsPanel.Controls.Add(Me.lblPreSection)
        Me.SectionsPanel.Controls.Add(Me.txtPreSection)
        Me.SectionsPanel.Controls.Add(Me.lblDescription)
        Me.SectionsPanel.Controls.Add(Me.txtDescription)
        Me.SectionsPanel.Location = New System.Drawing.Point(268, 9)
        Me.SectionsPanel.Name = "SectionsPanel"
        Me.SectionsPanel.Size = New System.Drawing.Size(760, 570)
        Me.SectionsPanel.TabIndex = 2
        Me.SectionsPanel.Visible = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(10, 431)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(103, 13)
        Me.Label144.TabIndex = 27
        Me.Label144.Text = "Template Conditions"
        '
        'dgvSecConditions
        '
        Me.dgvSecConditions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSecConditions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSecConditions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSecConditions.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSecConditions.Location = New System.Drawing.Point(5, 453)
        Me.dgvSecConditions.Name = "dgvSecConditions"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSecConditions.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvSecConditions.RowHeadersWidth = 25
        Me.dgvSecConditions.RowTemplate.Height = 18
        Me.dgvSecConditions.Size = New System.Drawing.Size(701, 90)
        Me.dgvSecConditions.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Section Detail"
        '
        'txtSectionDetail
        '
        Me.txtSectionDetail.AcceptsReturn = True
        Me.txtSectionDetail.AcceptsTab = True
        Me.txtSectionDetail.Location = New System.Drawing.Point(5, 208)
        Me.txtSectionDetail.Multiline = True
        Me.txtSectionDetail.Name = "txtSectionDetail"
        Me.txtSectionDetail.Size = New System.Drawing.Size(728, 121)
        Me.txtSectionDetail.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 342)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Post Section  Template"
        '
        'txtPostSection
        '
        Me.txtPostSection.AcceptsReturn = True
        Me.txtPostSection.AcceptsTab = True
        Me.txtPostSection.Location = New System.Drawing.Point(5, 369)
        Me.txtPostSection.Multiline = True
        Me.txtPostSection.Name = "txtPostSection"
        Me.txtPostSection.Size = New System.Drawing.Size(728, 60)
        Me.txtPostSection.TabIndex = 4
        '
        'lblPreSection
        '
        Me.lblPreSection.AutoSize = True
        Me.lblPreSection.Location = New System.Drawing.Point(13, 39)
        Me.lblPreSection.Name = "lblPreSection"
        Me.lblPreSection.Size = New System.Drawing.Size(112, 13)
        Me.lblPreSection.TabIndex = 3
        Me.lblPreSection.Text = "Pre Section  Template"
        '
        'txtPreSection
        '
        Me.txtPreSection.AcceptsReturn = True
        Me.txtPreSection.AcceptsTab = True
        Me.txtPreSection.Location = New System.Drawing.Point(5, 55)
        Me.txtPreSection.Multiline = True
        Me.txtPreSection.Name = "txtPreSection"
        Me.txtPreSection.Size = New System.Drawing.Size(728, 121)
        Me.txtPreSection.TabIndex = 2
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(13, 13)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(60, 13)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(77, 8)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(194, 20)
        Me.txtDescription.TabIndex = 1
        '
        'pnlRoot
        '
        Me.pnlRoot.Controls.Add(Me.Label2)
        Me.pnlRoot.Controls.Add(Me.txtRootPostTemplate)
        Me.pnlRoot.Controls.Add(Me.Label3)
        Me.pnlRoot.Controls.Add(Me.txtRootPreTemplate)
        Me.pnlRoot.Controls.Add(Me.Label4)
        Me.pnlRoot.Controls.Add(Me.txtRootDescription)
        Me.pnlRoot.Location = New System.Drawing.Point(265, 35)
        Me.pnlRoot.Name = "pnlRoot"
        Me.pnlRoot.Size = New System.Drawing.Size(677, 505)
        Me.pnlRoot.TabIndex = 21
        Me.pnlRoot.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Root Post Template"
        '
        'txtRootPostTemplate
        '
        Me.txtRootPostTemplate.AcceptsReturn = True
        Me.txtRootPostTemplate.AcceptsTab = True
        Me.txtRootPostTemplate.Location = New System.Drawing.Point(12, 323)
        Me.txtRootPostTemplate.Multiline = True
        Me.txtRootPostTemplate.Name = "txtRootPostTemplate"
        Me.txtRootPostTemplate.Size = New System.Drawing.Size(648, 174)
        Me.txtRootPostTemplate.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Root Pre Template"
        '
        'txtRootPreTemplate
        '
        Me.txtRootPreTemplate.AcceptsReturn = True
        Me.txtRootPreTemplate.AcceptsTab = True
        Me.txtRootPreTemplate.Location = New System.Drawing.Point(10, 61)
        Me.txtRootPreTemplate.Multiline = True
        Me.txtRootPreTemplate.Name = "txtRootPreTemplate"
        Me.txtRootPreTemplate.Size = New System.Drawing.Size(648, 239)
        Me.txtRootPreTemplate.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Layout Name"
        '
        'txtRootDescription
        '
        Me.txtRootDescription.Location = New System.Drawing.Point(12, 24)
        Me.txtRootDescription.Name = "txtRootDescription"
        Me.txtRootDescription.Size = New System.Drawing.Size(241, 20)
        Me.txtRootDescription.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pnlColumnInfo)
        Me.TabPage2.Controls.Add(Me.pnlDatabaseInfo)
        Me.TabPage2.Controls.Add(Me.pnlServerInfo)
        Me.TabPage2.Controls.Add(Me.tvwDatabaseLO)
        Me.TabPage2.Controls.Add(Me.pnlTableInfo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1059, 664)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Database Layout"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pnlColumnInfo
        '
        Me.pnlColumnInfo.Controls.Add(Me.TabControl1)
        Me.pnlColumnInfo.Location = New System.Drawing.Point(243, 18)
        Me.pnlColumnInfo.Name = "pnlColumnInfo"
        Me.pnlColumnInfo.Size = New System.Drawing.Size(795, 611)
        Me.pnlColumnInfo.TabIndex = 0
        Me.pnlColumnInfo.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabColumnInfo)
        Me.TabControl1.Controls.Add(Me.tabColumnInfo2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(783, 605)
        Me.TabControl1.TabIndex = 0
        '
        'tabColumnInfo
        '
        Me.tabColumnInfo.Controls.Add(Me.chkFlag20)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag19)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag18)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag17)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag16)
        Me.tabColumnInfo.Controls.Add(Me.lblFKConstraintName)
        Me.tabColumnInfo.Controls.Add(Me.txtFKConstraintName)
        Me.tabColumnInfo.Controls.Add(Me.chkIsAssociation)
        Me.tabColumnInfo.Controls.Add(Me.lblAssociationType)
        Me.tabColumnInfo.Controls.Add(Me.cboAssociationType)
        Me.tabColumnInfo.Controls.Add(Me.lblDropDownText)
        Me.tabColumnInfo.Controls.Add(Me.txtDropDownText)
        Me.tabColumnInfo.Controls.Add(Me.lblValidation1)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag15)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag14)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag13)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag12)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag11)
        Me.tabColumnInfo.Controls.Add(Me.lblDefaultValue)
        Me.tabColumnInfo.Controls.Add(Me.txtDefaultValue)
        Me.tabColumnInfo.Controls.Add(Me.lblMessage)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag10)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag9)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag8)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag7)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag6)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag5)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag4)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag3)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag2)
        Me.tabColumnInfo.Controls.Add(Me.chkFlag1)
        Me.tabColumnInfo.Controls.Add(Me.chkFKPopulateLocal)
        Me.tabColumnInfo.Controls.Add(Me.lblFKPopulateLocalField)
        Me.tabColumnInfo.Controls.Add(Me.txtFKPopulateLocalField)
        Me.tabColumnInfo.Controls.Add(Me.lblForeignFieldAlias)
        Me.tabColumnInfo.Controls.Add(Me.txtForeignFieldAlias)
        Me.tabColumnInfo.Controls.Add(Me.lblForeignFieldDataType)
        Me.tabColumnInfo.Controls.Add(Me.lblFKSelectMethod)
        Me.tabColumnInfo.Controls.Add(Me.txtFKSelectMethod)
        Me.tabColumnInfo.Controls.Add(Me.lblFKDataSource)
        Me.tabColumnInfo.Controls.Add(Me.txtFKDataSource)
        Me.tabColumnInfo.Controls.Add(Me.txtForeignFieldDataType)
        Me.tabColumnInfo.Controls.Add(Me.lblForeignSecondField)
        Me.tabColumnInfo.Controls.Add(Me.txtForeignSecondField)
        Me.tabColumnInfo.Controls.Add(Me.lblForeignKey)
        Me.tabColumnInfo.Controls.Add(Me.txtForeignKey)
        Me.tabColumnInfo.Controls.Add(Me.lblForeignTableAlias)
        Me.tabColumnInfo.Controls.Add(Me.txtForeignTableAlias)
        Me.tabColumnInfo.Controls.Add(Me.lblFKTableName)
        Me.tabColumnInfo.Controls.Add(Me.txtFKTableName)
        Me.tabColumnInfo.Controls.Add(Me.chkDirectFKSQLStatement)
        Me.tabColumnInfo.Controls.Add(Me.lblGenericType)
        Me.tabColumnInfo.Controls.Add(Me.txtGenericType)
        Me.tabColumnInfo.Controls.Add(Me.lblNETDataType)
        Me.tabColumnInfo.Controls.Add(Me.txtNETDataType)
        Me.tabColumnInfo.Controls.Add(Me.lblColumnDefault)
        Me.tabColumnInfo.Controls.Add(Me.txtColumnDefault)
        Me.tabColumnInfo.Controls.Add(Me.lblIsNullable)
        Me.tabColumnInfo.Controls.Add(Me.txtIsNullable)
        Me.tabColumnInfo.Controls.Add(Me.lblCollationName)
        Me.tabColumnInfo.Controls.Add(Me.txtCollationName)
        Me.tabColumnInfo.Controls.Add(Me.txtBaseDataType)
        Me.tabColumnInfo.Controls.Add(Me.lblNumericScale)
        Me.tabColumnInfo.Controls.Add(Me.txtNumericScale)
        Me.tabColumnInfo.Controls.Add(Me.lblNumericPrecision)
        Me.tabColumnInfo.Controls.Add(Me.txtNumericPrecision)
        Me.tabColumnInfo.Controls.Add(Me.lblDataType)
        Me.tabColumnInfo.Controls.Add(Me.txtDataType)
        Me.tabColumnInfo.Controls.Add(Me.lblOrdinal)
        Me.tabColumnInfo.Controls.Add(Me.txtOrdinal)
        Me.tabColumnInfo.Controls.Add(Me.chkIndex)
        Me.tabColumnInfo.Controls.Add(Me.chkIsIdentity)
        Me.tabColumnInfo.Controls.Add(Me.lblWidth)
        Me.tabColumnInfo.Controls.Add(Me.txtWidth)
        Me.tabColumnInfo.Controls.Add(Me.txtMessage)
        Me.tabColumnInfo.Controls.Add(Me.lblValidationMessage)
        Me.tabColumnInfo.Controls.Add(Me.txtValidationMessage)
        Me.tabColumnInfo.Controls.Add(Me.lblValidation2)
        Me.tabColumnInfo.Controls.Add(Me.txtValidation2)
        Me.tabColumnInfo.Controls.Add(Me.Label53)
        Me.tabColumnInfo.Controls.Add(Me.txtValidation1)
        Me.tabColumnInfo.Controls.Add(Me.lblFormat2)
        Me.tabColumnInfo.Controls.Add(Me.txtFormat2)
        Me.tabColumnInfo.Controls.Add(Me.lblFormat)
        Me.tabColumnInfo.Controls.Add(Me.txtFormat)
        Me.tabColumnInfo.Controls.Add(Me.lblColDescription)
        Me.tabColumnInfo.Controls.Add(Me.txtColDescription)
        Me.tabColumnInfo.Controls.Add(Me.chkIsVirtualField)
        Me.tabColumnInfo.Controls.Add(Me.chkColForeignKey)
        Me.tabColumnInfo.Controls.Add(Me.chkKey)
        Me.tabColumnInfo.Controls.Add(Me.chkIgnore)
        Me.tabColumnInfo.Controls.Add(Me.lblAltFieldName)
        Me.tabColumnInfo.Controls.Add(Me.txtAltFieldName)
        Me.tabColumnInfo.Controls.Add(Me.Label11)
        Me.tabColumnInfo.Controls.Add(Me.txtFieldName)
        Me.tabColumnInfo.Controls.Add(Me.txtFixedName)
        Me.tabColumnInfo.Controls.Add(Me.lblFixedName)
        Me.tabColumnInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabColumnInfo.Name = "tabColumnInfo"
        Me.tabColumnInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabColumnInfo.Size = New System.Drawing.Size(775, 579)
        Me.tabColumnInfo.TabIndex = 0
        Me.tabColumnInfo.Text = "Field Settings"
        Me.tabColumnInfo.UseVisualStyleBackColor = True
        '
        'chkFlag20
        '
        Me.chkFlag20.AutoSize = True
        Me.chkFlag20.Location = New System.Drawing.Point(619, 540)
        Me.chkFlag20.Name = "chkFlag20"
        Me.chkFlag20.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag20.TabIndex = 182
        Me.chkFlag20.Tag = "Flag20"
        Me.chkFlag20.Text = "Flag 20"
        Me.chkFlag20.UseVisualStyleBackColor = True
        '
        'chkFlag19
        '
        Me.chkFlag19.AutoSize = True
        Me.chkFlag19.Location = New System.Drawing.Point(466, 540)
        Me.chkFlag19.Name = "chkFlag19"
        Me.chkFlag19.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag19.TabIndex = 181
        Me.chkFlag19.Tag = "Flag19"
        Me.chkFlag19.Text = "Flag 19"
        Me.chkFlag19.UseVisualStyleBackColor = True
        '
        'chkFlag18
        '
        Me.chkFlag18.AutoSize = True
        Me.chkFlag18.Location = New System.Drawing.Point(317, 541)
        Me.chkFlag18.Name = "chkFlag18"
        Me.chkFlag18.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag18.TabIndex = 180
        Me.chkFlag18.Tag = "Flag18"
        Me.chkFlag18.Text = "Flag 18"
        Me.chkFlag18.UseVisualStyleBackColor = True
        '
        'chkFlag17
        '
        Me.chkFlag17.AutoSize = True
        Me.chkFlag17.Location = New System.Drawing.Point(169, 542)
        Me.chkFlag17.Name = "chkFlag17"
        Me.chkFlag17.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag17.TabIndex = 179
        Me.chkFlag17.Tag = "Flag17"
        Me.chkFlag17.Text = "Flag 17"
        Me.chkFlag17.UseVisualStyleBackColor = True
        '
        'chkFlag16
        '
        Me.chkFlag16.AutoSize = True
        Me.chkFlag16.Location = New System.Drawing.Point(4, 540)
        Me.chkFlag16.Name = "chkFlag16"
        Me.chkFlag16.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag16.TabIndex = 178
        Me.chkFlag16.Tag = "Flag16"
        Me.chkFlag16.Text = "Flag 16"
        Me.chkFlag16.UseVisualStyleBackColor = True
        '
        'lblFKConstraintName
        '
        Me.lblFKConstraintName.AutoSize = True
        Me.lblFKConstraintName.Location = New System.Drawing.Point(6, 456)
        Me.lblFKConstraintName.Name = "lblFKConstraintName"
        Me.lblFKConstraintName.Size = New System.Drawing.Size(72, 13)
        Me.lblFKConstraintName.TabIndex = 176
        Me.lblFKConstraintName.Text = "Foreign Table"
        '
        'txtFKConstraintName
        '
        Me.txtFKConstraintName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFKConstraintName.Location = New System.Drawing.Point(89, 452)
        Me.txtFKConstraintName.Name = "txtFKConstraintName"
        Me.txtFKConstraintName.ReadOnly = True
        Me.txtFKConstraintName.Size = New System.Drawing.Size(208, 20)
        Me.txtFKConstraintName.TabIndex = 177
        Me.txtFKConstraintName.Tag = "FKConstraintName"
        '
        'chkIsAssociation
        '
        Me.chkIsAssociation.AutoSize = True
        Me.chkIsAssociation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsAssociation.Location = New System.Drawing.Point(488, 62)
        Me.chkIsAssociation.Name = "chkIsAssociation"
        Me.chkIsAssociation.Size = New System.Drawing.Size(105, 17)
        Me.chkIsAssociation.TabIndex = 16
        Me.chkIsAssociation.Tag = "IsAssociation"
        Me.chkIsAssociation.Text = "Is Association"
        Me.chkIsAssociation.UseVisualStyleBackColor = True
        '
        'lblAssociationType
        '
        Me.lblAssociationType.AutoSize = True
        Me.lblAssociationType.Location = New System.Drawing.Point(353, 31)
        Me.lblAssociationType.Name = "lblAssociationType"
        Me.lblAssociationType.Size = New System.Drawing.Size(88, 13)
        Me.lblAssociationType.TabIndex = 6
        Me.lblAssociationType.Text = "Association Type"
        '
        'cboAssociationType
        '
        Me.cboAssociationType.FormattingEnabled = True
        Me.cboAssociationType.Items.AddRange(New Object() {"One to One", "One to Many"})
        Me.cboAssociationType.Location = New System.Drawing.Point(478, 28)
        Me.cboAssociationType.Name = "cboAssociationType"
        Me.cboAssociationType.Size = New System.Drawing.Size(210, 21)
        Me.cboAssociationType.TabIndex = 7
        Me.cboAssociationType.Tag = "AssociationType"
        '
        'lblDropDownText
        '
        Me.lblDropDownText.AutoSize = True
        Me.lblDropDownText.Location = New System.Drawing.Point(500, 430)
        Me.lblDropDownText.Name = "lblDropDownText"
        Me.lblDropDownText.Size = New System.Drawing.Size(76, 13)
        Me.lblDropDownText.TabIndex = 77
        Me.lblDropDownText.Text = "Dropdown text"
        '
        'txtDropDownText
        '
        Me.txtDropDownText.BackColor = System.Drawing.SystemColors.Window
        Me.txtDropDownText.Location = New System.Drawing.Point(614, 429)
        Me.txtDropDownText.Name = "txtDropDownText"
        Me.txtDropDownText.Size = New System.Drawing.Size(145, 20)
        Me.txtDropDownText.TabIndex = 78
        Me.txtDropDownText.Tag = "FKDropDownEmptyMessage"
        '
        'lblValidation1
        '
        Me.lblValidation1.AutoSize = True
        Me.lblValidation1.Location = New System.Drawing.Point(5, 162)
        Me.lblValidation1.Name = "lblValidation1"
        Me.lblValidation1.Size = New System.Drawing.Size(107, 13)
        Me.lblValidation1.TabIndex = 27
        Me.lblValidation1.Text = "Validation Expression"
        '
        'chkFlag15
        '
        Me.chkFlag15.AutoSize = True
        Me.chkFlag15.Location = New System.Drawing.Point(619, 521)
        Me.chkFlag15.Name = "chkFlag15"
        Me.chkFlag15.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag15.TabIndex = 175
        Me.chkFlag15.Tag = "Flag15"
        Me.chkFlag15.Text = "Flag 15"
        Me.chkFlag15.UseVisualStyleBackColor = True
        '
        'chkFlag14
        '
        Me.chkFlag14.AutoSize = True
        Me.chkFlag14.Location = New System.Drawing.Point(466, 521)
        Me.chkFlag14.Name = "chkFlag14"
        Me.chkFlag14.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag14.TabIndex = 174
        Me.chkFlag14.Tag = "Flag14"
        Me.chkFlag14.Text = "Flag 14"
        Me.chkFlag14.UseVisualStyleBackColor = True
        '
        'chkFlag13
        '
        Me.chkFlag13.AutoSize = True
        Me.chkFlag13.Location = New System.Drawing.Point(317, 522)
        Me.chkFlag13.Name = "chkFlag13"
        Me.chkFlag13.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag13.TabIndex = 173
        Me.chkFlag13.Tag = "Flag13"
        Me.chkFlag13.Text = "Flag 13"
        Me.chkFlag13.UseVisualStyleBackColor = True
        '
        'chkFlag12
        '
        Me.chkFlag12.AutoSize = True
        Me.chkFlag12.Location = New System.Drawing.Point(169, 523)
        Me.chkFlag12.Name = "chkFlag12"
        Me.chkFlag12.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag12.TabIndex = 172
        Me.chkFlag12.Tag = "Flag12"
        Me.chkFlag12.Text = "Flag 12"
        Me.chkFlag12.UseVisualStyleBackColor = True
        '
        'chkFlag11
        '
        Me.chkFlag11.AutoSize = True
        Me.chkFlag11.Location = New System.Drawing.Point(4, 521)
        Me.chkFlag11.Name = "chkFlag11"
        Me.chkFlag11.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag11.TabIndex = 171
        Me.chkFlag11.Tag = "Flag11"
        Me.chkFlag11.Text = "Flag 11"
        Me.chkFlag11.UseVisualStyleBackColor = True
        '
        'lblDefaultValue
        '
        Me.lblDefaultValue.AutoSize = True
        Me.lblDefaultValue.Location = New System.Drawing.Point(532, 299)
        Me.lblDefaultValue.Name = "lblDefaultValue"
        Me.lblDefaultValue.Size = New System.Drawing.Size(41, 13)
        Me.lblDefaultValue.TabIndex = 55
        Me.lblDefaultValue.Text = "Default"
        '
        'txtDefaultValue
        '
        Me.txtDefaultValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtDefaultValue.Location = New System.Drawing.Point(611, 298)
        Me.txtDefaultValue.Name = "txtDefaultValue"
        Me.txtDefaultValue.Size = New System.Drawing.Size(148, 20)
        Me.txtDefaultValue.TabIndex = 56
        Me.txtDefaultValue.Tag = "DefaultValue"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(353, 182)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(50, 13)
        Me.lblMessage.TabIndex = 33
        Me.lblMessage.Text = "Message"
        '
        'chkFlag10
        '
        Me.chkFlag10.AutoSize = True
        Me.chkFlag10.Location = New System.Drawing.Point(619, 502)
        Me.chkFlag10.Name = "chkFlag10"
        Me.chkFlag10.Size = New System.Drawing.Size(61, 17)
        Me.chkFlag10.TabIndex = 167
        Me.chkFlag10.Tag = "Flag10"
        Me.chkFlag10.Text = "Flag 10"
        Me.chkFlag10.UseVisualStyleBackColor = True
        '
        'chkFlag9
        '
        Me.chkFlag9.AutoSize = True
        Me.chkFlag9.Location = New System.Drawing.Point(466, 502)
        Me.chkFlag9.Name = "chkFlag9"
        Me.chkFlag9.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag9.TabIndex = 166
        Me.chkFlag9.Tag = "Flag9"
        Me.chkFlag9.Text = "Flag 9"
        Me.chkFlag9.UseVisualStyleBackColor = True
        '
        'chkFlag8
        '
        Me.chkFlag8.AutoSize = True
        Me.chkFlag8.Location = New System.Drawing.Point(317, 503)
        Me.chkFlag8.Name = "chkFlag8"
        Me.chkFlag8.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag8.TabIndex = 165
        Me.chkFlag8.Tag = "Flag8"
        Me.chkFlag8.Text = "Flag 8"
        Me.chkFlag8.UseVisualStyleBackColor = True
        '
        'chkFlag7
        '
        Me.chkFlag7.AutoSize = True
        Me.chkFlag7.Location = New System.Drawing.Point(169, 504)
        Me.chkFlag7.Name = "chkFlag7"
        Me.chkFlag7.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag7.TabIndex = 164
        Me.chkFlag7.Tag = "Flag7"
        Me.chkFlag7.Text = "Flag 7"
        Me.chkFlag7.UseVisualStyleBackColor = True
        '
        'chkFlag6
        '
        Me.chkFlag6.AutoSize = True
        Me.chkFlag6.Location = New System.Drawing.Point(4, 502)
        Me.chkFlag6.Name = "chkFlag6"
        Me.chkFlag6.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag6.TabIndex = 163
        Me.chkFlag6.Tag = "Flag6"
        Me.chkFlag6.Text = "Flag 6"
        Me.chkFlag6.UseVisualStyleBackColor = True
        '
        'chkFlag5
        '
        Me.chkFlag5.AutoSize = True
        Me.chkFlag5.Location = New System.Drawing.Point(619, 485)
        Me.chkFlag5.Name = "chkFlag5"
        Me.chkFlag5.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag5.TabIndex = 162
        Me.chkFlag5.Tag = "Flag5"
        Me.chkFlag5.Text = "Flag 5"
        Me.chkFlag5.UseVisualStyleBackColor = True
        '
        'chkFlag4
        '
        Me.chkFlag4.AutoSize = True
        Me.chkFlag4.Location = New System.Drawing.Point(466, 484)
        Me.chkFlag4.Name = "chkFlag4"
        Me.chkFlag4.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag4.TabIndex = 161
        Me.chkFlag4.Tag = "Flag4"
        Me.chkFlag4.Text = "Flag 4"
        Me.chkFlag4.UseVisualStyleBackColor = True
        '
        'chkFlag3
        '
        Me.chkFlag3.AutoSize = True
        Me.chkFlag3.Location = New System.Drawing.Point(317, 486)
        Me.chkFlag3.Name = "chkFlag3"
        Me.chkFlag3.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag3.TabIndex = 160
        Me.chkFlag3.Tag = "Flag3"
        Me.chkFlag3.Text = "Flag 3"
        Me.chkFlag3.UseVisualStyleBackColor = True
        '
        'chkFlag2
        '
        Me.chkFlag2.AutoSize = True
        Me.chkFlag2.Location = New System.Drawing.Point(169, 484)
        Me.chkFlag2.Name = "chkFlag2"
        Me.chkFlag2.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag2.TabIndex = 159
        Me.chkFlag2.Tag = "Flag2"
        Me.chkFlag2.Text = "Flag 2"
        Me.chkFlag2.UseVisualStyleBackColor = True
        '
        'chkFlag1
        '
        Me.chkFlag1.AutoSize = True
        Me.chkFlag1.Location = New System.Drawing.Point(4, 485)
        Me.chkFlag1.Name = "chkFlag1"
        Me.chkFlag1.Size = New System.Drawing.Size(55, 17)
        Me.chkFlag1.TabIndex = 158
        Me.chkFlag1.Tag = "Flag1"
        Me.chkFlag1.Text = "Flag 1"
        Me.chkFlag1.UseVisualStyleBackColor = True
        '
        'chkFKPopulateLocal
        '
        Me.chkFKPopulateLocal.AutoSize = True
        Me.chkFKPopulateLocal.Location = New System.Drawing.Point(7, 429)
        Me.chkFKPopulateLocal.Name = "chkFKPopulateLocal"
        Me.chkFKPopulateLocal.Size = New System.Drawing.Size(121, 17)
        Me.chkFKPopulateLocal.TabIndex = 74
        Me.chkFKPopulateLocal.Tag = "FKPopulateLocal"
        Me.chkFKPopulateLocal.Text = "Populate local field?"
        Me.chkFKPopulateLocal.UseVisualStyleBackColor = True
        '
        'lblFKPopulateLocalField
        '
        Me.lblFKPopulateLocalField.AutoSize = True
        Me.lblFKPopulateLocalField.Location = New System.Drawing.Point(202, 430)
        Me.lblFKPopulateLocalField.Name = "lblFKPopulateLocalField"
        Me.lblFKPopulateLocalField.Size = New System.Drawing.Size(89, 13)
        Me.lblFKPopulateLocalField.TabIndex = 75
        Me.lblFKPopulateLocalField.Text = "Local Field Name"
        '
        'txtFKPopulateLocalField
        '
        Me.txtFKPopulateLocalField.BackColor = System.Drawing.SystemColors.Window
        Me.txtFKPopulateLocalField.Location = New System.Drawing.Point(346, 425)
        Me.txtFKPopulateLocalField.Name = "txtFKPopulateLocalField"
        Me.txtFKPopulateLocalField.Size = New System.Drawing.Size(148, 20)
        Me.txtFKPopulateLocalField.TabIndex = 76
        Me.txtFKPopulateLocalField.Tag = "FKPopulateLocalField"
        '
        'lblForeignFieldAlias
        '
        Me.lblForeignFieldAlias.AutoSize = True
        Me.lblForeignFieldAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignFieldAlias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblForeignFieldAlias.Location = New System.Drawing.Point(500, 381)
        Me.lblForeignFieldAlias.Name = "lblForeignFieldAlias"
        Me.lblForeignFieldAlias.Size = New System.Drawing.Size(111, 13)
        Me.lblForeignFieldAlias.TabIndex = 66
        Me.lblForeignFieldAlias.Text = "Foreign Field Alias"
        '
        'txtForeignFieldAlias
        '
        Me.txtForeignFieldAlias.BackColor = System.Drawing.SystemColors.Window
        Me.txtForeignFieldAlias.Location = New System.Drawing.Point(614, 378)
        Me.txtForeignFieldAlias.Name = "txtForeignFieldAlias"
        Me.txtForeignFieldAlias.Size = New System.Drawing.Size(145, 20)
        Me.txtForeignFieldAlias.TabIndex = 67
        Me.txtForeignFieldAlias.Tag = "FKTFieldNameAlias"
        '
        'lblForeignFieldDataType
        '
        Me.lblForeignFieldDataType.AutoSize = True
        Me.lblForeignFieldDataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignFieldDataType.Location = New System.Drawing.Point(203, 381)
        Me.lblForeignFieldDataType.Name = "lblForeignFieldDataType"
        Me.lblForeignFieldDataType.Size = New System.Drawing.Size(143, 13)
        Me.lblForeignFieldDataType.TabIndex = 64
        Me.lblForeignFieldDataType.Text = "Foreign Field Data Type"
        '
        'lblFKSelectMethod
        '
        Me.lblFKSelectMethod.AutoSize = True
        Me.lblFKSelectMethod.Location = New System.Drawing.Point(500, 406)
        Me.lblFKSelectMethod.Name = "lblFKSelectMethod"
        Me.lblFKSelectMethod.Size = New System.Drawing.Size(76, 13)
        Me.lblFKSelectMethod.TabIndex = 72
        Me.lblFKSelectMethod.Text = "Select Method"
        '
        'txtFKSelectMethod
        '
        Me.txtFKSelectMethod.BackColor = System.Drawing.SystemColors.Window
        Me.txtFKSelectMethod.Location = New System.Drawing.Point(614, 403)
        Me.txtFKSelectMethod.Name = "txtFKSelectMethod"
        Me.txtFKSelectMethod.Size = New System.Drawing.Size(145, 20)
        Me.txtFKSelectMethod.TabIndex = 73
        Me.txtFKSelectMethod.Tag = "FKSelectMethod"
        '
        'lblFKDataSource
        '
        Me.lblFKDataSource.AutoSize = True
        Me.lblFKDataSource.Location = New System.Drawing.Point(203, 407)
        Me.lblFKDataSource.Name = "lblFKDataSource"
        Me.lblFKDataSource.Size = New System.Drawing.Size(79, 13)
        Me.lblFKDataSource.TabIndex = 70
        Me.lblFKDataSource.Text = "Foreign Source"
        '
        'txtFKDataSource
        '
        Me.txtFKDataSource.BackColor = System.Drawing.SystemColors.Window
        Me.txtFKDataSource.Location = New System.Drawing.Point(346, 401)
        Me.txtFKDataSource.Name = "txtFKDataSource"
        Me.txtFKDataSource.Size = New System.Drawing.Size(148, 20)
        Me.txtFKDataSource.TabIndex = 71
        Me.txtFKDataSource.Tag = "FKDataSource"
        '
        'txtForeignFieldDataType
        '
        Me.txtForeignFieldDataType.BackColor = System.Drawing.SystemColors.Window
        Me.txtForeignFieldDataType.Location = New System.Drawing.Point(346, 377)
        Me.txtForeignFieldDataType.Name = "txtForeignFieldDataType"
        Me.txtForeignFieldDataType.Size = New System.Drawing.Size(149, 20)
        Me.txtForeignFieldDataType.TabIndex = 65
        Me.txtForeignFieldDataType.Tag = "FKTNetDataType"
        '
        'lblForeignSecondField
        '
        Me.lblForeignSecondField.AutoSize = True
        Me.lblForeignSecondField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignSecondField.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblForeignSecondField.Location = New System.Drawing.Point(4, 381)
        Me.lblForeignSecondField.Name = "lblForeignSecondField"
        Me.lblForeignSecondField.Size = New System.Drawing.Size(80, 13)
        Me.lblForeignSecondField.TabIndex = 62
        Me.lblForeignSecondField.Text = "Foreign Field"
        '
        'txtForeignSecondField
        '
        Me.txtForeignSecondField.BackColor = System.Drawing.SystemColors.Window
        Me.txtForeignSecondField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtForeignSecondField.Location = New System.Drawing.Point(89, 378)
        Me.txtForeignSecondField.Name = "txtForeignSecondField"
        Me.txtForeignSecondField.Size = New System.Drawing.Size(110, 20)
        Me.txtForeignSecondField.TabIndex = 63
        Me.txtForeignSecondField.Tag = "FKTFieldName"
        '
        'lblForeignKey
        '
        Me.lblForeignKey.AutoSize = True
        Me.lblForeignKey.Location = New System.Drawing.Point(3, 407)
        Me.lblForeignKey.Name = "lblForeignKey"
        Me.lblForeignKey.Size = New System.Drawing.Size(63, 13)
        Me.lblForeignKey.TabIndex = 68
        Me.lblForeignKey.Text = "Foreign Key"
        '
        'txtForeignKey
        '
        Me.txtForeignKey.BackColor = System.Drawing.SystemColors.Window
        Me.txtForeignKey.Location = New System.Drawing.Point(88, 403)
        Me.txtForeignKey.Name = "txtForeignKey"
        Me.txtForeignKey.ReadOnly = True
        Me.txtForeignKey.Size = New System.Drawing.Size(111, 20)
        Me.txtForeignKey.TabIndex = 69
        Me.txtForeignKey.Tag = "FTKEY"
        '
        'lblForeignTableAlias
        '
        Me.lblForeignTableAlias.AutoSize = True
        Me.lblForeignTableAlias.Location = New System.Drawing.Point(500, 352)
        Me.lblForeignTableAlias.Name = "lblForeignTableAlias"
        Me.lblForeignTableAlias.Size = New System.Drawing.Size(97, 13)
        Me.lblForeignTableAlias.TabIndex = 60
        Me.lblForeignTableAlias.Text = "Foreign Table Alias"
        '
        'txtForeignTableAlias
        '
        Me.txtForeignTableAlias.BackColor = System.Drawing.SystemColors.Window
        Me.txtForeignTableAlias.Location = New System.Drawing.Point(615, 349)
        Me.txtForeignTableAlias.Name = "txtForeignTableAlias"
        Me.txtForeignTableAlias.Size = New System.Drawing.Size(143, 20)
        Me.txtForeignTableAlias.TabIndex = 61
        Me.txtForeignTableAlias.Tag = "FKTABLE_ALIAS"
        '
        'lblFKTableName
        '
        Me.lblFKTableName.AutoSize = True
        Me.lblFKTableName.Location = New System.Drawing.Point(203, 356)
        Me.lblFKTableName.Name = "lblFKTableName"
        Me.lblFKTableName.Size = New System.Drawing.Size(72, 13)
        Me.lblFKTableName.TabIndex = 58
        Me.lblFKTableName.Text = "Foreign Table"
        '
        'txtFKTableName
        '
        Me.txtFKTableName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFKTableName.Location = New System.Drawing.Point(346, 352)
        Me.txtFKTableName.Name = "txtFKTableName"
        Me.txtFKTableName.ReadOnly = True
        Me.txtFKTableName.Size = New System.Drawing.Size(148, 20)
        Me.txtFKTableName.TabIndex = 59
        Me.txtFKTableName.Tag = "FKTABLE_NAME"
        '
        'chkDirectFKSQLStatement
        '
        Me.chkDirectFKSQLStatement.AutoSize = True
        Me.chkDirectFKSQLStatement.Location = New System.Drawing.Point(8, 356)
        Me.chkDirectFKSQLStatement.Name = "chkDirectFKSQLStatement"
        Me.chkDirectFKSQLStatement.Size = New System.Drawing.Size(111, 17)
        Me.chkDirectFKSQLStatement.TabIndex = 57
        Me.chkDirectFKSQLStatement.Tag = "FKDirectStatement"
        Me.chkDirectFKSQLStatement.Text = "Direct Statement?"
        Me.chkDirectFKSQLStatement.UseVisualStyleBackColor = True
        '
        'lblGenericType
        '
        Me.lblGenericType.AutoSize = True
        Me.lblGenericType.Location = New System.Drawing.Point(532, 253)
        Me.lblGenericType.Name = "lblGenericType"
        Me.lblGenericType.Size = New System.Drawing.Size(71, 13)
        Me.lblGenericType.TabIndex = 43
        Me.lblGenericType.Text = "Generic Type"
        '
        'txtGenericType
        '
        Me.txtGenericType.BackColor = System.Drawing.SystemColors.Window
        Me.txtGenericType.Location = New System.Drawing.Point(611, 253)
        Me.txtGenericType.Name = "txtGenericType"
        Me.txtGenericType.ReadOnly = True
        Me.txtGenericType.Size = New System.Drawing.Size(148, 20)
        Me.txtGenericType.TabIndex = 44
        Me.txtGenericType.Tag = ""
        '
        'lblNETDataType
        '
        Me.lblNETDataType.AutoSize = True
        Me.lblNETDataType.Location = New System.Drawing.Point(253, 255)
        Me.lblNETDataType.Name = "lblNETDataType"
        Me.lblNETDataType.Size = New System.Drawing.Size(59, 13)
        Me.lblNETDataType.TabIndex = 41
        Me.lblNETDataType.Text = ".NET Type"
        '
        'txtNETDataType
        '
        Me.txtNETDataType.BackColor = System.Drawing.SystemColors.Window
        Me.txtNETDataType.Location = New System.Drawing.Point(346, 252)
        Me.txtNETDataType.Name = "txtNETDataType"
        Me.txtNETDataType.ReadOnly = True
        Me.txtNETDataType.Size = New System.Drawing.Size(119, 20)
        Me.txtNETDataType.TabIndex = 42
        Me.txtNETDataType.Tag = "NETDataType"
        '
        'lblColumnDefault
        '
        Me.lblColumnDefault.AutoSize = True
        Me.lblColumnDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumnDefault.Location = New System.Drawing.Point(256, 303)
        Me.lblColumnDefault.Name = "lblColumnDefault"
        Me.lblColumnDefault.Size = New System.Drawing.Size(69, 13)
        Me.lblColumnDefault.TabIndex = 53
        Me.lblColumnDefault.Text = "DB Default"
        '
        'txtColumnDefault
        '
        Me.txtColumnDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtColumnDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColumnDefault.Location = New System.Drawing.Point(346, 298)
        Me.txtColumnDefault.Name = "txtColumnDefault"
        Me.txtColumnDefault.ReadOnly = True
        Me.txtColumnDefault.Size = New System.Drawing.Size(117, 20)
        Me.txtColumnDefault.TabIndex = 54
        Me.txtColumnDefault.Tag = "COLUMN_DEFAULT"
        '
        'lblIsNullable
        '
        Me.lblIsNullable.AutoSize = True
        Me.lblIsNullable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsNullable.Location = New System.Drawing.Point(12, 305)
        Me.lblIsNullable.Name = "lblIsNullable"
        Me.lblIsNullable.Size = New System.Drawing.Size(53, 13)
        Me.lblIsNullable.TabIndex = 51
        Me.lblIsNullable.Text = "Nullable"
        '
        'txtIsNullable
        '
        Me.txtIsNullable.BackColor = System.Drawing.SystemColors.Window
        Me.txtIsNullable.Location = New System.Drawing.Point(79, 302)
        Me.txtIsNullable.Name = "txtIsNullable"
        Me.txtIsNullable.ReadOnly = True
        Me.txtIsNullable.Size = New System.Drawing.Size(44, 20)
        Me.txtIsNullable.TabIndex = 52
        Me.txtIsNullable.Tag = "IS_NULLABLE"
        '
        'lblCollationName
        '
        Me.lblCollationName.AutoSize = True
        Me.lblCollationName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollationName.Location = New System.Drawing.Point(532, 276)
        Me.lblCollationName.Name = "lblCollationName"
        Me.lblCollationName.Size = New System.Drawing.Size(56, 13)
        Me.lblCollationName.TabIndex = 49
        Me.lblCollationName.Text = "Collation"
        '
        'txtCollationName
        '
        Me.txtCollationName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCollationName.Location = New System.Drawing.Point(611, 275)
        Me.txtCollationName.Name = "txtCollationName"
        Me.txtCollationName.ReadOnly = True
        Me.txtCollationName.Size = New System.Drawing.Size(148, 20)
        Me.txtCollationName.TabIndex = 50
        Me.txtCollationName.Tag = "COLLATION_NAME"
        '
        'txtBaseDataType
        '
        Me.txtBaseDataType.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseDataType.Location = New System.Drawing.Point(625, 61)
        Me.txtBaseDataType.Name = "txtBaseDataType"
        Me.txtBaseDataType.ReadOnly = True
        Me.txtBaseDataType.Size = New System.Drawing.Size(119, 20)
        Me.txtBaseDataType.TabIndex = 18
        Me.txtBaseDataType.Tag = ""
        Me.txtBaseDataType.Visible = False
        '
        'lblNumericScale
        '
        Me.lblNumericScale.AutoSize = True
        Me.lblNumericScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumericScale.Location = New System.Drawing.Point(255, 278)
        Me.lblNumericScale.Name = "lblNumericScale"
        Me.lblNumericScale.Size = New System.Drawing.Size(39, 13)
        Me.lblNumericScale.TabIndex = 47
        Me.lblNumericScale.Text = "Scale"
        '
        'txtNumericScale
        '
        Me.txtNumericScale.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumericScale.Location = New System.Drawing.Point(346, 275)
        Me.txtNumericScale.Name = "txtNumericScale"
        Me.txtNumericScale.ReadOnly = True
        Me.txtNumericScale.Size = New System.Drawing.Size(48, 20)
        Me.txtNumericScale.TabIndex = 48
        Me.txtNumericScale.Tag = "NUMERIC_SCALE"
        '
        'lblNumericPrecision
        '
        Me.lblNumericPrecision.AutoSize = True
        Me.lblNumericPrecision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumericPrecision.Location = New System.Drawing.Point(11, 280)
        Me.lblNumericPrecision.Name = "lblNumericPrecision"
        Me.lblNumericPrecision.Size = New System.Drawing.Size(59, 13)
        Me.lblNumericPrecision.TabIndex = 45
        Me.lblNumericPrecision.Text = "Precision"
        '
        'txtNumericPrecision
        '
        Me.txtNumericPrecision.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumericPrecision.Location = New System.Drawing.Point(79, 276)
        Me.txtNumericPrecision.Name = "txtNumericPrecision"
        Me.txtNumericPrecision.ReadOnly = True
        Me.txtNumericPrecision.Size = New System.Drawing.Size(44, 20)
        Me.txtNumericPrecision.TabIndex = 46
        Me.txtNumericPrecision.Tag = "NUMERIC_PRECISION"
        '
        'lblDataType
        '
        Me.lblDataType.AutoSize = True
        Me.lblDataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataType.Location = New System.Drawing.Point(11, 256)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(66, 13)
        Me.lblDataType.TabIndex = 39
        Me.lblDataType.Text = "Data Type"
        '
        'txtDataType
        '
        Me.txtDataType.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataType.Location = New System.Drawing.Point(79, 251)
        Me.txtDataType.Name = "txtDataType"
        Me.txtDataType.ReadOnly = True
        Me.txtDataType.Size = New System.Drawing.Size(123, 20)
        Me.txtDataType.TabIndex = 40
        Me.txtDataType.Tag = "DATA_TYPE"
        '
        'lblOrdinal
        '
        Me.lblOrdinal.AutoSize = True
        Me.lblOrdinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdinal.Location = New System.Drawing.Point(256, 231)
        Me.lblOrdinal.Name = "lblOrdinal"
        Me.lblOrdinal.Size = New System.Drawing.Size(47, 13)
        Me.lblOrdinal.TabIndex = 37
        Me.lblOrdinal.Text = "Ordinal"
        '
        'txtOrdinal
        '
        Me.txtOrdinal.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrdinal.Location = New System.Drawing.Point(346, 229)
        Me.txtOrdinal.Name = "txtOrdinal"
        Me.txtOrdinal.ReadOnly = True
        Me.txtOrdinal.Size = New System.Drawing.Size(44, 20)
        Me.txtOrdinal.TabIndex = 38
        Me.txtOrdinal.Tag = "ORDINAL_POSITION"
        '
        'chkIndex
        '
        Me.chkIndex.AutoCheck = False
        Me.chkIndex.AutoSize = True
        Me.chkIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIndex.Location = New System.Drawing.Point(425, 61)
        Me.chkIndex.Name = "chkIndex"
        Me.chkIndex.Size = New System.Drawing.Size(57, 17)
        Me.chkIndex.TabIndex = 15
        Me.chkIndex.Tag = "Index"
        Me.chkIndex.Text = "Index"
        Me.chkIndex.UseVisualStyleBackColor = True
        '
        'chkIsIdentity
        '
        Me.chkIsIdentity.AutoCheck = False
        Me.chkIsIdentity.AutoSize = True
        Me.chkIsIdentity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsIdentity.Location = New System.Drawing.Point(336, 60)
        Me.chkIsIdentity.Name = "chkIsIdentity"
        Me.chkIsIdentity.Size = New System.Drawing.Size(82, 17)
        Me.chkIsIdentity.TabIndex = 17
        Me.chkIsIdentity.Tag = "ISIDENTITY"
        Me.chkIsIdentity.Text = "Is Identity"
        Me.chkIsIdentity.UseVisualStyleBackColor = True
        '
        'lblWidth
        '
        Me.lblWidth.AutoSize = True
        Me.lblWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.Location = New System.Drawing.Point(11, 232)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(67, 13)
        Me.lblWidth.TabIndex = 35
        Me.lblWidth.Text = "Max Width"
        '
        'txtWidth
        '
        Me.txtWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtWidth.Location = New System.Drawing.Point(79, 229)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.ReadOnly = True
        Me.txtWidth.Size = New System.Drawing.Size(44, 20)
        Me.txtWidth.TabIndex = 36
        Me.txtWidth.Tag = "Width"
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage.Location = New System.Drawing.Point(478, 187)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(212, 20)
        Me.txtMessage.TabIndex = 34
        Me.txtMessage.Tag = "Message"
        '
        'lblValidationMessage
        '
        Me.lblValidationMessage.AutoSize = True
        Me.lblValidationMessage.Location = New System.Drawing.Point(5, 183)
        Me.lblValidationMessage.Name = "lblValidationMessage"
        Me.lblValidationMessage.Size = New System.Drawing.Size(99, 13)
        Me.lblValidationMessage.TabIndex = 31
        Me.lblValidationMessage.Text = "Validation Message"
        '
        'txtValidationMessage
        '
        Me.txtValidationMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtValidationMessage.Location = New System.Drawing.Point(118, 181)
        Me.txtValidationMessage.Name = "txtValidationMessage"
        Me.txtValidationMessage.Size = New System.Drawing.Size(226, 20)
        Me.txtValidationMessage.TabIndex = 32
        Me.txtValidationMessage.Tag = "ValidationMessage"
        '
        'lblValidation2
        '
        Me.lblValidation2.AutoSize = True
        Me.lblValidation2.Location = New System.Drawing.Point(354, 163)
        Me.lblValidation2.Name = "lblValidation2"
        Me.lblValidation2.Size = New System.Drawing.Size(116, 13)
        Me.lblValidation2.TabIndex = 29
        Me.lblValidation2.Text = "Validation Expression 2"
        '
        'txtValidation2
        '
        Me.txtValidation2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValidation2.Location = New System.Drawing.Point(478, 163)
        Me.txtValidation2.Name = "txtValidation2"
        Me.txtValidation2.Size = New System.Drawing.Size(212, 20)
        Me.txtValidation2.TabIndex = 30
        Me.txtValidation2.Tag = "Validation2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(-38, 151)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 13)
        Me.Label53.TabIndex = 109
        Me.Label53.Text = "Valid 1"
        '
        'txtValidation1
        '
        Me.txtValidation1.BackColor = System.Drawing.SystemColors.Window
        Me.txtValidation1.Location = New System.Drawing.Point(118, 159)
        Me.txtValidation1.Name = "txtValidation1"
        Me.txtValidation1.Size = New System.Drawing.Size(226, 20)
        Me.txtValidation1.TabIndex = 28
        Me.txtValidation1.Tag = "Validation1"
        '
        'lblFormat2
        '
        Me.lblFormat2.Location = New System.Drawing.Point(353, 142)
        Me.lblFormat2.Name = "lblFormat2"
        Me.lblFormat2.Size = New System.Drawing.Size(52, 13)
        Me.lblFormat2.TabIndex = 25
        Me.lblFormat2.Text = "Format 2"
        '
        'txtFormat2
        '
        Me.txtFormat2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFormat2.Location = New System.Drawing.Point(478, 140)
        Me.txtFormat2.Name = "txtFormat2"
        Me.txtFormat2.Size = New System.Drawing.Size(212, 20)
        Me.txtFormat2.TabIndex = 26
        Me.txtFormat2.Tag = "Format2"
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.Location = New System.Drawing.Point(7, 141)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(39, 13)
        Me.lblFormat.TabIndex = 23
        Me.lblFormat.Text = "Format"
        '
        'txtFormat
        '
        Me.txtFormat.BackColor = System.Drawing.SystemColors.Window
        Me.txtFormat.Location = New System.Drawing.Point(116, 135)
        Me.txtFormat.Name = "txtFormat"
        Me.txtFormat.Size = New System.Drawing.Size(228, 20)
        Me.txtFormat.TabIndex = 24
        Me.txtFormat.Tag = "Format"
        '
        'lblColDescription
        '
        Me.lblColDescription.AutoSize = True
        Me.lblColDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColDescription.Location = New System.Drawing.Point(8, 115)
        Me.lblColDescription.Name = "lblColDescription"
        Me.lblColDescription.Size = New System.Drawing.Size(60, 13)
        Me.lblColDescription.TabIndex = 21
        Me.lblColDescription.Text = "Description"
        '
        'txtColDescription
        '
        Me.txtColDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtColDescription.Location = New System.Drawing.Point(116, 111)
        Me.txtColDescription.Name = "txtColDescription"
        Me.txtColDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtColDescription.Size = New System.Drawing.Size(574, 20)
        Me.txtColDescription.TabIndex = 22
        Me.txtColDescription.Tag = "Description"
        '
        'chkIsVirtualField
        '
        Me.chkIsVirtualField.AutoCheck = False
        Me.chkIsVirtualField.AutoSize = True
        Me.chkIsVirtualField.Location = New System.Drawing.Point(247, 60)
        Me.chkIsVirtualField.Name = "chkIsVirtualField"
        Me.chkIsVirtualField.Size = New System.Drawing.Size(80, 17)
        Me.chkIsVirtualField.TabIndex = 11
        Me.chkIsVirtualField.Text = "Virtual Field"
        Me.chkIsVirtualField.UseVisualStyleBackColor = True
        '
        'chkColForeignKey
        '
        Me.chkColForeignKey.AutoCheck = False
        Me.chkColForeignKey.AutoSize = True
        Me.chkColForeignKey.Location = New System.Drawing.Point(154, 59)
        Me.chkColForeignKey.Name = "chkColForeignKey"
        Me.chkColForeignKey.Size = New System.Drawing.Size(82, 17)
        Me.chkColForeignKey.TabIndex = 10
        Me.chkColForeignKey.Text = "Foreign Key"
        Me.chkColForeignKey.UseVisualStyleBackColor = True
        '
        'chkKey
        '
        Me.chkKey.AutoCheck = False
        Me.chkKey.AutoSize = True
        Me.chkKey.Location = New System.Drawing.Point(92, 59)
        Me.chkKey.Name = "chkKey"
        Me.chkKey.Size = New System.Drawing.Size(44, 17)
        Me.chkKey.TabIndex = 9
        Me.chkKey.Text = "Key"
        Me.chkKey.UseVisualStyleBackColor = True
        '
        'chkIgnore
        '
        Me.chkIgnore.AutoSize = True
        Me.chkIgnore.Location = New System.Drawing.Point(16, 58)
        Me.chkIgnore.Name = "chkIgnore"
        Me.chkIgnore.Size = New System.Drawing.Size(56, 17)
        Me.chkIgnore.TabIndex = 8
        Me.chkIgnore.Text = "Ignore"
        Me.chkIgnore.UseVisualStyleBackColor = True
        '
        'lblAltFieldName
        '
        Me.lblAltFieldName.AutoSize = True
        Me.lblAltFieldName.Location = New System.Drawing.Point(8, 32)
        Me.lblAltFieldName.Name = "lblAltFieldName"
        Me.lblAltFieldName.Size = New System.Drawing.Size(75, 13)
        Me.lblAltFieldName.TabIndex = 4
        Me.lblAltFieldName.Text = "Alt Field Name"
        '
        'txtAltFieldName
        '
        Me.txtAltFieldName.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltFieldName.Location = New System.Drawing.Point(112, 29)
        Me.txtAltFieldName.Name = "txtAltFieldName"
        Me.txtAltFieldName.Size = New System.Drawing.Size(160, 20)
        Me.txtAltFieldName.TabIndex = 5
        Me.txtAltFieldName.Tag = "AltFieldName"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Field Name"
        '
        'txtFieldName
        '
        Me.txtFieldName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFieldName.Location = New System.Drawing.Point(112, 7)
        Me.txtFieldName.Name = "txtFieldName"
        Me.txtFieldName.ReadOnly = True
        Me.txtFieldName.Size = New System.Drawing.Size(160, 20)
        Me.txtFieldName.TabIndex = 3
        Me.txtFieldName.Tag = ""
        '
        'txtFixedName
        '
        Me.txtFixedName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFixedName.Location = New System.Drawing.Point(116, 88)
        Me.txtFixedName.Name = "txtFixedName"
        Me.txtFixedName.Size = New System.Drawing.Size(229, 20)
        Me.txtFixedName.TabIndex = 20
        Me.txtFixedName.Tag = "FixedName"
        '
        'lblFixedName
        '
        Me.lblFixedName.AutoSize = True
        Me.lblFixedName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFixedName.Location = New System.Drawing.Point(8, 92)
        Me.lblFixedName.Name = "lblFixedName"
        Me.lblFixedName.Size = New System.Drawing.Size(73, 13)
        Me.lblFixedName.TabIndex = 19
        Me.lblFixedName.Text = "Fixed Name"
        '
        'tabColumnInfo2
        '
        Me.tabColumnInfo2.Controls.Add(Me.lblTabStop)
        Me.tabColumnInfo2.Controls.Add(Me.txtTabStop)
        Me.tabColumnInfo2.Controls.Add(lblControlTypeCaption)
        Me.tabColumnInfo2.Controls.Add(Me.txtControlType)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelHeight3)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelHeight3)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelWidth3)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelWidth3)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharRows3)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharRows3)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharWidth3)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharWidth3)
        Me.tabColumnInfo2.Controls.Add(Me.lblYCoord3)
        Me.tabColumnInfo2.Controls.Add(Me.txtYCoord3)
        Me.tabColumnInfo2.Controls.Add(Me.lblXCoord3)
        Me.tabColumnInfo2.Controls.Add(Me.txtXCoord3)
        Me.tabColumnInfo2.Controls.Add(Me.Label55)
        Me.tabColumnInfo2.Controls.Add(Me.txtYCoord2)
        Me.tabColumnInfo2.Controls.Add(Me.lblXCoord2)
        Me.tabColumnInfo2.Controls.Add(Me.txtXCoord2)
        Me.tabColumnInfo2.Controls.Add(Me.lblYCoord)
        Me.tabColumnInfo2.Controls.Add(Me.txtYCoord)
        Me.tabColumnInfo2.Controls.Add(Me.lblXCoord)
        Me.tabColumnInfo2.Controls.Add(Me.txtXCoord)
        Me.tabColumnInfo2.Controls.Add(Label21)
        Me.tabColumnInfo2.Controls.Add(Me.txtSnippet2)
        Me.tabColumnInfo2.Controls.Add(Label20)
        Me.tabColumnInfo2.Controls.Add(Me.txtSnippet1)
        Me.tabColumnInfo2.Controls.Add(Me.lblCustom2)
        Me.tabColumnInfo2.Controls.Add(Me.txtCustom2)
        Me.tabColumnInfo2.Controls.Add(Me.lblCustom4)
        Me.tabColumnInfo2.Controls.Add(Me.txtCustom4)
        Me.tabColumnInfo2.Controls.Add(Me.lblCustom3)
        Me.tabColumnInfo2.Controls.Add(Me.txtCustom3)
        Me.tabColumnInfo2.Controls.Add(Label19)
    End Sub

End Class
