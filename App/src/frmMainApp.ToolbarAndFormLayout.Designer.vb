Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeToolbarAndFormLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainApp))
        '
        'txtGFlagDescription6
        '
        Me.txtGFlagDescription6.TabIndex = 198
        Me.txtGFlagDescription6.Tag = "GFlag6"
        '
        'txtGFlagLabel6
        '
        Me.txtGFlagLabel6.Location = New System.Drawing.Point(473, 139)
        Me.txtGFlagLabel6.Name = "txtGFlagLabel6"
        Me.txtGFlagLabel6.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel6.TabIndex = 197
        Me.txtGFlagLabel6.Tag = "GFlag6"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(234, 123)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(86, 13)
        Me.Label180.TabIndex = 196
        Me.Label180.Text = "Flag  Description"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(21, 123)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(68, 13)
        Me.Label181.TabIndex = 195
        Me.Label181.Text = "Flag  Label 5"
        '
        'txtGFlagDescription5
        '
        Me.txtGFlagDescription5.Location = New System.Drawing.Point(237, 139)
        Me.txtGFlagDescription5.Multiline = True
        Me.txtGFlagDescription5.Name = "txtGFlagDescription5"
        Me.txtGFlagDescription5.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription5.TabIndex = 194
        Me.txtGFlagDescription5.Tag = "GFlag5"
        '
        'txtGFlagLabel5
        '
        Me.txtGFlagLabel5.Location = New System.Drawing.Point(24, 139)
        Me.txtGFlagLabel5.Name = "txtGFlagLabel5"
        Me.txtGFlagLabel5.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel5.TabIndex = 193
        Me.txtGFlagLabel5.Tag = "GFlag5"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(683, 70)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(86, 13)
        Me.Label182.TabIndex = 192
        Me.Label182.Text = "Flag  Description"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(470, 70)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(68, 13)
        Me.Label183.TabIndex = 191
        Me.Label183.Text = "Flag  Label 4"
        '
        'txtGFlagDescription4
        '
        Me.txtGFlagDescription4.Location = New System.Drawing.Point(686, 86)
        Me.txtGFlagDescription4.Multiline = True
        Me.txtGFlagDescription4.Name = "txtGFlagDescription4"
        Me.txtGFlagDescription4.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription4.TabIndex = 190
        Me.txtGFlagDescription4.Tag = "GFlag4"
        '
        'txtGFlagLabel4
        '
        Me.txtGFlagLabel4.Location = New System.Drawing.Point(473, 86)
        Me.txtGFlagLabel4.Name = "txtGFlagLabel4"
        Me.txtGFlagLabel4.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel4.TabIndex = 189
        Me.txtGFlagLabel4.Tag = "GFlag4"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(234, 70)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(86, 13)
        Me.Label184.TabIndex = 188
        Me.Label184.Text = "Flag  Description"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(21, 70)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(68, 13)
        Me.Label185.TabIndex = 187
        Me.Label185.Text = "Flag  Label 3"
        '
        'txtGFlagDescription3
        '
        Me.txtGFlagDescription3.Location = New System.Drawing.Point(237, 86)
        Me.txtGFlagDescription3.Multiline = True
        Me.txtGFlagDescription3.Name = "txtGFlagDescription3"
        Me.txtGFlagDescription3.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription3.TabIndex = 186
        Me.txtGFlagDescription3.Tag = "GFlag3"
        '
        'txtGFlagLabel3
        '
        Me.txtGFlagLabel3.Location = New System.Drawing.Point(24, 86)
        Me.txtGFlagLabel3.Name = "txtGFlagLabel3"
        Me.txtGFlagLabel3.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel3.TabIndex = 185
        Me.txtGFlagLabel3.Tag = "GFlag3"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(683, 15)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(86, 13)
        Me.Label186.TabIndex = 184
        Me.Label186.Text = "Flag  Description"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(470, 15)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(68, 13)
        Me.Label187.TabIndex = 183
        Me.Label187.Text = "Flag  Label 2"
        '
        'txtGFlagDescription2
        '
        Me.txtGFlagDescription2.Location = New System.Drawing.Point(686, 31)
        Me.txtGFlagDescription2.Multiline = True
        Me.txtGFlagDescription2.Name = "txtGFlagDescription2"
        Me.txtGFlagDescription2.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription2.TabIndex = 182
        Me.txtGFlagDescription2.Tag = "GFlag2"
        '
        'txtGFlagLabel2
        '
        Me.txtGFlagLabel2.Location = New System.Drawing.Point(473, 31)
        Me.txtGFlagLabel2.Name = "txtGFlagLabel2"
        Me.txtGFlagLabel2.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel2.TabIndex = 181
        Me.txtGFlagLabel2.Tag = "GFlag2"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(234, 15)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(86, 13)
        Me.Label188.TabIndex = 180
        Me.Label188.Text = "Flag  Description"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(21, 15)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(68, 13)
        Me.Label189.TabIndex = 179
        Me.Label189.Text = "Flag  Label 1"
        '
        'txtGFlagDescription1
        '
        Me.txtGFlagDescription1.Location = New System.Drawing.Point(237, 31)
        Me.txtGFlagDescription1.Multiline = True
        Me.txtGFlagDescription1.Name = "txtGFlagDescription1"
        Me.txtGFlagDescription1.Size = New System.Drawing.Size(226, 35)
        Me.txtGFlagDescription1.TabIndex = 178
        Me.txtGFlagDescription1.Tag = "GFlag1"
        '
        'txtGFlagLabel1
        '
        Me.txtGFlagLabel1.Location = New System.Drawing.Point(24, 31)
        Me.txtGFlagLabel1.Name = "txtGFlagLabel1"
        Me.txtGFlagLabel1.Size = New System.Drawing.Size(198, 20)
        Me.txtGFlagLabel1.TabIndex = 177
        Me.txtGFlagLabel1.Tag = "GFlag1"
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.FileName = "OpenFileDialog1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewFile, Me.btnLoadFile, Me.btnSaveFile, Me.btnAddNewItem, Me.btnDeleteItem, Me.btnGeneratePopulate, Me.btnAddNewItem2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1074, 25)
        Me.ToolStrip1.TabIndex = 21
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnNewFile
        '
        Me.btnNewFile.Image = CType(resources.GetObject("btnNewFile.Image"), System.Drawing.Image)
        Me.btnNewFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewFile.Name = "btnNewFile"
        Me.btnNewFile.Size = New System.Drawing.Size(114, 22)
        Me.btnNewFile.Text = "New Template File"
        '
        'btnLoadFile
        '
        Me.btnLoadFile.Image = CType(resources.GetObject("btnLoadFile.Image"), System.Drawing.Image)
        Me.btnLoadFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.Size = New System.Drawing.Size(116, 22)
        Me.btnLoadFile.Text = "Load Template File"
        '
        'btnSaveFile
        '
        Me.btnSaveFile.Enabled = False
        Me.btnSaveFile.Image = CType(resources.GetObject("btnSaveFile.Image"), System.Drawing.Image)
        Me.btnSaveFile.ImageTransparentColor = System.Drawing.Color.MediumBlue
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(117, 22)
        Me.btnSaveFile.Text = "Save Template File"
        '
        'btnAddNewItem
        '
        Me.btnAddNewItem.Image = CType(resources.GetObject("btnAddNewItem.Image"), System.Drawing.Image)
        Me.btnAddNewItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNewItem.Name = "btnAddNewItem"
        Me.btnAddNewItem.Size = New System.Drawing.Size(70, 22)
        Me.btnAddNewItem.Text = "Add New"
        Me.btnAddNewItem.ToolTipText = "Add "
        Me.btnAddNewItem.Visible = False
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.Image = CType(resources.GetObject("btnDeleteItem.Image"), System.Drawing.Image)
        Me.btnDeleteItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteItem.Name = "btnDeleteItem"
        Me.btnDeleteItem.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteItem.Text = "Delete"
        Me.btnDeleteItem.Visible = False
        '
        'btnGeneratePopulate
        '
        Me.btnGeneratePopulate.Image = CType(resources.GetObject("btnGeneratePopulate.Image"), System.Drawing.Image)
        Me.btnGeneratePopulate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGeneratePopulate.Name = "btnGeneratePopulate"
        Me.btnGeneratePopulate.Size = New System.Drawing.Size(72, 22)
        Me.btnGeneratePopulate.Text = "Generate"
        Me.btnGeneratePopulate.Visible = False
        '
        'btnAddNewItem2
        '
        Me.btnAddNewItem2.Image = CType(resources.GetObject("btnAddNewItem2.Image"), System.Drawing.Image)
        Me.btnAddNewItem2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNewItem2.Name = "btnAddNewItem2"
        Me.btnAddNewItem2.Size = New System.Drawing.Size(124, 22)
        Me.btnAddNewItem2.Text = "Add New Root Level"
        Me.btnAddNewItem2.ToolTipText = "Add "
        Me.btnAddNewItem2.Visible = False
        '
        'frmMainApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.tabLayout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainApp"
        Me.Text = "YAC Gen"
        Me.tabLayout.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.pnlDetail.PerformLayout()
        CType(Me.dgvConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionsPanel.ResumeLayout(False)
        Me.SectionsPanel.PerformLayout()
        CType(Me.dgvSecConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRoot.ResumeLayout(False)
        Me.pnlRoot.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pnlColumnInfo.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabColumnInfo.ResumeLayout(False)
        Me.tabColumnInfo.PerformLayout()
        Me.tabColumnInfo2.ResumeLayout(False)
        Me.tabColumnInfo2.PerformLayout()
        CType(Me.valsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDatabaseInfo.ResumeLayout(False)
        Me.pnlDatabaseInfo.PerformLayout()
        Me.pnlServerInfo.ResumeLayout(False)
        Me.pnlServerInfo.PerformLayout()
        Me.pnlTableInfo.ResumeLayout(False)
        Me.tabTables.ResumeLayout(False)
        Me.tabTableTabPage1.ResumeLayout(False)
        Me.tabTableTabPage1.PerformLayout()
        Me.tabTableTabPage2.ResumeLayout(False)
        Me.tabTableTabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.tabGenericSettings1.ResumeLayout(False)
        Me.tabGenericSettings1.PerformLayout()
        Me.tabDBSettings.ResumeLayout(False)
        Me.tabConfigSettings.ResumeLayout(False)
        Me.tabFieldSettings.ResumeLayout(False)
        Me.tabFieldSettings.PerformLayout()
        Me.tabTableSettings.ResumeLayout(False)
        Me.tabTableSettings.PerformLayout()
        Me.tabCodePage.ResumeLayout(False)
        Me.tabCodePage.PerformLayout()
        CType(Me.dgvFieldFunctions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.dgvPropCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGenericSettings.ResumeLayout(False)
        Me.tabGenericSettings.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
