Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTableAndGenerateLayout()
        '
        'chkTableFlag3
        '
        Me.chkTableFlag3.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag3.TabIndex = 2
        Me.chkTableFlag3.Tag = "TableFlag3"
        Me.chkTableFlag3.Text = "Flag 3"
        Me.chkTableFlag3.UseVisualStyleBackColor = True
        '
        'txtSQLSelectFields
        '
        Me.txtSQLSelectFields.BackColor = System.Drawing.SystemColors.Window
        Me.txtSQLSelectFields.Location = New System.Drawing.Point(135, 362)
        Me.txtSQLSelectFields.Multiline = True
        Me.txtSQLSelectFields.Name = "txtSQLSelectFields"
        Me.txtSQLSelectFields.Size = New System.Drawing.Size(585, 49)
        Me.txtSQLSelectFields.TabIndex = 1
        Me.txtSQLSelectFields.Tag = "SQLSelectFields"
        '
        'chkTableFlag2
        '
        Me.chkTableFlag2.AutoSize = True
        Me.chkTableFlag2.Location = New System.Drawing.Point(173, 472)
        Me.chkTableFlag2.Name = "chkTableFlag2"
        Me.chkTableFlag2.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag2.TabIndex = 1
        Me.chkTableFlag2.Tag = "TableFlag2"
        Me.chkTableFlag2.Text = "Flag 2"
        Me.chkTableFlag2.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(14, 293)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(105, 13)
        Me.Label141.TabIndex = 82
        Me.Label141.Text = "SQL From Statement"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Table Name"
        '
        'txtMessage2
        '
        Me.txtMessage2.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage2.Location = New System.Drawing.Point(69, 440)
        Me.txtMessage2.Name = "txtMessage2"
        Me.txtMessage2.Size = New System.Drawing.Size(309, 20)
        Me.txtMessage2.TabIndex = 75
        Me.txtMessage2.Tag = "TableMessage2"
        '
        'chkIgnoreTable
        '
        Me.chkIgnoreTable.AutoSize = True
        Me.chkIgnoreTable.Location = New System.Drawing.Point(17, 210)
        Me.chkIgnoreTable.Name = "chkIgnoreTable"
        Me.chkIgnoreTable.Size = New System.Drawing.Size(86, 17)
        Me.chkIgnoreTable.TabIndex = 81
        Me.chkIgnoreTable.Tag = "IgnoreTable"
        Me.chkIgnoreTable.Text = "Ignore Table"
        Me.chkIgnoreTable.UseVisualStyleBackColor = True
        '
        'lblMessage1
        '
        Me.lblMessage1.AutoSize = True
        Me.lblMessage1.Location = New System.Drawing.Point(7, 418)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(59, 13)
        Me.lblMessage1.TabIndex = 74
        Me.lblMessage1.Text = "Message 1"
        '
        'txtTableSchema
        '
        Me.txtTableSchema.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableSchema.Location = New System.Drawing.Point(447, 28)
        Me.txtTableSchema.Name = "txtTableSchema"
        Me.txtTableSchema.Size = New System.Drawing.Size(136, 20)
        Me.txtTableSchema.TabIndex = 83
        Me.txtTableSchema.Tag = "TableSchema"
        '
        'txtMessage1
        '
        Me.txtMessage1.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage1.Location = New System.Drawing.Point(69, 416)
        Me.txtMessage1.Name = "txtMessage1"
        Me.txtMessage1.Size = New System.Drawing.Size(309, 20)
        Me.txtMessage1.TabIndex = 73
        Me.txtMessage1.Tag = "TableMessage1"
        '
        'txtTableDescription
        '
        Me.txtTableDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableDescription.Location = New System.Drawing.Point(11, 59)
        Me.txtTableDescription.Multiline = True
        Me.txtTableDescription.Name = "txtTableDescription"
        Me.txtTableDescription.Size = New System.Drawing.Size(572, 18)
        Me.txtTableDescription.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Description"
        '
        'txtAltTableName
        '
        Me.txtAltTableName.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltTableName.Location = New System.Drawing.Point(11, 99)
        Me.txtAltTableName.Name = "txtAltTableName"
        Me.txtAltTableName.Size = New System.Drawing.Size(342, 20)
        Me.txtAltTableName.TabIndex = 3
        Me.txtAltTableName.Tag = "TableAltName"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Alternate Name"
        '
        'txtAltTableName2
        '
        Me.txtAltTableName2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltTableName2.Location = New System.Drawing.Point(375, 104)
        Me.txtAltTableName2.Name = "txtAltTableName2"
        Me.txtAltTableName2.Size = New System.Drawing.Size(342, 20)
        Me.txtAltTableName2.TabIndex = 8
        Me.txtAltTableName2.Tag = "TableAltNameB"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(372, 88)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 13)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Alternate Second Name"
        '
        'txtSelectSQL
        '
        Me.txtSelectSQL.BackColor = System.Drawing.SystemColors.Window
        Me.txtSelectSQL.Location = New System.Drawing.Point(135, 236)
        Me.txtSelectSQL.Multiline = True
        Me.txtSelectSQL.Name = "txtSelectSQL"
        Me.txtSelectSQL.Size = New System.Drawing.Size(585, 53)
        Me.txtSelectSQL.TabIndex = 6
        Me.txtSelectSQL.Tag = "SelectSQL"
        '
        'txtSQLFromStatement
        '
        Me.txtSQLFromStatement.BackColor = System.Drawing.SystemColors.Window
        Me.txtSQLFromStatement.Location = New System.Drawing.Point(135, 293)
        Me.txtSQLFromStatement.Multiline = True
        Me.txtSQLFromStatement.Name = "txtSQLFromStatement"
        Me.txtSQLFromStatement.Size = New System.Drawing.Size(585, 62)
        Me.txtSQLFromStatement.TabIndex = 72
        Me.txtSQLFromStatement.Tag = "SQLFromStatement"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(11, 236)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(112, 13)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "SQL Select Statement"
        '
        'tabTableTabPage2
        '
        Me.tabTableTabPage2.Controls.Add(Me.Label138)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableSnippet2)
        Me.tabTableTabPage2.Controls.Add(Me.Label77)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableSnippet1)
        Me.tabTableTabPage2.Controls.Add(Me.Label76)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableRowCount)
        Me.tabTableTabPage2.Controls.Add(Me.Label79)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableYCoord2)
        Me.tabTableTabPage2.Controls.Add(Me.Label80)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableXCoord2)
        Me.tabTableTabPage2.Controls.Add(Me.Label81)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableYCoord)
        Me.tabTableTabPage2.Controls.Add(Me.Label82)
        Me.tabTableTabPage2.Controls.Add(Me.txtTableXCoord)
        Me.tabTableTabPage2.Controls.Add(Me.Label134)
        Me.tabTableTabPage2.Controls.Add(Me.txtTablePixelHeight2)
        Me.tabTableTabPage2.Controls.Add(Me.Label135)
        Me.tabTableTabPage2.Controls.Add(Me.txtTablePixelWidth2)
        Me.tabTableTabPage2.Controls.Add(Me.Label136)
        Me.tabTableTabPage2.Controls.Add(Me.txtTablePixelHeight)
        Me.tabTableTabPage2.Controls.Add(Me.Label137)
        Me.tabTableTabPage2.Controls.Add(Me.txtTablePixelWidth)
        Me.tabTableTabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabTableTabPage2.Name = "tabTableTabPage2"
        Me.tabTableTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTableTabPage2.Size = New System.Drawing.Size(778, 577)
        Me.tabTableTabPage2.TabIndex = 1
        Me.tabTableTabPage2.Text = "More Properties"
        Me.tabTableTabPage2.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(21, 241)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(52, 13)
        Me.Label138.TabIndex = 78
        Me.Label138.Text = "Snippet 2"
        '
        'txtTableSnippet2
        '
        Me.txtTableSnippet2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableSnippet2.Location = New System.Drawing.Point(21, 257)
        Me.txtTableSnippet2.Multiline = True
        Me.txtTableSnippet2.Name = "txtTableSnippet2"
        Me.txtTableSnippet2.Size = New System.Drawing.Size(737, 78)
        Me.txtTableSnippet2.TabIndex = 79
        Me.txtTableSnippet2.Tag = "TableSnippet2"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(26, 143)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(52, 13)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "Snippet 1"
        '
        'txtTableSnippet1
        '
        Me.txtTableSnippet1.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableSnippet1.Location = New System.Drawing.Point(26, 159)
        Me.txtTableSnippet1.Multiline = True
        Me.txtTableSnippet1.Name = "txtTableSnippet1"
        Me.txtTableSnippet1.Size = New System.Drawing.Size(737, 78)
        Me.txtTableSnippet1.TabIndex = 77
        Me.txtTableSnippet1.Tag = "TableSnippet1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ImageList = Me.ImageList
        Me.Label76.Location = New System.Drawing.Point(23, 110)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(60, 13)
        Me.Label76.TabIndex = 74
        Me.Label76.Tag = ""
        Me.Label76.Text = "Row Count"
        '
        'txtTableRowCount
        '
        Me.txtTableRowCount.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableRowCount.Location = New System.Drawing.Point(85, 108)
        Me.txtTableRowCount.Name = "txtTableRowCount"
        Me.txtTableRowCount.Size = New System.Drawing.Size(41, 20)
        Me.txtTableRowCount.TabIndex = 75
        Me.txtTableRowCount.Tag = "TableRowCount"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(361, 89)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 13)
        Me.Label79.TabIndex = 72
        Me.Label79.Text = "Y Coord"
        '
        'txtTableYCoord2
        '
        Me.txtTableYCoord2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableYCoord2.Location = New System.Drawing.Point(423, 86)
        Me.txtTableYCoord2.Name = "txtTableYCoord2"
        Me.txtTableYCoord2.Size = New System.Drawing.Size(44, 20)
        Me.txtTableYCoord2.TabIndex = 73
        Me.txtTableYCoord2.Tag = "TableYCoord2"
        Me.txtTableYCoord2.UseWaitCursor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ImageList = Me.ImageList
        Me.Label80.Location = New System.Drawing.Point(253, 88)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 13)
        Me.Label80.TabIndex = 70
        Me.Label80.Tag = ""
        Me.Label80.Text = "X Coord"
        '
        'txtTableXCoord2
        '
        Me.txtTableXCoord2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableXCoord2.Location = New System.Drawing.Point(315, 86)
        Me.txtTableXCoord2.Name = "txtTableXCoord2"
        Me.txtTableXCoord2.Size = New System.Drawing.Size(41, 20)
        Me.txtTableXCoord2.TabIndex = 71
        Me.txtTableXCoord2.Tag = "TableXCoord2"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(133, 86)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 13)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "Y Coord"
        '
        'txtTableYCoord
        '
        Me.txtTableYCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableYCoord.Location = New System.Drawing.Point(196, 84)
        Me.txtTableYCoord.Name = "txtTableYCoord"
        Me.txtTableYCoord.Size = New System.Drawing.Size(44, 20)
        Me.txtTableYCoord.TabIndex = 69
        Me.txtTableYCoord.Tag = "TableYCoord"
        Me.txtTableYCoord.UseWaitCursor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ImageList = Me.ImageList
        Me.Label82.Location = New System.Drawing.Point(23, 86)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(45, 13)
        Me.Label82.TabIndex = 66
        Me.Label82.Tag = ""
        Me.Label82.Text = "X Coord"
        '
        'txtTableXCoord
        '
        Me.txtTableXCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableXCoord.Location = New System.Drawing.Point(85, 84)
        Me.txtTableXCoord.Name = "txtTableXCoord"
        Me.txtTableXCoord.Size = New System.Drawing.Size(41, 20)
        Me.txtTableXCoord.TabIndex = 67
        Me.txtTableXCoord.Tag = "TableXCoord"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(359, 66)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(63, 13)
        Me.Label134.TabIndex = 60
        Me.Label134.Text = "Pixel Height"
        '
        'txtTablePixelHeight2
        '
        Me.txtTablePixelHeight2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTablePixelHeight2.Location = New System.Drawing.Point(423, 64)
        Me.txtTablePixelHeight2.Name = "txtTablePixelHeight2"
        Me.txtTablePixelHeight2.Size = New System.Drawing.Size(44, 20)
        Me.txtTablePixelHeight2.TabIndex = 61
        Me.txtTablePixelHeight2.Tag = "TablePixelHeight2"
        Me.txtTablePixelHeight2.UseWaitCursor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.ImageList = Me.ImageList
        Me.Label135.Location = New System.Drawing.Point(255, 66)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(60, 13)
        Me.Label135.TabIndex = 58
        Me.Label135.Tag = ""
        Me.Label135.Text = "Pixel Width"
        '
        'txtTablePixelWidth2
        '
        Me.txtTablePixelWidth2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTablePixelWidth2.Location = New System.Drawing.Point(315, 64)
        Me.txtTablePixelWidth2.Name = "txtTablePixelWidth2"
        Me.txtTablePixelWidth2.Size = New System.Drawing.Size(41, 20)
        Me.txtTablePixelWidth2.TabIndex = 59
        Me.txtTablePixelWidth2.Tag = "TablePixelWidth2"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(133, 64)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(63, 13)
        Me.Label136.TabIndex = 56
        Me.Label136.Text = "Pixel Height"
        '
        'txtTablePixelHeight
        '
        Me.txtTablePixelHeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtTablePixelHeight.Location = New System.Drawing.Point(196, 62)
        Me.txtTablePixelHeight.Name = "txtTablePixelHeight"
        Me.txtTablePixelHeight.Size = New System.Drawing.Size(44, 20)
        Me.txtTablePixelHeight.TabIndex = 57
        Me.txtTablePixelHeight.Tag = "TablePixelHeight"
        Me.txtTablePixelHeight.UseWaitCursor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.ImageList = Me.ImageList
        Me.Label137.Location = New System.Drawing.Point(23, 64)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(60, 13)
        Me.Label137.TabIndex = 54
        Me.Label137.Tag = ""
        Me.Label137.Text = "Pixel Width"
        '
        'txtTablePixelWidth
        '
        Me.txtTablePixelWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtTablePixelWidth.Location = New System.Drawing.Point(85, 62)
        Me.txtTablePixelWidth.Name = "txtTablePixelWidth"
        Me.txtTablePixelWidth.Size = New System.Drawing.Size(41, 20)
        Me.txtTablePixelWidth.TabIndex = 55
        Me.txtTablePixelWidth.Tag = "TablePixelWidth"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1059, 664)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Generate Output"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.tabGenericSettings1)
        Me.TabControl2.Location = New System.Drawing.Point(13, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1038, 652)
        Me.TabControl2.TabIndex = 117
        '
        'tabGenericSettings1
        '
        Me.tabGenericSettings1.Controls.Add(Me.txtOutputFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag20)
        Me.tabGenericSettings1.Controls.Add(Me.Label148)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag19)
        Me.tabGenericSettings1.Controls.Add(Me.txtTemplateFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag18)
        Me.tabGenericSettings1.Controls.Add(Me.txtNameSpace2)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag17)
        Me.tabGenericSettings1.Controls.Add(Me.txtDatabaseFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag16)
        Me.tabGenericSettings1.Controls.Add(Me.txtOutputDirectory)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag14)
        Me.tabGenericSettings1.Controls.Add(Me.Label14)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag15)
        Me.tabGenericSettings1.Controls.Add(Me.Label15)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag11)
        Me.tabGenericSettings1.Controls.Add(Me.Label16)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag13)
        Me.tabGenericSettings1.Controls.Add(Me.Label21)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag12)
        Me.tabGenericSettings1.Controls.Add(Me.cmdBrowseOutputDirectory)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag10)
        Me.tabGenericSettings1.Controls.Add(Me.cmdBrowseOutputFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag9)
        Me.tabGenericSettings1.Controls.Add(Me.cmdBrowseTemplateFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag8)
        Me.tabGenericSettings1.Controls.Add(Me.cmdBrowseDatabaseFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag7)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag6)
        Me.tabGenericSettings1.Controls.Add(Me.clbTables)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag4)
        Me.tabGenericSettings1.Controls.Add(Me.Label17)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag5)
        Me.tabGenericSettings1.Controls.Add(Me.cboDBs)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag1)
        Me.tabGenericSettings1.Controls.Add(Me.cboProcessWhat)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag3)
        Me.tabGenericSettings1.Controls.Add(Me.lblProcessWhat)
        Me.tabGenericSettings1.Controls.Add(Me.chkGFlag2)
        Me.tabGenericSettings1.Controls.Add(Me.chkBuildSingleFile)
        Me.tabGenericSettings1.Controls.Add(Me.chkBuildRootOnce)
        Me.tabGenericSettings1.Controls.Add(Me.Label145)
        Me.tabGenericSettings1.Controls.Add(Me.Label26)
        Me.tabGenericSettings1.Controls.Add(Me.txtURI)
        Me.tabGenericSettings1.Controls.Add(Me.txtAuthorName)
        Me.tabGenericSettings1.Controls.Add(Me.Label143)
        Me.tabGenericSettings1.Controls.Add(Me.txtClassName)
        Me.tabGenericSettings1.Controls.Add(Me.txtURL)
        Me.tabGenericSettings1.Controls.Add(Me.Label23)
        Me.tabGenericSettings1.Controls.Add(Me.Label140)
        Me.tabGenericSettings1.Controls.Add(Me.cboOutputLanguage)
        Me.tabGenericSettings1.Controls.Add(Me.txtInterfaceName)
        Me.tabGenericSettings1.Controls.Add(Me.Label24)
        Me.tabGenericSettings1.Controls.Add(Me.Label139)
        Me.tabGenericSettings1.Controls.Add(Me.Label25)
        Me.tabGenericSettings1.Controls.Add(Me.txtServiceName)
        Me.tabGenericSettings1.Controls.Add(Me.txtFieldWidth)
        Me.tabGenericSettings1.Controls.Add(Me.Label51)
        Me.tabGenericSettings1.Controls.Add(Me.Label41)
        Me.tabGenericSettings1.Controls.Add(Me.txtConnectionString)
        Me.tabGenericSettings1.Controls.Add(Me.txtNameSpace)
        Me.tabGenericSettings1.Controls.Add(Me.Label52)
        Me.tabGenericSettings1.Controls.Add(Me.Label48)
        Me.tabGenericSettings1.Controls.Add(Me.txtTrademark)
        Me.tabGenericSettings1.Controls.Add(Me.txtVersion)
        Me.tabGenericSettings1.Controls.Add(Me.Label49)
        Me.tabGenericSettings1.Controls.Add(Me.Label47)
        Me.tabGenericSettings1.Controls.Add(Me.txtCompany)
        Me.tabGenericSettings1.Controls.Add(Me.txtFileVersion)
        Me.tabGenericSettings1.Controls.Add(Me.Label50)
        Me.tabGenericSettings1.Location = New System.Drawing.Point(4, 22)
        Me.tabGenericSettings1.Name = "tabGenericSettings1"
        Me.tabGenericSettings1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGenericSettings1.Size = New System.Drawing.Size(1030, 626)
        Me.tabGenericSettings1.TabIndex = 0
        Me.tabGenericSettings1.Text = "Generation Settings"
        Me.tabGenericSettings1.UseVisualStyleBackColor = True
        '
        'txtOutputFile
        '
        Me.txtOutputFile.Location = New System.Drawing.Point(101, 66)
        Me.txtOutputFile.Name = "txtOutputFile"
        Me.txtOutputFile.Size = New System.Drawing.Size(370, 20)
        Me.txtOutputFile.TabIndex = 2
        Me.txtOutputFile.Tag = "OutputFile"
        '
        'chkGFlag20
        '
        Me.chkGFlag20.AutoSize = True
        Me.chkGFlag20.Location = New System.Drawing.Point(861, 585)
        Me.chkGFlag20.Name = "chkGFlag20"
        Me.chkGFlag20.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag20.TabIndex = 114
        Me.chkGFlag20.Tag = "GFlag20"
        Me.chkGFlag20.Text = "Flag 20"
        Me.chkGFlag20.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(520, 356)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(73, 13)
        Me.Label148.TabIndex = 116
        Me.Label148.Text = "Namespace 2"
        '
        'chkGFlag19
        '
        Me.chkGFlag19.AutoSize = True
        Me.chkGFlag19.Location = New System.Drawing.Point(633, 585)
        Me.chkGFlag19.Name = "chkGFlag19"
        Me.chkGFlag19.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag19.TabIndex = 113
        Me.chkGFlag19.Tag = "GFlag19"
        Me.chkGFlag19.Text = "Flag 19"
        Me.chkGFlag19.ThreeState = True
        Me.chkGFlag19.UseVisualStyleBackColor = True
        '
        'txtTemplateFile
        '
        Me.txtTemplateFile.Location = New System.Drawing.Point(101, 19)
        Me.txtTemplateFile.Name = "txtTemplateFile"
        Me.txtTemplateFile.Size = New System.Drawing.Size(370, 20)
        Me.txtTemplateFile.TabIndex = 0
        Me.txtTemplateFile.Tag = "TemplateFile"
        '
        'chkGFlag18
        '
        Me.chkGFlag18.AutoSize = True
        Me.chkGFlag18.Location = New System.Drawing.Point(423, 585)
        Me.chkGFlag18.Name = "chkGFlag18"
        Me.chkGFlag18.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag18.TabIndex = 112
        Me.chkGFlag18.Tag = "GFlag18"
        Me.chkGFlag18.Text = "Flag 18"
        Me.chkGFlag18.UseVisualStyleBackColor = True
        '
        'txtNameSpace2
        '
        Me.txtNameSpace2.Location = New System.Drawing.Point(610, 354)
        Me.txtNameSpace2.Name = "txtNameSpace2"
        Me.txtNameSpace2.Size = New System.Drawing.Size(411, 20)
        Me.txtNameSpace2.TabIndex = 115
        Me.txtNameSpace2.Tag = "NameSpace2"
        '
        'chkGFlag17
        '
        Me.chkGFlag17.AutoSize = True
        Me.chkGFlag17.Location = New System.Drawing.Point(232, 585)
        Me.chkGFlag17.Name = "chkGFlag17"
        Me.chkGFlag17.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag17.TabIndex = 111
        Me.chkGFlag17.Tag = "GFlag17"
        Me.chkGFlag17.Text = "Flag 17"
        Me.chkGFlag17.ThreeState = True
        Me.chkGFlag17.UseVisualStyleBackColor = True
        '
        'txtDatabaseFile
        '
        Me.txtDatabaseFile.Location = New System.Drawing.Point(101, 88)
        Me.txtDatabaseFile.Name = "txtDatabaseFile"
        Me.txtDatabaseFile.Size = New System.Drawing.Size(370, 20)
        Me.txtDatabaseFile.TabIndex = 3
        Me.txtDatabaseFile.Tag = "DatabaseFile"
        '
        'chkGFlag16
        '
        Me.chkGFlag16.AutoSize = True
        Me.chkGFlag16.Location = New System.Drawing.Point(14, 584)
        Me.chkGFlag16.Name = "chkGFlag16"
        Me.chkGFlag16.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag16.TabIndex = 110
        Me.chkGFlag16.Tag = "GFlag16"
        Me.chkGFlag16.Text = "Flag 16"
        Me.chkGFlag16.UseVisualStyleBackColor = True
        '
        'txtOutputDirectory
        '
        Me.txtOutputDirectory.Location = New System.Drawing.Point(101, 42)
        Me.txtOutputDirectory.Name = "txtOutputDirectory"
        Me.txtOutputDirectory.Size = New System.Drawing.Size(370, 20)
        Me.txtOutputDirectory.TabIndex = 1
        Me.txtOutputDirectory.Tag = "OutputDirectory"
        '
        'chkGFlag14
        '
        Me.chkGFlag14.AutoSize = True
        Me.chkGFlag14.Location = New System.Drawing.Point(633, 563)
        Me.chkGFlag14.Name = "chkGFlag14"
        Me.chkGFlag14.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag14.TabIndex = 108
        Me.chkGFlag14.Tag = "GFlag14"
        Me.chkGFlag14.Text = "Flag 14"
        Me.chkGFlag14.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Template file"
        '
        'chkGFlag15
        '
        Me.chkGFlag15.AutoSize = True
        Me.chkGFlag15.Location = New System.Drawing.Point(861, 563)
        Me.chkGFlag15.Name = "chkGFlag15"
        Me.chkGFlag15.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag15.TabIndex = 109
        Me.chkGFlag15.Tag = "GFlag15"
        Me.chkGFlag15.Text = "Flag 15"
        Me.chkGFlag15.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Output Directory"
        '
        'chkGFlag11
        '
        Me.chkGFlag11.AutoSize = True
        Me.chkGFlag11.Location = New System.Drawing.Point(14, 563)
        Me.chkGFlag11.Name = "chkGFlag11"
        Me.chkGFlag11.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag11.TabIndex = 105
        Me.chkGFlag11.Tag = "GFlag11"
        Me.chkGFlag11.Text = "Flag 11"
        Me.chkGFlag11.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Database file"
        '
        'chkGFlag13
        '
        Me.chkGFlag13.AutoSize = True
        Me.chkGFlag13.Location = New System.Drawing.Point(423, 563)
        Me.chkGFlag13.Name = "chkGFlag13"
        Me.chkGFlag13.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag13.TabIndex = 107
        Me.chkGFlag13.Tag = "GFlag13"
        Me.chkGFlag13.Text = "Flag 13"
        Me.chkGFlag13.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Output File"
        '
        'chkGFlag12
        '
        Me.chkGFlag12.AutoSize = True
        Me.chkGFlag12.Location = New System.Drawing.Point(231, 563)
        Me.chkGFlag12.Name = "chkGFlag12"
        Me.chkGFlag12.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag12.TabIndex = 106
        Me.chkGFlag12.Tag = "GFlag12"
        Me.chkGFlag12.Text = "Flag 12"
        Me.chkGFlag12.UseVisualStyleBackColor = True
        '
        'cmdBrowseOutputDirectory
        '
        Me.cmdBrowseOutputDirectory.Location = New System.Drawing.Point(480, 43)
        Me.cmdBrowseOutputDirectory.Name = "cmdBrowseOutputDirectory"
        Me.cmdBrowseOutputDirectory.Size = New System.Drawing.Size(100, 20)
        Me.cmdBrowseOutputDirectory.TabIndex = 19
        Me.cmdBrowseOutputDirectory.Text = "Browse"
        Me.cmdBrowseOutputDirectory.UseVisualStyleBackColor = True
        '
        'chkGFlag10
        '
        Me.chkGFlag10.AutoSize = True
        Me.chkGFlag10.Location = New System.Drawing.Point(861, 544)
        Me.chkGFlag10.Name = "chkGFlag10"
        Me.chkGFlag10.Size = New System.Drawing.Size(61, 17)
        Me.chkGFlag10.TabIndex = 104
        Me.chkGFlag10.Tag = "GFlag10"
        Me.chkGFlag10.Text = "Flag 10"
        Me.chkGFlag10.UseVisualStyleBackColor = True
        '
        'cmdBrowseOutputFile
        '
        Me.cmdBrowseOutputFile.Location = New System.Drawing.Point(480, 65)
        Me.cmdBrowseOutputFile.Name = "cmdBrowseOutputFile"
        Me.cmdBrowseOutputFile.Size = New System.Drawing.Size(100, 20)
        Me.cmdBrowseOutputFile.TabIndex = 20
        Me.cmdBrowseOutputFile.Text = "Browse"
        Me.cmdBrowseOutputFile.UseVisualStyleBackColor = True
        '
        'chkGFlag9
        '
        Me.chkGFlag9.AutoSize = True
        Me.chkGFlag9.Location = New System.Drawing.Point(633, 544)
        Me.chkGFlag9.Name = "chkGFlag9"
        Me.chkGFlag9.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag9.TabIndex = 103
        Me.chkGFlag9.Tag = "GFlag9"
        Me.chkGFlag9.Text = "Flag 9"
        Me.chkGFlag9.ThreeState = True
        Me.chkGFlag9.UseVisualStyleBackColor = True
        '
        'cmdBrowseTemplateFile
        '
        Me.cmdBrowseTemplateFile.Location = New System.Drawing.Point(480, 20)
        Me.cmdBrowseTemplateFile.Name = "cmdBrowseTemplateFile"
        Me.cmdBrowseTemplateFile.Size = New System.Drawing.Size(100, 20)
        Me.cmdBrowseTemplateFile.TabIndex = 18
        Me.cmdBrowseTemplateFile.Text = "Browse"
        Me.cmdBrowseTemplateFile.UseVisualStyleBackColor = True
        '
        'chkGFlag8
        '
        Me.chkGFlag8.AutoSize = True
        Me.chkGFlag8.Location = New System.Drawing.Point(423, 544)
        Me.chkGFlag8.Name = "chkGFlag8"
        Me.chkGFlag8.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag8.TabIndex = 102
        Me.chkGFlag8.Tag = "GFlag8"
        Me.chkGFlag8.Text = "Flag 8"
        Me.chkGFlag8.UseVisualStyleBackColor = True
        '
        'cmdBrowseDatabaseFile
        '
        Me.cmdBrowseDatabaseFile.Location = New System.Drawing.Point(480, 87)
        Me.cmdBrowseDatabaseFile.Name = "cmdBrowseDatabaseFile"
        Me.cmdBrowseDatabaseFile.Size = New System.Drawing.Size(100, 20)
        Me.cmdBrowseDatabaseFile.TabIndex = 21
        Me.cmdBrowseDatabaseFile.Text = "Browse"
        Me.cmdBrowseDatabaseFile.UseVisualStyleBackColor = True
        '
        'chkGFlag7
        '
        Me.chkGFlag7.AutoSize = True
        Me.chkGFlag7.Location = New System.Drawing.Point(232, 544)
        Me.chkGFlag7.Name = "chkGFlag7"
        Me.chkGFlag7.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag7.TabIndex = 101
        Me.chkGFlag7.Tag = "GFlag7"
        Me.chkGFlag7.Text = "Flag 7"
        Me.chkGFlag7.ThreeState = True
        Me.chkGFlag7.UseVisualStyleBackColor = True
        '
        'chkGFlag6
        '
        Me.chkGFlag6.AutoSize = True
        Me.chkGFlag6.Location = New System.Drawing.Point(14, 543)
        Me.chkGFlag6.Name = "chkGFlag6"
        Me.chkGFlag6.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag6.TabIndex = 100
        Me.chkGFlag6.Tag = "GFlag6"
        Me.chkGFlag6.Text = "Flag 6"
        Me.chkGFlag6.UseVisualStyleBackColor = True
        '
        'clbTables
        '
        Me.clbTables.FormattingEnabled = True
        Me.clbTables.Location = New System.Drawing.Point(101, 190)
        Me.clbTables.Name = "clbTables"
        Me.clbTables.Size = New System.Drawing.Size(268, 79)
        Me.clbTables.TabIndex = 43
        '
        'chkGFlag4
        '
        Me.chkGFlag4.AutoSize = True
        Me.chkGFlag4.Location = New System.Drawing.Point(633, 521)
        Me.chkGFlag4.Name = "chkGFlag4"
        Me.chkGFlag4.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag4.TabIndex = 98
        Me.chkGFlag4.Tag = "GFlag4"
        Me.chkGFlag4.Text = "Flag 4"
        Me.chkGFlag4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Database name"
        '
        'chkGFlag5
        '
        Me.chkGFlag5.AutoSize = True
        Me.chkGFlag5.Location = New System.Drawing.Point(861, 522)
        Me.chkGFlag5.Name = "chkGFlag5"
        Me.chkGFlag5.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag5.TabIndex = 99
        Me.chkGFlag5.Tag = "GFlag5"
        Me.chkGFlag5.Text = "Flag 5"
        Me.chkGFlag5.UseVisualStyleBackColor = True
        '
        'cboDBs
        '
        Me.cboDBs.FormattingEnabled = True
        Me.cboDBs.Location = New System.Drawing.Point(101, 141)
        Me.cboDBs.Name = "cboDBs"
        Me.cboDBs.Size = New System.Drawing.Size(200, 21)
        Me.cboDBs.TabIndex = 4
        Me.cboDBs.Tag = "DatabaseName"
        '
        'chkGFlag1
        '
        Me.chkGFlag1.AutoSize = True
        Me.chkGFlag1.Location = New System.Drawing.Point(14, 521)
        Me.chkGFlag1.Name = "chkGFlag1"
        Me.chkGFlag1.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag1.TabIndex = 95
        Me.chkGFlag1.Tag = "GFlag1"
        Me.chkGFlag1.Text = "Flag 1"
        Me.chkGFlag1.UseVisualStyleBackColor = True
        '
        'cboProcessWhat
        '
        Me.cboProcessWhat.FormattingEnabled = True
        Me.cboProcessWhat.Items.AddRange(New Object() {"All Tables", "All Tables and Views", "All Views", "Single Table or View"})
        Me.cboProcessWhat.Location = New System.Drawing.Point(101, 164)
        Me.cboProcessWhat.Name = "cboProcessWhat"
        Me.cboProcessWhat.Size = New System.Drawing.Size(200, 21)
        Me.cboProcessWhat.TabIndex = 5
        Me.cboProcessWhat.Tag = "Process"
        '
        'chkGFlag3
        '
        Me.chkGFlag3.AutoSize = True
        Me.chkGFlag3.Location = New System.Drawing.Point(423, 521)
        Me.chkGFlag3.Name = "chkGFlag3"
        Me.chkGFlag3.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag3.TabIndex = 97
        Me.chkGFlag3.Tag = "GFlag3"
        Me.chkGFlag3.Text = "Flag 3"
        Me.chkGFlag3.UseVisualStyleBackColor = True
        '
        'lblProcessWhat
        '
        Me.lblProcessWhat.AutoSize = True
        Me.lblProcessWhat.Location = New System.Drawing.Point(11, 168)
        Me.lblProcessWhat.Name = "lblProcessWhat"
        Me.lblProcessWhat.Size = New System.Drawing.Size(74, 13)
        Me.lblProcessWhat.TabIndex = 40
        Me.lblProcessWhat.Text = "Process What"
        '
        'chkGFlag2
        '
        Me.chkGFlag2.AutoSize = True
        Me.chkGFlag2.Location = New System.Drawing.Point(231, 521)
        Me.chkGFlag2.Name = "chkGFlag2"
        Me.chkGFlag2.Size = New System.Drawing.Size(55, 17)
        Me.chkGFlag2.TabIndex = 96
        Me.chkGFlag2.Tag = "GFlag2"
        Me.chkGFlag2.Text = "Flag 2"
        Me.chkGFlag2.UseVisualStyleBackColor = True
        '
        'chkBuildSingleFile
        '
        Me.chkBuildSingleFile.AutoSize = True
        Me.chkBuildSingleFile.Location = New System.Drawing.Point(9, 119)
        Me.chkBuildSingleFile.Name = "chkBuildSingleFile"
        Me.chkBuildSingleFile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBuildSingleFile.Size = New System.Drawing.Size(100, 17)
        Me.chkBuildSingleFile.TabIndex = 41
        Me.chkBuildSingleFile.Tag = "BuildSingleFile"
        Me.chkBuildSingleFile.Text = "Build Single File"
        Me.chkBuildSingleFile.UseVisualStyleBackColor = True
        '
        'chkBuildRootOnce
        '
        Me.chkBuildRootOnce.AutoSize = True
        Me.chkBuildRootOnce.Location = New System.Drawing.Point(126, 120)
        Me.chkBuildRootOnce.Margin = New System.Windows.Forms.Padding(2)
        Me.chkBuildRootOnce.Name = "chkBuildRootOnce"
        Me.chkBuildRootOnce.Size = New System.Drawing.Size(104, 17)
        Me.chkBuildRootOnce.TabIndex = 42
        Me.chkBuildRootOnce.Tag = "BuildRootOnce"
        Me.chkBuildRootOnce.Text = "Build Root Once"
        Me.chkBuildRootOnce.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(520, 482)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(26, 13)
        Me.Label145.TabIndex = 52
        Me.Label145.Text = "URI"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 190)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "Tables"
        '
        'txtURI
        '
        Me.txtURI.Location = New System.Drawing.Point(610, 480)
        Me.txtURI.Name = "txtURI"
        Me.txtURI.Size = New System.Drawing.Size(411, 20)
        Me.txtURI.TabIndex = 51
        Me.txtURI.Tag = "URI"
        '
        'txtAuthorName
        '
        Me.txtAuthorName.Location = New System.Drawing.Point(101, 304)
        Me.txtAuthorName.Name = "txtAuthorName"
        Me.txtAuthorName.Size = New System.Drawing.Size(200, 20)
        Me.txtAuthorName.TabIndex = 9
        Me.txtAuthorName.Tag = "AuthorName"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(11, 483)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(29, 13)
        Me.Label143.TabIndex = 50
        Me.Label143.Text = "URL"
        '
        'txtClassName
        '
        Me.txtClassName.Location = New System.Drawing.Point(101, 281)
        Me.txtClassName.Name = "txtClassName"
        Me.txtClassName.Size = New System.Drawing.Size(200, 20)
        Me.txtClassName.TabIndex = 8
        Me.txtClassName.Tag = "ClassName"
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(101, 478)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(411, 20)
        Me.txtURL.TabIndex = 49
        Me.txtURL.Tag = "URL"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Class Name"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(520, 460)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(80, 13)
        Me.Label140.TabIndex = 48
        Me.Label140.Text = "Interface Name"
        '
        'cboOutputLanguage
        '
        Me.cboOutputLanguage.FormattingEnabled = True
        Me.cboOutputLanguage.Items.AddRange(New Object() {"VB", "C#"})
        Me.cboOutputLanguage.Location = New System.Drawing.Point(101, 326)
        Me.cboOutputLanguage.Name = "cboOutputLanguage"
        Me.cboOutputLanguage.Size = New System.Drawing.Size(76, 21)
        Me.cboOutputLanguage.TabIndex = 10
        Me.cboOutputLanguage.Tag = "OutputLanguage"
        '
        'txtInterfaceName
        '
        Me.txtInterfaceName.Location = New System.Drawing.Point(610, 458)
        Me.txtInterfaceName.Name = "txtInterfaceName"
        Me.txtInterfaceName.Size = New System.Drawing.Size(411, 20)
        Me.txtInterfaceName.TabIndex = 47
        Me.txtInterfaceName.Tag = "InterfaceName"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 327)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Language"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(11, 458)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(74, 13)
        Me.Label139.TabIndex = 46
        Me.Label139.Text = "Service Name"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(11, 306)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 13)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Author Name"
        '
        'txtServiceName
        '
        Me.txtServiceName.Location = New System.Drawing.Point(101, 456)
        Me.txtServiceName.Name = "txtServiceName"
        Me.txtServiceName.Size = New System.Drawing.Size(411, 20)
        Me.txtServiceName.TabIndex = 45
        Me.txtServiceName.Tag = "ServiceName"
        '
        'txtFieldWidth
        '
        Me.txtFieldWidth.Location = New System.Drawing.Point(280, 328)
        Me.txtFieldWidth.Name = "txtFieldWidth"
        Me.txtFieldWidth.Size = New System.Drawing.Size(76, 20)
        Me.txtFieldWidth.TabIndex = 11
        Me.txtFieldWidth.Tag = "FieldWidth"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(8, 432)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 13)
        Me.Label51.TabIndex = 38
        Me.Label51.Text = "Connection String"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(190, 331)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(84, 13)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Character Width"
        '
        'txtConnectionString
        '
        Me.txtConnectionString.Location = New System.Drawing.Point(101, 430)
        Me.txtConnectionString.Name = "txtConnectionString"
        Me.txtConnectionString.Size = New System.Drawing.Size(411, 20)
        Me.txtConnectionString.TabIndex = 17
        Me.txtConnectionString.Tag = "ConnectionString"
        '
        'txtNameSpace
        '
        Me.txtNameSpace.Location = New System.Drawing.Point(101, 355)
        Me.txtNameSpace.Name = "txtNameSpace"
        Me.txtNameSpace.Size = New System.Drawing.Size(411, 20)
        Me.txtNameSpace.TabIndex = 12
        Me.txtNameSpace.Tag = "NameSpace"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(520, 408)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(58, 13)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "Trademark"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(11, 357)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 13)
        Me.Label48.TabIndex = 29
        Me.Label48.Text = "Namespace"
        '
        'txtTrademark
        '
        Me.txtTrademark.Location = New System.Drawing.Point(610, 406)
        Me.txtTrademark.Name = "txtTrademark"
        Me.txtTrademark.Size = New System.Drawing.Size(411, 20)
        Me.txtTrademark.TabIndex = 16
        Me.txtTrademark.Tag = "Trademark"
        '
        'txtVersion
        '
        Me.txtVersion.Location = New System.Drawing.Point(101, 378)
        Me.txtVersion.Name = "txtVersion"
        Me.txtVersion.Size = New System.Drawing.Size(411, 20)
        Me.txtVersion.TabIndex = 13
        Me.txtVersion.Tag = "Version"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(11, 406)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(51, 13)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Company"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(11, 380)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(42, 13)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "Version"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(101, 404)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(411, 20)
        Me.txtCompany.TabIndex = 15
        Me.txtCompany.Tag = "Company"
        '
        'txtFileVersion
        '
        Me.txtFileVersion.Location = New System.Drawing.Point(610, 380)
        Me.txtFileVersion.Name = "txtFileVersion"
        Me.txtFileVersion.Size = New System.Drawing.Size(411, 20)
        Me.txtFileVersion.TabIndex = 14
        Me.txtFileVersion.Tag = "FileVersion"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(520, 382)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 13)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "File Version"
        '
        'tabDBSettings
        '
        Me.tabDBSettings.Controls.Add(Me.tabConfigSettings)
        Me.tabDBSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabDBSettings.Name = "tabDBSettings"
        Me.tabDBSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDBSettings.Size = New System.Drawing.Size(1059, 664)
        Me.tabDBSettings.TabIndex = 3
        Me.tabDBSettings.Text = "DB Layout Settings"
        Me.tabDBSettings.UseVisualStyleBackColor = True
        '
        'tabConfigSettings
        '
        Me.tabConfigSettings.Controls.Add(Me.tabFieldSettings)
        Me.tabConfigSettings.Controls.Add(Me.tabTableSettings)
        Me.tabConfigSettings.Controls.Add(Me.tabCodePage)
        Me.tabConfigSettings.Controls.Add(Me.TabPage4)
        Me.tabConfigSettings.Controls.Add(Me.tabGenericSettings)
        Me.tabConfigSettings.Location = New System.Drawing.Point(6, 3)
        Me.tabConfigSettings.Name = "tabConfigSettings"
        Me.tabConfigSettings.SelectedIndex = 0
        Me.tabConfigSettings.Size = New System.Drawing.Size(941, 598)
        Me.tabConfigSettings.TabIndex = 97
        '
        'tabFieldSettings
        '
        Me.tabFieldSettings.Controls.Add(Me.Label32)
        Me.tabFieldSettings.Controls.Add(Me.Label33)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription20)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel20)
        Me.tabFieldSettings.Controls.Add(Me.Label34)
        Me.tabFieldSettings.Controls.Add(Me.Label35)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription19)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel19)
        Me.tabFieldSettings.Controls.Add(Me.Label28)
    End Sub

End Class
