Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFlagSettingsLayout()
        '
        'tabFieldSettings
        '
        Me.tabFieldSettings.Controls.Add(Me.Label29)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription18)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel18)
        Me.tabFieldSettings.Controls.Add(Me.Label30)
        Me.tabFieldSettings.Controls.Add(Me.Label31)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription17)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel17)
        Me.tabFieldSettings.Controls.Add(Me.Label18)
        Me.tabFieldSettings.Controls.Add(Me.Label27)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription16)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel16)
        Me.tabFieldSettings.Controls.Add(Me.Label101)
        Me.tabFieldSettings.Controls.Add(Me.Label102)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription15)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel15)
        Me.tabFieldSettings.Controls.Add(Me.Label103)
        Me.tabFieldSettings.Controls.Add(Me.Label104)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription14)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel14)
        Me.tabFieldSettings.Controls.Add(Me.Label105)
        Me.tabFieldSettings.Controls.Add(Me.Label106)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription13)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel13)
        Me.tabFieldSettings.Controls.Add(Me.Label107)
        Me.tabFieldSettings.Controls.Add(Me.Label108)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription12)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel12)
        Me.tabFieldSettings.Controls.Add(Me.Label109)
        Me.tabFieldSettings.Controls.Add(Me.Label110)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription11)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel11)
        Me.tabFieldSettings.Controls.Add(Me.Label111)
        Me.tabFieldSettings.Controls.Add(Me.Label112)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription10)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel10)
        Me.tabFieldSettings.Controls.Add(Me.Label113)
        Me.tabFieldSettings.Controls.Add(Me.Label114)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription9)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel9)
        Me.tabFieldSettings.Controls.Add(Me.Label91)
        Me.tabFieldSettings.Controls.Add(Me.Label92)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription8)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel8)
        Me.tabFieldSettings.Controls.Add(Me.Label93)
        Me.tabFieldSettings.Controls.Add(Me.Label94)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription7)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel7)
        Me.tabFieldSettings.Controls.Add(Me.Label95)
        Me.tabFieldSettings.Controls.Add(Me.Label96)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription6)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel6)
        Me.tabFieldSettings.Controls.Add(Me.Label97)
        Me.tabFieldSettings.Controls.Add(Me.Label98)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription5)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel5)
        Me.tabFieldSettings.Controls.Add(Me.Label87)
        Me.tabFieldSettings.Controls.Add(Me.Label88)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription4)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel4)
        Me.tabFieldSettings.Controls.Add(Me.Label89)
        Me.tabFieldSettings.Controls.Add(Me.Label90)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription3)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel3)
        Me.tabFieldSettings.Controls.Add(Me.Label85)
        Me.tabFieldSettings.Controls.Add(Me.Label86)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription2)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel2)
        Me.tabFieldSettings.Controls.Add(Me.Label84)
        Me.tabFieldSettings.Controls.Add(Me.Label83)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagDescription1)
        Me.tabFieldSettings.Controls.Add(Me.txtFlagLabel1)
        Me.tabFieldSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabFieldSettings.Name = "tabFieldSettings"
        Me.tabFieldSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFieldSettings.Size = New System.Drawing.Size(933, 572)
        Me.tabFieldSettings.TabIndex = 0
        Me.tabFieldSettings.Text = "Field Flag Text"
        Me.tabFieldSettings.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(678, 512)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(86, 13)
        Me.Label32.TabIndex = 176
        Me.Label32.Text = "Flag  Description"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(465, 512)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 13)
        Me.Label33.TabIndex = 175
        Me.Label33.Text = "Flag  Label 20"
        '
        'txtFlagDescription20
        '
        Me.txtFlagDescription20.Location = New System.Drawing.Point(681, 528)
        Me.txtFlagDescription20.Multiline = True
        Me.txtFlagDescription20.Name = "txtFlagDescription20"
        Me.txtFlagDescription20.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription20.TabIndex = 174
        Me.txtFlagDescription20.Tag = "Flag20"
        '
        'txtFlagLabel20
        '
        Me.txtFlagLabel20.Location = New System.Drawing.Point(468, 528)
        Me.txtFlagLabel20.Name = "txtFlagLabel20"
        Me.txtFlagLabel20.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel20.TabIndex = 173
        Me.txtFlagLabel20.Tag = "Flag20"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(229, 512)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(86, 13)
        Me.Label34.TabIndex = 172
        Me.Label34.Text = "Flag  Description"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 512)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 13)
        Me.Label35.TabIndex = 171
        Me.Label35.Text = "Flag  Label 19"
        '
        'txtFlagDescription19
        '
        Me.txtFlagDescription19.Location = New System.Drawing.Point(232, 528)
        Me.txtFlagDescription19.Multiline = True
        Me.txtFlagDescription19.Name = "txtFlagDescription19"
        Me.txtFlagDescription19.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription19.TabIndex = 170
        Me.txtFlagDescription19.Tag = "Flag19"
        '
        'txtFlagLabel19
        '
        Me.txtFlagLabel19.Location = New System.Drawing.Point(19, 528)
        Me.txtFlagLabel19.Name = "txtFlagLabel19"
        Me.txtFlagLabel19.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel19.TabIndex = 169
        Me.txtFlagLabel19.Tag = "Flag19"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(678, 455)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 13)
        Me.Label28.TabIndex = 168
        Me.Label28.Text = "Flag  Description"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(465, 455)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 13)
        Me.Label29.TabIndex = 167
        Me.Label29.Text = "Flag  Label 18"
        '
        'txtFlagDescription18
        '
        Me.txtFlagDescription18.Location = New System.Drawing.Point(681, 471)
        Me.txtFlagDescription18.Multiline = True
        Me.txtFlagDescription18.Name = "txtFlagDescription18"
        Me.txtFlagDescription18.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription18.TabIndex = 166
        Me.txtFlagDescription18.Tag = "Flag18"
        '
        'txtFlagLabel18
        '
        Me.txtFlagLabel18.Location = New System.Drawing.Point(468, 471)
        Me.txtFlagLabel18.Name = "txtFlagLabel18"
        Me.txtFlagLabel18.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel18.TabIndex = 165
        Me.txtFlagLabel18.Tag = "Flag18"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(229, 455)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 13)
        Me.Label30.TabIndex = 164
        Me.Label30.Text = "Flag  Description"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 455)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 163
        Me.Label31.Text = "Flag  Label 17"
        '
        'txtFlagDescription17
        '
        Me.txtFlagDescription17.Location = New System.Drawing.Point(232, 471)
        Me.txtFlagDescription17.Multiline = True
        Me.txtFlagDescription17.Name = "txtFlagDescription17"
        Me.txtFlagDescription17.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription17.TabIndex = 162
        Me.txtFlagDescription17.Tag = "Flag17"
        '
        'txtFlagLabel17
        '
        Me.txtFlagLabel17.Location = New System.Drawing.Point(19, 471)
        Me.txtFlagLabel17.Name = "txtFlagLabel17"
        Me.txtFlagLabel17.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel17.TabIndex = 161
        Me.txtFlagLabel17.Tag = "Flag17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(678, 400)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 160
        Me.Label18.Text = "Flag  Description"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(465, 400)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 13)
        Me.Label27.TabIndex = 159
        Me.Label27.Text = "Flag  Label 16"
        '
        'txtFlagDescription16
        '
        Me.txtFlagDescription16.Location = New System.Drawing.Point(681, 416)
        Me.txtFlagDescription16.Multiline = True
        Me.txtFlagDescription16.Name = "txtFlagDescription16"
        Me.txtFlagDescription16.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription16.TabIndex = 158
        Me.txtFlagDescription16.Tag = "Flag16"
        '
        'txtFlagLabel16
        '
        Me.txtFlagLabel16.Location = New System.Drawing.Point(468, 416)
        Me.txtFlagLabel16.Name = "txtFlagLabel16"
        Me.txtFlagLabel16.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel16.TabIndex = 157
        Me.txtFlagLabel16.Tag = "Flag16"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(229, 400)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(86, 13)
        Me.Label101.TabIndex = 156
        Me.Label101.Text = "Flag  Description"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(16, 400)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(74, 13)
        Me.Label102.TabIndex = 155
        Me.Label102.Text = "Flag  Label 15"
        '
        'txtFlagDescription15
        '
        Me.txtFlagDescription15.Location = New System.Drawing.Point(232, 416)
        Me.txtFlagDescription15.Multiline = True
        Me.txtFlagDescription15.Name = "txtFlagDescription15"
        Me.txtFlagDescription15.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription15.TabIndex = 154
        Me.txtFlagDescription15.Tag = "Flag15"
        '
        'txtFlagLabel15
        '
        Me.txtFlagLabel15.Location = New System.Drawing.Point(19, 416)
        Me.txtFlagLabel15.Name = "txtFlagLabel15"
        Me.txtFlagLabel15.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel15.TabIndex = 153
        Me.txtFlagLabel15.Tag = "Flag15"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(678, 347)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(86, 13)
        Me.Label103.TabIndex = 152
        Me.Label103.Text = "Flag  Description"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(465, 347)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(74, 13)
        Me.Label104.TabIndex = 151
        Me.Label104.Text = "Flag  Label 14"
        '
        'txtFlagDescription14
        '
        Me.txtFlagDescription14.Location = New System.Drawing.Point(681, 363)
        Me.txtFlagDescription14.Multiline = True
        Me.txtFlagDescription14.Name = "txtFlagDescription14"
        Me.txtFlagDescription14.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription14.TabIndex = 150
        Me.txtFlagDescription14.Tag = "Flag14"
        '
        'txtFlagLabel14
        '
        Me.txtFlagLabel14.Location = New System.Drawing.Point(468, 363)
        Me.txtFlagLabel14.Name = "txtFlagLabel14"
        Me.txtFlagLabel14.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel14.TabIndex = 149
        Me.txtFlagLabel14.Tag = "Flag14"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(229, 347)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(86, 13)
        Me.Label105.TabIndex = 148
        Me.Label105.Text = "Flag  Description"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(16, 347)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(74, 13)
        Me.Label106.TabIndex = 147
        Me.Label106.Text = "Flag  Label 13"
        '
        'txtFlagDescription13
        '
        Me.txtFlagDescription13.Location = New System.Drawing.Point(232, 363)
        Me.txtFlagDescription13.Multiline = True
        Me.txtFlagDescription13.Name = "txtFlagDescription13"
        Me.txtFlagDescription13.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription13.TabIndex = 146
        Me.txtFlagDescription13.Tag = "Flag13"
        '
        'txtFlagLabel13
        '
        Me.txtFlagLabel13.Location = New System.Drawing.Point(19, 363)
        Me.txtFlagLabel13.Name = "txtFlagLabel13"
        Me.txtFlagLabel13.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel13.TabIndex = 145
        Me.txtFlagLabel13.Tag = "Flag13"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(678, 293)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(86, 13)
        Me.Label107.TabIndex = 144
        Me.Label107.Text = "Flag  Description"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(465, 293)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(74, 13)
        Me.Label108.TabIndex = 143
        Me.Label108.Text = "Flag  Label 12"
        '
        'txtFlagDescription12
        '
        Me.txtFlagDescription12.Location = New System.Drawing.Point(681, 309)
        Me.txtFlagDescription12.Multiline = True
        Me.txtFlagDescription12.Name = "txtFlagDescription12"
        Me.txtFlagDescription12.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription12.TabIndex = 142
        Me.txtFlagDescription12.Tag = "Flag12"
        '
        'txtFlagLabel12
        '
        Me.txtFlagLabel12.Location = New System.Drawing.Point(468, 309)
        Me.txtFlagLabel12.Name = "txtFlagLabel12"
        Me.txtFlagLabel12.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel12.TabIndex = 141
        Me.txtFlagLabel12.Tag = "Flag12"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(229, 293)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(86, 13)
        Me.Label109.TabIndex = 140
        Me.Label109.Text = "Flag  Description"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(16, 293)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(74, 13)
        Me.Label110.TabIndex = 139
        Me.Label110.Text = "Flag  Label 11"
        '
        'txtFlagDescription11
        '
        Me.txtFlagDescription11.Location = New System.Drawing.Point(232, 309)
        Me.txtFlagDescription11.Multiline = True
        Me.txtFlagDescription11.Name = "txtFlagDescription11"
        Me.txtFlagDescription11.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription11.TabIndex = 138
        Me.txtFlagDescription11.Tag = "Flag11"
        '
        'txtFlagLabel11
        '
        Me.txtFlagLabel11.Location = New System.Drawing.Point(19, 309)
        Me.txtFlagLabel11.Name = "txtFlagLabel11"
        Me.txtFlagLabel11.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel11.TabIndex = 137
        Me.txtFlagLabel11.Tag = "Flag11"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(678, 238)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(86, 13)
        Me.Label111.TabIndex = 136
        Me.Label111.Text = "Flag  Description"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(465, 238)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(74, 13)
        Me.Label112.TabIndex = 135
        Me.Label112.Text = "Flag  Label 10"
        '
        'txtFlagDescription10
        '
        Me.txtFlagDescription10.Location = New System.Drawing.Point(681, 254)
        Me.txtFlagDescription10.Multiline = True
        Me.txtFlagDescription10.Name = "txtFlagDescription10"
        Me.txtFlagDescription10.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription10.TabIndex = 134
        Me.txtFlagDescription10.Tag = "Flag10"
        '
        'txtFlagLabel10
        '
        Me.txtFlagLabel10.Location = New System.Drawing.Point(468, 254)
        Me.txtFlagLabel10.Name = "txtFlagLabel10"
        Me.txtFlagLabel10.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel10.TabIndex = 133
        Me.txtFlagLabel10.Tag = "Flag10"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(229, 238)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(86, 13)
        Me.Label113.TabIndex = 132
        Me.Label113.Text = "Flag  Description"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(16, 238)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(68, 13)
        Me.Label114.TabIndex = 131
        Me.Label114.Text = "Flag  Label 9"
        '
        'txtFlagDescription9
        '
        Me.txtFlagDescription9.Location = New System.Drawing.Point(232, 254)
        Me.txtFlagDescription9.Multiline = True
        Me.txtFlagDescription9.Name = "txtFlagDescription9"
        Me.txtFlagDescription9.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription9.TabIndex = 130
        Me.txtFlagDescription9.Tag = "Flag9"
        '
        'txtFlagLabel9
        '
        Me.txtFlagLabel9.Location = New System.Drawing.Point(19, 254)
        Me.txtFlagLabel9.Name = "txtFlagLabel9"
        Me.txtFlagLabel9.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel9.TabIndex = 129
        Me.txtFlagLabel9.Tag = "Flag9"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(678, 183)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(86, 13)
        Me.Label91.TabIndex = 128
        Me.Label91.Text = "Flag  Description"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(465, 183)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(68, 13)
        Me.Label92.TabIndex = 127
        Me.Label92.Text = "Flag  Label 8"
        '
        'txtFlagDescription8
        '
        Me.txtFlagDescription8.Location = New System.Drawing.Point(681, 200)
        Me.txtFlagDescription8.Multiline = True
        Me.txtFlagDescription8.Name = "txtFlagDescription8"
        Me.txtFlagDescription8.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription8.TabIndex = 126
        Me.txtFlagDescription8.Tag = "Flag8"
        '
        'txtFlagLabel8
        '
        Me.txtFlagLabel8.Location = New System.Drawing.Point(468, 200)
        Me.txtFlagLabel8.Name = "txtFlagLabel8"
        Me.txtFlagLabel8.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel8.TabIndex = 125
        Me.txtFlagLabel8.Tag = "Flag8"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(229, 183)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(86, 13)
        Me.Label93.TabIndex = 124
        Me.Label93.Text = "Flag  Description"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(16, 183)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(68, 13)
        Me.Label94.TabIndex = 123
        Me.Label94.Text = "Flag  Label 7"
        '
        'txtFlagDescription7
        '
        Me.txtFlagDescription7.Location = New System.Drawing.Point(232, 200)
        Me.txtFlagDescription7.Multiline = True
        Me.txtFlagDescription7.Name = "txtFlagDescription7"
        Me.txtFlagDescription7.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription7.TabIndex = 122
        Me.txtFlagDescription7.Tag = "Flag7"
        '
        'txtFlagLabel7
        '
        Me.txtFlagLabel7.Location = New System.Drawing.Point(19, 200)
        Me.txtFlagLabel7.Name = "txtFlagLabel7"
        Me.txtFlagLabel7.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel7.TabIndex = 121
        Me.txtFlagLabel7.Tag = "Flag7"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(678, 129)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(86, 13)
        Me.Label95.TabIndex = 120
        Me.Label95.Text = "Flag  Description"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(465, 129)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(68, 13)
        Me.Label96.TabIndex = 119
        Me.Label96.Text = "Flag  Label 6"
        '
        'txtFlagDescription6
        '
        Me.txtFlagDescription6.Location = New System.Drawing.Point(681, 145)
        Me.txtFlagDescription6.Multiline = True
        Me.txtFlagDescription6.Name = "txtFlagDescription6"
        Me.txtFlagDescription6.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription6.TabIndex = 118
        Me.txtFlagDescription6.Tag = "Flag6"
        '
        'txtFlagLabel6
        '
        Me.txtFlagLabel6.Location = New System.Drawing.Point(468, 145)
        Me.txtFlagLabel6.Name = "txtFlagLabel6"
        Me.txtFlagLabel6.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel6.TabIndex = 117
        Me.txtFlagLabel6.Tag = "Flag6"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(229, 129)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(86, 13)
        Me.Label97.TabIndex = 116
        Me.Label97.Text = "Flag  Description"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(16, 129)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(68, 13)
        Me.Label98.TabIndex = 115
        Me.Label98.Text = "Flag  Label 5"
        '
        'txtFlagDescription5
        '
        Me.txtFlagDescription5.Location = New System.Drawing.Point(232, 145)
        Me.txtFlagDescription5.Multiline = True
        Me.txtFlagDescription5.Name = "txtFlagDescription5"
        Me.txtFlagDescription5.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription5.TabIndex = 114
        Me.txtFlagDescription5.Tag = "Flag5"
        '
        'txtFlagLabel5
        '
        Me.txtFlagLabel5.Location = New System.Drawing.Point(19, 145)
        Me.txtFlagLabel5.Name = "txtFlagLabel5"
        Me.txtFlagLabel5.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel5.TabIndex = 113
        Me.txtFlagLabel5.Tag = "Flag5"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(678, 76)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(86, 13)
        Me.Label87.TabIndex = 112
        Me.Label87.Text = "Flag  Description"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(465, 76)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(68, 13)
        Me.Label88.TabIndex = 111
        Me.Label88.Text = "Flag  Label 4"
        '
        'txtFlagDescription4
        '
        Me.txtFlagDescription4.Location = New System.Drawing.Point(681, 92)
        Me.txtFlagDescription4.Multiline = True
        Me.txtFlagDescription4.Name = "txtFlagDescription4"
        Me.txtFlagDescription4.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription4.TabIndex = 110
        Me.txtFlagDescription4.Tag = "Flag4"
        '
        'txtFlagLabel4
        '
        Me.txtFlagLabel4.Location = New System.Drawing.Point(468, 92)
        Me.txtFlagLabel4.Name = "txtFlagLabel4"
        Me.txtFlagLabel4.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel4.TabIndex = 109
        Me.txtFlagLabel4.Tag = "Flag4"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(229, 76)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(86, 13)
        Me.Label89.TabIndex = 108
        Me.Label89.Text = "Flag  Description"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(16, 76)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(68, 13)
        Me.Label90.TabIndex = 107
        Me.Label90.Text = "Flag  Label 3"
        '
        'txtFlagDescription3
        '
        Me.txtFlagDescription3.Location = New System.Drawing.Point(232, 92)
        Me.txtFlagDescription3.Multiline = True
        Me.txtFlagDescription3.Name = "txtFlagDescription3"
        Me.txtFlagDescription3.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription3.TabIndex = 106
        Me.txtFlagDescription3.Tag = "Flag3"
        '
        'txtFlagLabel3
        '
        Me.txtFlagLabel3.Location = New System.Drawing.Point(19, 92)
        Me.txtFlagLabel3.Name = "txtFlagLabel3"
        Me.txtFlagLabel3.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel3.TabIndex = 105
        Me.txtFlagLabel3.Tag = "Flag3"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(678, 21)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(86, 13)
        Me.Label85.TabIndex = 104
        Me.Label85.Text = "Flag  Description"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(465, 21)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(68, 13)
        Me.Label86.TabIndex = 103
        Me.Label86.Text = "Flag  Label 2"
        '
        'txtFlagDescription2
        '
        Me.txtFlagDescription2.Location = New System.Drawing.Point(681, 37)
        Me.txtFlagDescription2.Multiline = True
        Me.txtFlagDescription2.Name = "txtFlagDescription2"
        Me.txtFlagDescription2.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription2.TabIndex = 102
        Me.txtFlagDescription2.Tag = "Flag2"
        '
        'txtFlagLabel2
        '
        Me.txtFlagLabel2.Location = New System.Drawing.Point(468, 37)
        Me.txtFlagLabel2.Name = "txtFlagLabel2"
        Me.txtFlagLabel2.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel2.TabIndex = 101
        Me.txtFlagLabel2.Tag = "Flag2"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(229, 21)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(86, 13)
        Me.Label84.TabIndex = 100
        Me.Label84.Text = "Flag  Description"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(16, 21)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(68, 13)
        Me.Label83.TabIndex = 99
        Me.Label83.Text = "Flag  Label 1"
        '
        'txtFlagDescription1
        '
        Me.txtFlagDescription1.Location = New System.Drawing.Point(232, 37)
        Me.txtFlagDescription1.Multiline = True
        Me.txtFlagDescription1.Name = "txtFlagDescription1"
        Me.txtFlagDescription1.Size = New System.Drawing.Size(226, 35)
        Me.txtFlagDescription1.TabIndex = 98
        Me.txtFlagDescription1.Tag = "Flag1"
        '
        'txtFlagLabel1
        '
        Me.txtFlagLabel1.Location = New System.Drawing.Point(19, 37)
        Me.txtFlagLabel1.Name = "txtFlagLabel1"
        Me.txtFlagLabel1.Size = New System.Drawing.Size(198, 20)
        Me.txtFlagLabel1.TabIndex = 97
        Me.txtFlagLabel1.Tag = "Flag1"
        '
        'tabTableSettings
        '
        Me.tabTableSettings.Controls.Add(Me.Label36)
        Me.tabTableSettings.Controls.Add(Me.Label37)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription20)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel20)
        Me.tabTableSettings.Controls.Add(Me.Label38)
        Me.tabTableSettings.Controls.Add(Me.Label39)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription19)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel19)
        Me.tabTableSettings.Controls.Add(Me.Label40)
        Me.tabTableSettings.Controls.Add(Me.Label43)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription18)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel18)
        Me.tabTableSettings.Controls.Add(Me.Label44)
        Me.tabTableSettings.Controls.Add(Me.Label46)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription17)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel17)
        Me.tabTableSettings.Controls.Add(Me.Label54)
        Me.tabTableSettings.Controls.Add(Me.Label57)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription16)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel16)
        Me.tabTableSettings.Controls.Add(Me.Label60)
        Me.tabTableSettings.Controls.Add(Me.Label62)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription15)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel15)
        Me.tabTableSettings.Controls.Add(Me.Label63)
        Me.tabTableSettings.Controls.Add(Me.Label64)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription14)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel14)
        Me.tabTableSettings.Controls.Add(Me.Label65)
        Me.tabTableSettings.Controls.Add(Me.Label66)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription13)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel13)
        Me.tabTableSettings.Controls.Add(Me.Label67)
        Me.tabTableSettings.Controls.Add(Me.Label68)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription12)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel12)
        Me.tabTableSettings.Controls.Add(Me.Label69)
        Me.tabTableSettings.Controls.Add(Me.Label70)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription11)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel11)
        Me.tabTableSettings.Controls.Add(Me.Label100)
        Me.tabTableSettings.Controls.Add(Me.Label115)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription10)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel10)
        Me.tabTableSettings.Controls.Add(Me.Label116)
        Me.tabTableSettings.Controls.Add(Me.Label117)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription9)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel9)
        Me.tabTableSettings.Controls.Add(Me.Label118)
        Me.tabTableSettings.Controls.Add(Me.Label119)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription8)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel8)
        Me.tabTableSettings.Controls.Add(Me.Label120)
        Me.tabTableSettings.Controls.Add(Me.Label121)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription7)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel7)
        Me.tabTableSettings.Controls.Add(Me.Label122)
        Me.tabTableSettings.Controls.Add(Me.Label123)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription6)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel6)
        Me.tabTableSettings.Controls.Add(Me.Label124)
        Me.tabTableSettings.Controls.Add(Me.Label125)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription5)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel5)
        Me.tabTableSettings.Controls.Add(Me.Label126)
        Me.tabTableSettings.Controls.Add(Me.Label127)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription4)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel4)
        Me.tabTableSettings.Controls.Add(Me.Label128)
        Me.tabTableSettings.Controls.Add(Me.Label129)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription3)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel3)
        Me.tabTableSettings.Controls.Add(Me.Label130)
        Me.tabTableSettings.Controls.Add(Me.Label131)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription2)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel2)
        Me.tabTableSettings.Controls.Add(Me.Label132)
        Me.tabTableSettings.Controls.Add(Me.Label133)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagDescription1)
        Me.tabTableSettings.Controls.Add(Me.txtTableFlagLabel1)
        Me.tabTableSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabTableSettings.Name = "tabTableSettings"
        Me.tabTableSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTableSettings.Size = New System.Drawing.Size(933, 572)
        Me.tabTableSettings.TabIndex = 1
        Me.tabTableSettings.Text = "Table Flag Text"
        Me.tabTableSettings.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(678, 497)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 13)
        Me.Label36.TabIndex = 216
        Me.Label36.Text = "Flag  Description"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(465, 497)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 13)
        Me.Label37.TabIndex = 215
        Me.Label37.Text = "Flag  Label 20"
        '
        'txtTableFlagDescription20
        '
        Me.txtTableFlagDescription20.Location = New System.Drawing.Point(681, 513)
        Me.txtTableFlagDescription20.Multiline = True
        Me.txtTableFlagDescription20.Name = "txtTableFlagDescription20"
        Me.txtTableFlagDescription20.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription20.TabIndex = 214
        Me.txtTableFlagDescription20.Tag = "TableFlag20"
        '
        'txtTableFlagLabel20
        '
        Me.txtTableFlagLabel20.Location = New System.Drawing.Point(468, 513)
        Me.txtTableFlagLabel20.Name = "txtTableFlagLabel20"
        Me.txtTableFlagLabel20.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel20.TabIndex = 213
        Me.txtTableFlagLabel20.Tag = "TableFlag20"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(229, 497)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(86, 13)
        Me.Label38.TabIndex = 212
        Me.Label38.Text = "Flag  Description"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 497)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(74, 13)
        Me.Label39.TabIndex = 211
        Me.Label39.Text = "Flag  Label 19"
        '
        'txtTableFlagDescription19
        '
        Me.txtTableFlagDescription19.Location = New System.Drawing.Point(232, 513)
        Me.txtTableFlagDescription19.Multiline = True
        Me.txtTableFlagDescription19.Name = "txtTableFlagDescription19"
        Me.txtTableFlagDescription19.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription19.TabIndex = 210
        Me.txtTableFlagDescription19.Tag = "TableFlag19"
        '
        'txtTableFlagLabel19
        '
        Me.txtTableFlagLabel19.Location = New System.Drawing.Point(19, 513)
        Me.txtTableFlagLabel19.Name = "txtTableFlagLabel19"
        Me.txtTableFlagLabel19.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel19.TabIndex = 209
        Me.txtTableFlagLabel19.Tag = "TableFlag19"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(678, 442)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(86, 13)
        Me.Label40.TabIndex = 208
        Me.Label40.Text = "Flag  Description"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(465, 442)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(74, 13)
        Me.Label43.TabIndex = 207
        Me.Label43.Text = "Flag  Label 18"
        '
        'txtTableFlagDescription18
        '
        Me.txtTableFlagDescription18.Location = New System.Drawing.Point(681, 459)
        Me.txtTableFlagDescription18.Multiline = True
        Me.txtTableFlagDescription18.Name = "txtTableFlagDescription18"
        Me.txtTableFlagDescription18.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription18.TabIndex = 206
        Me.txtTableFlagDescription18.Tag = "TableFlag18"
        '
        'txtTableFlagLabel18
        '
        Me.txtTableFlagLabel18.Location = New System.Drawing.Point(468, 459)
        Me.txtTableFlagLabel18.Name = "txtTableFlagLabel18"
        Me.txtTableFlagLabel18.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel18.TabIndex = 205
        Me.txtTableFlagLabel18.Tag = "TableFlag18"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(229, 442)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 13)
        Me.Label44.TabIndex = 204
        Me.Label44.Text = "Flag  Description"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(16, 442)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(74, 13)
        Me.Label46.TabIndex = 203
        Me.Label46.Text = "Flag  Label 17"
        '
        'txtTableFlagDescription17
        '
        Me.txtTableFlagDescription17.Location = New System.Drawing.Point(232, 459)
        Me.txtTableFlagDescription17.Multiline = True
        Me.txtTableFlagDescription17.Name = "txtTableFlagDescription17"
        Me.txtTableFlagDescription17.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription17.TabIndex = 202
        Me.txtTableFlagDescription17.Tag = "TableFlag17"
        '
        'txtTableFlagLabel17
        '
        Me.txtTableFlagLabel17.Location = New System.Drawing.Point(19, 459)
        Me.txtTableFlagLabel17.Name = "txtTableFlagLabel17"
        Me.txtTableFlagLabel17.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel17.TabIndex = 201
        Me.txtTableFlagLabel17.Tag = "TableFlag17"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(678, 388)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(86, 13)
        Me.Label54.TabIndex = 200
        Me.Label54.Text = "Flag  Description"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(465, 388)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 13)
        Me.Label57.TabIndex = 199
        Me.Label57.Text = "Flag  Label 16"
        '
        'txtTableFlagDescription16
        '
        Me.txtTableFlagDescription16.Location = New System.Drawing.Point(681, 404)
        Me.txtTableFlagDescription16.Multiline = True
        Me.txtTableFlagDescription16.Name = "txtTableFlagDescription16"
        Me.txtTableFlagDescription16.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription16.TabIndex = 198
        Me.txtTableFlagDescription16.Tag = "TableFlag16"
        '
        'txtTableFlagLabel16
        '
        Me.txtTableFlagLabel16.Location = New System.Drawing.Point(468, 404)
        Me.txtTableFlagLabel16.Name = "txtTableFlagLabel16"
        Me.txtTableFlagLabel16.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel16.TabIndex = 197
        Me.txtTableFlagLabel16.Tag = "TableFlag16"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(229, 388)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(86, 13)
        Me.Label60.TabIndex = 196
        Me.Label60.Text = "Flag  Description"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(16, 388)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 13)
        Me.Label62.TabIndex = 195
        Me.Label62.Text = "Flag  Label 15"
        '
        'txtTableFlagDescription15
        '
        Me.txtTableFlagDescription15.Location = New System.Drawing.Point(232, 404)
        Me.txtTableFlagDescription15.Multiline = True
        Me.txtTableFlagDescription15.Name = "txtTableFlagDescription15"
        Me.txtTableFlagDescription15.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription15.TabIndex = 194
        Me.txtTableFlagDescription15.Tag = "TableFlag15"
        '
        'txtTableFlagLabel15
        '
        Me.txtTableFlagLabel15.Location = New System.Drawing.Point(19, 404)
        Me.txtTableFlagLabel15.Name = "txtTableFlagLabel15"
        Me.txtTableFlagLabel15.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel15.TabIndex = 193
        Me.txtTableFlagLabel15.Tag = "TableFlag15"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(678, 335)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(86, 13)
        Me.Label63.TabIndex = 192
        Me.Label63.Text = "Flag  Description"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(465, 335)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 13)
        Me.Label64.TabIndex = 191
        Me.Label64.Text = "Flag  Label 14"
        '
        'txtTableFlagDescription14
        '
        Me.txtTableFlagDescription14.Location = New System.Drawing.Point(681, 351)
        Me.txtTableFlagDescription14.Multiline = True
        Me.txtTableFlagDescription14.Name = "txtTableFlagDescription14"
        Me.txtTableFlagDescription14.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription14.TabIndex = 190
        Me.txtTableFlagDescription14.Tag = "TableFlag14"
        '
        'txtTableFlagLabel14
        '
        Me.txtTableFlagLabel14.Location = New System.Drawing.Point(468, 351)
        Me.txtTableFlagLabel14.Name = "txtTableFlagLabel14"
        Me.txtTableFlagLabel14.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel14.TabIndex = 189
        Me.txtTableFlagLabel14.Tag = "TableFlag14"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(229, 335)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(86, 13)
        Me.Label65.TabIndex = 188
        Me.Label65.Text = "Flag  Description"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(16, 335)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(74, 13)
        Me.Label66.TabIndex = 187
        Me.Label66.Text = "Flag  Label 13"
        '
        'txtTableFlagDescription13
        '
        Me.txtTableFlagDescription13.Location = New System.Drawing.Point(232, 351)
        Me.txtTableFlagDescription13.Multiline = True
        Me.txtTableFlagDescription13.Name = "txtTableFlagDescription13"
        Me.txtTableFlagDescription13.Size = New System.Drawing.Size(226, 35)
        Me.txtTableFlagDescription13.TabIndex = 186
        Me.txtTableFlagDescription13.Tag = "TableFlag13"
        '
        'txtTableFlagLabel13
        '
        Me.txtTableFlagLabel13.Location = New System.Drawing.Point(19, 351)
        Me.txtTableFlagLabel13.Name = "txtTableFlagLabel13"
        Me.txtTableFlagLabel13.Size = New System.Drawing.Size(198, 20)
        Me.txtTableFlagLabel13.TabIndex = 185
        Me.txtTableFlagLabel13.Tag = "TableFlag13"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(678, 280)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(86, 13)
        Me.Label67.TabIndex = 184
        Me.Label67.Text = "Flag  Description"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(465, 280)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(74, 13)
        Me.Label68.TabIndex = 183
        Me.Label68.Text = "Flag  Label 12"
        '
        'txtTableFlagDescription12
        '
        Me.txtTableFlagDescription12.Location = New System.Drawing.Point(681, 296)
        Me.txtTableFlagDescription12.Multiline = True
        Me.txtTableFlagDescription12.Name = "txtTableFlagDescription12"
    End Sub
End Class
