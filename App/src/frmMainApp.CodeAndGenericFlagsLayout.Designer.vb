Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCodeAndGenericFlagsLayout()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        txtTableFlagDescription12.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription12.TabIndex = 182
        txtTableFlagDescription12.Tag = "TableFlag12"
        txtTableFlagLabel12.Location = New System.Drawing.Point(468, 296)
        txtTableFlagLabel12.Name = "txtTableFlagLabel12"
        txtTableFlagLabel12.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel12.TabIndex = 181
        txtTableFlagLabel12.Tag = "TableFlag12"
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(229, 280)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(86, 13)
        Label69.TabIndex = 180
        Label69.Text = "Flag  Description"
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(16, 280)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(74, 13)
        Label70.TabIndex = 179
        Label70.Text = "Flag  Label 11"
        txtTableFlagDescription11.Location = New System.Drawing.Point(232, 296)
        txtTableFlagDescription11.Multiline = True
        txtTableFlagDescription11.Name = "txtTableFlagDescription11"
        txtTableFlagDescription11.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription11.TabIndex = 178
        txtTableFlagDescription11.Tag = "TableFlag11"
        txtTableFlagLabel11.Location = New System.Drawing.Point(19, 296)
        txtTableFlagLabel11.Name = "txtTableFlagLabel11"
        txtTableFlagLabel11.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel11.TabIndex = 177
        txtTableFlagLabel11.Tag = "TableFlag11"
        Label100.AutoSize = True
        Label100.Location = New System.Drawing.Point(678, 225)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(86, 13)
        Label100.TabIndex = 176
        Label100.Text = "Flag  Description"
        Label115.AutoSize = True
        Label115.Location = New System.Drawing.Point(465, 225)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(74, 13)
        Label115.TabIndex = 175
        Label115.Text = "Flag  Label 10"
        txtTableFlagDescription10.Location = New System.Drawing.Point(681, 241)
        txtTableFlagDescription10.Multiline = True
        txtTableFlagDescription10.Name = "txtTableFlagDescription10"
        txtTableFlagDescription10.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription10.TabIndex = 174
        txtTableFlagDescription10.Tag = "TableFlag10"
        txtTableFlagLabel10.Location = New System.Drawing.Point(468, 241)
        txtTableFlagLabel10.Name = "txtTableFlagLabel10"
        txtTableFlagLabel10.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel10.TabIndex = 173
        txtTableFlagLabel10.Tag = "TableFlag10"
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(229, 225)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(86, 13)
        Label116.TabIndex = 172
        Label116.Text = "Flag  Description"
        Label117.AutoSize = True
        Label117.Location = New System.Drawing.Point(16, 225)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(68, 13)
        Label117.TabIndex = 171
        Label117.Text = "Flag  Label 9"
        txtTableFlagDescription9.Location = New System.Drawing.Point(232, 241)
        txtTableFlagDescription9.Multiline = True
        txtTableFlagDescription9.Name = "txtTableFlagDescription9"
        txtTableFlagDescription9.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription9.TabIndex = 170
        txtTableFlagDescription9.Tag = "TableFlag9"
        txtTableFlagLabel9.Location = New System.Drawing.Point(19, 241)
        txtTableFlagLabel9.Name = "txtTableFlagLabel9"
        txtTableFlagLabel9.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel9.TabIndex = 169
        txtTableFlagLabel9.Tag = "TableFlag9"
        Label118.AutoSize = True
        Label118.Location = New System.Drawing.Point(678, 170)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(86, 13)
        Label118.TabIndex = 168
        Label118.Text = "Flag  Description"
        Label119.AutoSize = True
        Label119.Location = New System.Drawing.Point(465, 170)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(68, 13)
        Label119.TabIndex = 167
        Label119.Text = "Flag  Label 8"
        txtTableFlagDescription8.Location = New System.Drawing.Point(681, 187)
        txtTableFlagDescription8.Multiline = True
        txtTableFlagDescription8.Name = "txtTableFlagDescription8"
        txtTableFlagDescription8.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription8.TabIndex = 166
        txtTableFlagDescription8.Tag = "TableFlag8"
        txtTableFlagLabel8.Location = New System.Drawing.Point(468, 187)
        txtTableFlagLabel8.Name = "txtTableFlagLabel8"
        txtTableFlagLabel8.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel8.TabIndex = 165
        txtTableFlagLabel8.Tag = "TableFlag8"
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(229, 170)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(86, 13)
        Label120.TabIndex = 164
        Label120.Text = "Flag  Description"
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(16, 170)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(68, 13)
        Label121.TabIndex = 163
        Label121.Text = "Flag  Label 7"
        txtTableFlagDescription7.Location = New System.Drawing.Point(232, 187)
        txtTableFlagDescription7.Multiline = True
        txtTableFlagDescription7.Name = "txtTableFlagDescription7"
        txtTableFlagDescription7.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription7.TabIndex = 162
        txtTableFlagDescription7.Tag = "TableFlag7"
        txtTableFlagLabel7.Location = New System.Drawing.Point(19, 187)
        txtTableFlagLabel7.Name = "txtTableFlagLabel7"
        txtTableFlagLabel7.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel7.TabIndex = 161
        txtTableFlagLabel7.Tag = "TableFlag7"
        Label122.AutoSize = True
        Label122.Location = New System.Drawing.Point(678, 116)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(86, 13)
        Label122.TabIndex = 160
        Label122.Text = "Flag  Description"
        Label123.AutoSize = True
        Label123.Location = New System.Drawing.Point(465, 116)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(68, 13)
        Label123.TabIndex = 159
        Label123.Text = "Flag  Label 6"
        txtTableFlagDescription6.Location = New System.Drawing.Point(681, 132)
        txtTableFlagDescription6.Multiline = True
        txtTableFlagDescription6.Name = "txtTableFlagDescription6"
        txtTableFlagDescription6.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription6.TabIndex = 158
        txtTableFlagDescription6.Tag = "TableFlag6"
        txtTableFlagLabel6.Location = New System.Drawing.Point(468, 132)
        txtTableFlagLabel6.Name = "txtTableFlagLabel6"
        txtTableFlagLabel6.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel6.TabIndex = 157
        txtTableFlagLabel6.Tag = "TableFlag6"
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(229, 116)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(86, 13)
        Label124.TabIndex = 156
        Label124.Text = "Flag  Description"
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(16, 116)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(68, 13)
        Label125.TabIndex = 155
        Label125.Text = "Flag  Label 5"
        txtTableFlagDescription5.Location = New System.Drawing.Point(232, 132)
        txtTableFlagDescription5.Multiline = True
        txtTableFlagDescription5.Name = "txtTableFlagDescription5"
        txtTableFlagDescription5.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription5.TabIndex = 154
        txtTableFlagDescription5.Tag = "TableFlag5"
        txtTableFlagLabel5.Location = New System.Drawing.Point(19, 132)
        txtTableFlagLabel5.Name = "txtTableFlagLabel5"
        txtTableFlagLabel5.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel5.TabIndex = 153
        txtTableFlagLabel5.Tag = "TableFlag5"
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(678, 63)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(86, 13)
        Label126.TabIndex = 152
        Label126.Text = "Flag  Description"
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(465, 63)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(68, 13)
        Label127.TabIndex = 151
        Label127.Text = "Flag  Label 4"
        txtTableFlagDescription4.Location = New System.Drawing.Point(681, 79)
        txtTableFlagDescription4.Multiline = True
        txtTableFlagDescription4.Name = "txtTableFlagDescription4"
        txtTableFlagDescription4.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription4.TabIndex = 150
        txtTableFlagDescription4.Tag = "TableFlag4"
        txtTableFlagLabel4.Location = New System.Drawing.Point(468, 79)
        txtTableFlagLabel4.Name = "txtTableFlagLabel4"
        txtTableFlagLabel4.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel4.TabIndex = 149
        txtTableFlagLabel4.Tag = "TableFlag4"
        Label128.AutoSize = True
        Label128.Location = New System.Drawing.Point(229, 63)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(86, 13)
        Label128.TabIndex = 148
        Label128.Text = "Flag  Description"
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(16, 63)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(68, 13)
        Label129.TabIndex = 147
        Label129.Text = "Flag  Label 3"
        txtTableFlagDescription3.Location = New System.Drawing.Point(232, 79)
        txtTableFlagDescription3.Multiline = True
        txtTableFlagDescription3.Name = "txtTableFlagDescription3"
        txtTableFlagDescription3.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription3.TabIndex = 146
        txtTableFlagDescription3.Tag = "TableFlag3"
        txtTableFlagLabel3.Location = New System.Drawing.Point(19, 79)
        txtTableFlagLabel3.Name = "txtTableFlagLabel3"
        txtTableFlagLabel3.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel3.TabIndex = 145
        txtTableFlagLabel3.Tag = "TableFlag3"
        Label130.AutoSize = True
        Label130.Location = New System.Drawing.Point(678, 8)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(86, 13)
        Label130.TabIndex = 144
        Label130.Text = "Flag  Description"
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(465, 8)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(68, 13)
        Label131.TabIndex = 143
        Label131.Text = "Flag  Label 2"
        txtTableFlagDescription2.Location = New System.Drawing.Point(681, 24)
        txtTableFlagDescription2.Multiline = True
        txtTableFlagDescription2.Name = "txtTableFlagDescription2"
        txtTableFlagDescription2.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription2.TabIndex = 142
        txtTableFlagDescription2.Tag = "TableFlag2"
        txtTableFlagLabel2.Location = New System.Drawing.Point(468, 24)
        txtTableFlagLabel2.Name = "txtTableFlagLabel2"
        txtTableFlagLabel2.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel2.TabIndex = 141
        txtTableFlagLabel2.Tag = "TableFlag2"
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(229, 8)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(86, 13)
        Label132.TabIndex = 140
        Label132.Text = "Flag  Description"
        Label133.AutoSize = True
        Label133.Location = New System.Drawing.Point(16, 8)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(68, 13)
        Label133.TabIndex = 139
        Label133.Text = "Flag  Label 1"
        txtTableFlagDescription1.Location = New System.Drawing.Point(232, 24)
        txtTableFlagDescription1.Multiline = True
        txtTableFlagDescription1.Name = "txtTableFlagDescription1"
        txtTableFlagDescription1.Size = New System.Drawing.Size(226, 35)
        txtTableFlagDescription1.TabIndex = 138
        txtTableFlagDescription1.Tag = "TableFlag1"
        txtTableFlagLabel1.Location = New System.Drawing.Point(19, 24)
        txtTableFlagLabel1.Name = "txtTableFlagLabel1"
        txtTableFlagLabel1.Size = New System.Drawing.Size(198, 20)
        txtTableFlagLabel1.TabIndex = 137
        txtTableFlagLabel1.Tag = "TableFlag1"
        '
        'tabCodePage
        '
        Me.tabCodePage.Controls.Add(Me.lblProperties)
        Me.tabCodePage.Controls.Add(Me.txtFunctionCode)
        Me.tabCodePage.Controls.Add(Me.dgvFieldFunctions)
        Me.tabCodePage.Location = New System.Drawing.Point(4, 22)
        Me.tabCodePage.Margin = New System.Windows.Forms.Padding(2)
        Me.tabCodePage.Name = "tabCodePage"
        Me.tabCodePage.Padding = New System.Windows.Forms.Padding(2)
        Me.tabCodePage.Size = New System.Drawing.Size(933, 572)
        Me.tabCodePage.TabIndex = 2
        Me.tabCodePage.Text = "Code "
        Me.tabCodePage.UseVisualStyleBackColor = True
        '
        'lblProperties
        '
        Me.lblProperties.AutoSize = True
        Me.lblProperties.Location = New System.Drawing.Point(17, 6)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(111, 13)
        Me.lblProperties.TabIndex = 180
        Me.lblProperties.Text = "Properties Assignment"
        '
        'txtFunctionCode
        '
        Me.txtFunctionCode.AcceptsReturn = True
        Me.txtFunctionCode.AcceptsTab = True
        Me.txtFunctionCode.Location = New System.Drawing.Point(20, 145)
        Me.txtFunctionCode.Multiline = True
        Me.txtFunctionCode.Name = "txtFunctionCode"
        Me.txtFunctionCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFunctionCode.Size = New System.Drawing.Size(896, 404)
        Me.txtFunctionCode.TabIndex = 179
        Me.txtFunctionCode.Tag = "FunctionCode"
        '
        'dgvFieldFunctions
        '
        Me.dgvFieldFunctions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvFieldFunctions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvFieldFunctions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvFieldFunctions.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvFieldFunctions.Location = New System.Drawing.Point(18, 22)
        Me.dgvFieldFunctions.Name = "dgvFieldFunctions"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvFieldFunctions.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvFieldFunctions.RowHeadersWidth = 25
        Me.dgvFieldFunctions.RowTemplate.Height = 18
        Me.dgvFieldFunctions.Size = New System.Drawing.Size(898, 90)
        Me.dgvFieldFunctions.TabIndex = 178
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label147)
        Me.TabPage4.Controls.Add(Me.dgvPropCustom)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(933, 572)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Property Settings"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(15, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(111, 13)
        Me.Label147.TabIndex = 182
        Me.Label147.Text = "Properties Assignment"
        '
        'dgvPropCustom
        '
        Me.dgvPropCustom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPropCustom.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPropCustom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPropCustom.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPropCustom.Location = New System.Drawing.Point(16, 28)
        Me.dgvPropCustom.Name = "dgvPropCustom"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPropCustom.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvPropCustom.RowHeadersWidth = 25
        Me.dgvPropCustom.RowTemplate.Height = 18
        Me.dgvPropCustom.Size = New System.Drawing.Size(898, 233)
        Me.dgvPropCustom.TabIndex = 181
        '
        'tabGenericSettings
        '
        Me.tabGenericSettings.Controls.Add(Me.Label150)
        Me.tabGenericSettings.Controls.Add(Me.Label151)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription20)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel20)
        Me.tabGenericSettings.Controls.Add(Me.Label152)
        Me.tabGenericSettings.Controls.Add(Me.Label153)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription19)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel19)
        Me.tabGenericSettings.Controls.Add(Me.Label154)
        Me.tabGenericSettings.Controls.Add(Me.Label155)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription18)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel18)
        Me.tabGenericSettings.Controls.Add(Me.Label156)
        Me.tabGenericSettings.Controls.Add(Me.Label157)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription17)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel17)
        Me.tabGenericSettings.Controls.Add(Me.Label158)
        Me.tabGenericSettings.Controls.Add(Me.Label159)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription16)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel16)
        Me.tabGenericSettings.Controls.Add(Me.Label160)
        Me.tabGenericSettings.Controls.Add(Me.Label161)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription15)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel15)
        Me.tabGenericSettings.Controls.Add(Me.Label162)
        Me.tabGenericSettings.Controls.Add(Me.Label163)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription14)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel14)
        Me.tabGenericSettings.Controls.Add(Me.Label164)
        Me.tabGenericSettings.Controls.Add(Me.Label165)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription13)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel13)
        Me.tabGenericSettings.Controls.Add(Me.Label166)
        Me.tabGenericSettings.Controls.Add(Me.Label167)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription12)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel12)
        Me.tabGenericSettings.Controls.Add(Me.Label168)
        Me.tabGenericSettings.Controls.Add(Me.Label169)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription11)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel11)
        Me.tabGenericSettings.Controls.Add(Me.Label170)
        Me.tabGenericSettings.Controls.Add(Me.Label171)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription10)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel10)
        Me.tabGenericSettings.Controls.Add(Me.Label172)
        Me.tabGenericSettings.Controls.Add(Me.Label173)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription9)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel9)
        Me.tabGenericSettings.Controls.Add(Me.Label174)
        Me.tabGenericSettings.Controls.Add(Me.Label175)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription8)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel8)
        Me.tabGenericSettings.Controls.Add(Me.Label176)
        Me.tabGenericSettings.Controls.Add(Me.Label177)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription7)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel7)
        Me.tabGenericSettings.Controls.Add(Me.Label178)
        Me.tabGenericSettings.Controls.Add(Me.Label179)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription6)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel6)
        Me.tabGenericSettings.Controls.Add(Me.Label180)
        Me.tabGenericSettings.Controls.Add(Me.Label181)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription5)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel5)
        Me.tabGenericSettings.Controls.Add(Me.Label182)
        Me.tabGenericSettings.Controls.Add(Me.Label183)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription4)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel4)
        Me.tabGenericSettings.Controls.Add(Me.Label184)
        Me.tabGenericSettings.Controls.Add(Me.Label185)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription3)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel3)
        Me.tabGenericSettings.Controls.Add(Me.Label186)
        Me.tabGenericSettings.Controls.Add(Me.Label187)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription2)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel2)
        Me.tabGenericSettings.Controls.Add(Me.Label188)
        Me.tabGenericSettings.Controls.Add(Me.Label189)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagDescription1)
        Me.tabGenericSettings.Controls.Add(Me.txtGFlagLabel1)
        Me.tabGenericSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabGenericSettings.Name = "tabGenericSettings"
        Me.tabGenericSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGenericSettings.Size = New System.Drawing.Size(933, 572)
        Me.tabGenericSettings.TabIndex = 4
        Me.tabGenericSettings.Text = "Generic Flag Text"
        Me.tabGenericSettings.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(683, 506)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(86, 13)
        Me.Label150.TabIndex = 256
        Me.Label150.Text = "Flag  Description"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(470, 506)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(74, 13)
        Me.Label151.TabIndex = 255
        Me.Label151.Text = "Flag  Label 20"
        '
        'txtGFlagDescription20
        '
        Me.txtGFlagDescription20.Location = New System.Drawing.Point(686, 522)
        Me.txtGFlagDescription20.Multiline = True
        Me.txtGFlagDescription20.Name = "txtGFlagDescription20"
        Me.txtGFlagDescription20.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription20.TabIndex = 254
        Me.txtGFlagDescription20.Tag = "GFlag20"
        '
        'txtGFlagLabel20
        '
        Me.txtGFlagLabel20.Location = New System.Drawing.Point(473, 522)
        Me.txtGFlagLabel20.Name = "txtGFlagLabel20"
        Me.txtGFlagLabel20.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel20.TabIndex = 253
        Me.txtGFlagLabel20.Tag = "GFlag20"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(234, 506)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(86, 13)
        Me.Label152.TabIndex = 252
        Me.Label152.Text = "Flag  Description"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(21, 506)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(74, 13)
        Me.Label153.TabIndex = 251
        Me.Label153.Text = "Flag  Label 19"
        '
        'txtGFlagDescription19
        '
        Me.txtGFlagDescription19.Location = New System.Drawing.Point(237, 522)
        Me.txtGFlagDescription19.Multiline = True
        Me.txtGFlagDescription19.Name = "txtGFlagDescription19"
        Me.txtGFlagDescription19.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription19.TabIndex = 250
        Me.txtGFlagDescription19.Tag = "GFlag19"
        '
        'txtGFlagLabel19
        '
        Me.txtGFlagLabel19.Location = New System.Drawing.Point(24, 522)
        Me.txtGFlagLabel19.Name = "txtGFlagLabel19"
        Me.txtGFlagLabel19.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel19.TabIndex = 249
        Me.txtGFlagLabel19.Tag = "GFlag19"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(683, 449)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(86, 13)
        Me.Label154.TabIndex = 248
        Me.Label154.Text = "Flag  Description"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(470, 449)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(74, 13)
        Me.Label155.TabIndex = 247
        Me.Label155.Text = "Flag  Label 18"
        '
        'txtGFlagDescription18
        '
        Me.txtGFlagDescription18.Location = New System.Drawing.Point(686, 465)
        Me.txtGFlagDescription18.Multiline = True
        Me.txtGFlagDescription18.Name = "txtGFlagDescription18"
        Me.txtGFlagDescription18.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription18.TabIndex = 246
        Me.txtGFlagDescription18.Tag = "GFlag18"
        '
        'txtGFlagLabel18
        '
        Me.txtGFlagLabel18.Location = New System.Drawing.Point(473, 465)
        Me.txtGFlagLabel18.Name = "txtGFlagLabel18"
        Me.txtGFlagLabel18.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel18.TabIndex = 245
        Me.txtGFlagLabel18.Tag = "GFlag18"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(234, 449)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(86, 13)
        Me.Label156.TabIndex = 244
        Me.Label156.Text = "Flag  Description"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(21, 449)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(74, 13)
        Me.Label157.TabIndex = 243
        Me.Label157.Text = "Flag  Label 17"
        '
        'txtGFlagDescription17
        '
        Me.txtGFlagDescription17.Location = New System.Drawing.Point(237, 465)
        Me.txtGFlagDescription17.Multiline = True
        Me.txtGFlagDescription17.Name = "txtGFlagDescription17"
        Me.txtGFlagDescription17.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription17.TabIndex = 242
        Me.txtGFlagDescription17.Tag = "GFlag17"
        '
        'txtGFlagLabel17
        '
        Me.txtGFlagLabel17.Location = New System.Drawing.Point(24, 465)
        Me.txtGFlagLabel17.Name = "txtGFlagLabel17"
        Me.txtGFlagLabel17.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel17.TabIndex = 241
        Me.txtGFlagLabel17.Tag = "GFlag17"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(683, 394)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(86, 13)
        Me.Label158.TabIndex = 240
        Me.Label158.Text = "Flag  Description"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(470, 394)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(74, 13)
        Me.Label159.TabIndex = 239
        Me.Label159.Text = "Flag  Label 16"
        '
        'txtGFlagDescription16
        '
        Me.txtGFlagDescription16.Location = New System.Drawing.Point(686, 410)
        Me.txtGFlagDescription16.Multiline = True
        Me.txtGFlagDescription16.Name = "txtGFlagDescription16"
        Me.txtGFlagDescription16.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription16.TabIndex = 238
        Me.txtGFlagDescription16.Tag = "GFlag16"
        '
        'txtGFlagLabel16
        '
        Me.txtGFlagLabel16.Location = New System.Drawing.Point(473, 410)
        Me.txtGFlagLabel16.Name = "txtGFlagLabel16"
        Me.txtGFlagLabel16.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel16.TabIndex = 237
        Me.txtGFlagLabel16.Tag = "GFlag16"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(234, 394)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(86, 13)
        Me.Label160.TabIndex = 236
        Me.Label160.Text = "Flag  Description"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(21, 394)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(74, 13)
        Me.Label161.TabIndex = 235
        Me.Label161.Text = "Flag  Label 15"
        '
        'txtGFlagDescription15
        '
        Me.txtGFlagDescription15.Location = New System.Drawing.Point(237, 410)
        Me.txtGFlagDescription15.Multiline = True
        Me.txtGFlagDescription15.Name = "txtGFlagDescription15"
        Me.txtGFlagDescription15.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription15.TabIndex = 234
        Me.txtGFlagDescription15.Tag = "GFlag15"
        '
        'txtGFlagLabel15
        '
        Me.txtGFlagLabel15.Location = New System.Drawing.Point(24, 410)
        Me.txtGFlagLabel15.Name = "txtGFlagLabel15"
        Me.txtGFlagLabel15.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel15.TabIndex = 233
        Me.txtGFlagLabel15.Tag = "GFlag15"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(683, 341)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(86, 13)
        Me.Label162.TabIndex = 232
        Me.Label162.Text = "Flag  Description"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(470, 341)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(74, 13)
        Me.Label163.TabIndex = 231
        Me.Label163.Text = "Flag  Label 14"
        '
        'txtGFlagDescription14
        '
        Me.txtGFlagDescription14.Location = New System.Drawing.Point(686, 357)
        Me.txtGFlagDescription14.Multiline = True
        Me.txtGFlagDescription14.Name = "txtGFlagDescription14"
        Me.txtGFlagDescription14.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription14.TabIndex = 230
        Me.txtGFlagDescription14.Tag = "GFlag14"
        '
        'txtGFlagLabel14
        '
        Me.txtGFlagLabel14.Location = New System.Drawing.Point(473, 357)
        Me.txtGFlagLabel14.Name = "txtGFlagLabel14"
        Me.txtGFlagLabel14.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel14.TabIndex = 229
        Me.txtGFlagLabel14.Tag = "GFlag14"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(234, 341)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(86, 13)
        Me.Label164.TabIndex = 228
        Me.Label164.Text = "Flag  Description"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(21, 341)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(74, 13)
        Me.Label165.TabIndex = 227
        Me.Label165.Text = "Flag  Label 13"
        '
        'txtGFlagDescription13
        '
        Me.txtGFlagDescription13.Location = New System.Drawing.Point(237, 357)
        Me.txtGFlagDescription13.Multiline = True
        Me.txtGFlagDescription13.Name = "txtGFlagDescription13"
        Me.txtGFlagDescription13.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription13.TabIndex = 226
        Me.txtGFlagDescription13.Tag = "GFlag13"
        '
        'txtGFlagLabel13
        '
        Me.txtGFlagLabel13.Location = New System.Drawing.Point(24, 357)
        Me.txtGFlagLabel13.Name = "txtGFlagLabel13"
        Me.txtGFlagLabel13.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel13.TabIndex = 225
        Me.txtGFlagLabel13.Tag = "GFlag13"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(683, 287)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(86, 13)
        Me.Label166.TabIndex = 224
        Me.Label166.Text = "Flag  Description"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(470, 287)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(74, 13)
        Me.Label167.TabIndex = 223
        Me.Label167.Text = "Flag  Label 12"
        '
        'txtGFlagDescription12
        '
        Me.txtGFlagDescription12.Location = New System.Drawing.Point(686, 303)
        Me.txtGFlagDescription12.Multiline = True
        Me.txtGFlagDescription12.Name = "txtGFlagDescription12"
        Me.txtGFlagDescription12.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription12.TabIndex = 222
        Me.txtGFlagDescription12.Tag = "GFlag12"
        '
        'txtGFlagLabel12
        '
        Me.txtGFlagLabel12.Location = New System.Drawing.Point(473, 303)
        Me.txtGFlagLabel12.Name = "txtGFlagLabel12"
        Me.txtGFlagLabel12.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel12.TabIndex = 221
        Me.txtGFlagLabel12.Tag = "GFlag12"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(234, 287)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(86, 13)
        Me.Label168.TabIndex = 220
        Me.Label168.Text = "Flag  Description"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(21, 287)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(74, 13)
        Me.Label169.TabIndex = 219
        Me.Label169.Text = "Flag  Label 11"
        '
        'txtGFlagDescription11
        '
        Me.txtGFlagDescription11.Location = New System.Drawing.Point(237, 303)
        Me.txtGFlagDescription11.Multiline = True
        Me.txtGFlagDescription11.Name = "txtGFlagDescription11"
        Me.txtGFlagDescription11.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription11.TabIndex = 218
        Me.txtGFlagDescription11.Tag = "GFlag11"
        '
        'txtGFlagLabel11
        '
        Me.txtGFlagLabel11.Location = New System.Drawing.Point(24, 303)
        Me.txtGFlagLabel11.Name = "txtGFlagLabel11"
        Me.txtGFlagLabel11.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel11.TabIndex = 217
        Me.txtGFlagLabel11.Tag = "GFlag11"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(683, 232)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(86, 13)
        Me.Label170.TabIndex = 216
        Me.Label170.Text = "Flag  Description"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(470, 232)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(74, 13)
        Me.Label171.TabIndex = 215
        Me.Label171.Text = "Flag  Label 10"
        '
        'txtGFlagDescription10
        '
        Me.txtGFlagDescription10.Location = New System.Drawing.Point(686, 248)
        Me.txtGFlagDescription10.Multiline = True
        Me.txtGFlagDescription10.Name = "txtGFlagDescription10"
        Me.txtGFlagDescription10.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription10.TabIndex = 214
        Me.txtGFlagDescription10.Tag = "GFlag10"
        '
        'txtGFlagLabel10
        '
        Me.txtGFlagLabel10.Location = New System.Drawing.Point(473, 248)
        Me.txtGFlagLabel10.Name = "txtGFlagLabel10"
        Me.txtGFlagLabel10.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel10.TabIndex = 213
        Me.txtGFlagLabel10.Tag = "GFlag10"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(234, 232)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(86, 13)
        Me.Label172.TabIndex = 212
        Me.Label172.Text = "Flag  Description"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(21, 232)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(68, 13)
        Me.Label173.TabIndex = 211
        Me.Label173.Text = "Flag  Label 9"
        '
        'txtGFlagDescription9
        '
        Me.txtGFlagDescription9.Location = New System.Drawing.Point(237, 248)
        Me.txtGFlagDescription9.Multiline = True
        Me.txtGFlagDescription9.Name = "txtGFlagDescription9"
        Me.txtGFlagDescription9.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription9.TabIndex = 210
        Me.txtGFlagDescription9.Tag = "GFlag9"
        '
        'txtGFlagLabel9
        '
        Me.txtGFlagLabel9.Location = New System.Drawing.Point(24, 248)
        Me.txtGFlagLabel9.Name = "txtGFlagLabel9"
        Me.txtGFlagLabel9.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel9.TabIndex = 209
        Me.txtGFlagLabel9.Tag = "GFlag9"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(683, 177)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(86, 13)
        Me.Label174.TabIndex = 208
        Me.Label174.Text = "Flag  Description"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(470, 177)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(68, 13)
        Me.Label175.TabIndex = 207
        Me.Label175.Text = "Flag  Label 8"
        '
        'txtGFlagDescription8
        '
        Me.txtGFlagDescription8.Location = New System.Drawing.Point(686, 194)
        Me.txtGFlagDescription8.Multiline = True
        Me.txtGFlagDescription8.Name = "txtGFlagDescription8"
        Me.txtGFlagDescription8.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription8.TabIndex = 206
        Me.txtGFlagDescription8.Tag = "GFlag8"
        '
        'txtGFlagLabel8
        '
        Me.txtGFlagLabel8.Location = New System.Drawing.Point(473, 194)
        Me.txtGFlagLabel8.Name = "txtGFlagLabel8"
        Me.txtGFlagLabel8.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel8.TabIndex = 205
        Me.txtGFlagLabel8.Tag = "GFlag8"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(234, 177)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(86, 13)
        Me.Label176.TabIndex = 204
        Me.Label176.Text = "Flag  Description"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(21, 177)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(68, 13)
        Me.Label177.TabIndex = 203
        Me.Label177.Text = "Flag  Label 7"
        '
        'txtGFlagDescription7
        '
        Me.txtGFlagDescription7.Location = New System.Drawing.Point(237, 194)
        Me.txtGFlagDescription7.Multiline = True
        Me.txtGFlagDescription7.Name = "txtGFlagDescription7"
        Me.txtGFlagDescription7.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription7.TabIndex = 202
        Me.txtGFlagDescription7.Tag = "GFlag7"
        '
        'txtGFlagLabel7
        '
        Me.txtGFlagLabel7.Location = New System.Drawing.Point(24, 194)
        Me.txtGFlagLabel7.Name = "txtGFlagLabel7"
        Me.txtGFlagLabel7.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel7.TabIndex = 201
        Me.txtGFlagLabel7.Tag = "GFlag7"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(683, 123)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(86, 13)
        Me.Label178.TabIndex = 200
        Me.Label178.Text = "Flag  Description"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(470, 123)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(68, 13)
        Me.Label179.TabIndex = 199
        Me.Label179.Text = "Flag  Label 6"
        '
        'txtGFlagDescription6
        '
        Me.txtGFlagDescription6.Location = New System.Drawing.Point(686, 139)
        Me.txtGFlagDescription6.Multiline = True
        Me.txtGFlagDescription6.Name = "txtGFlagDescription6"
        Me.txtGFlagDescription6.Size = New System.Drawing.Size(226, 35)
    End Sub
End Class
