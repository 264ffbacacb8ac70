<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PopulateOptions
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
    Me.cmdPopulate = New System.Windows.Forms.Button()
    Me.cmdCancel = New System.Windows.Forms.Button()
    Me.lstTableList = New System.Windows.Forms.CheckedListBox()
    Me.cmdSelectAll = New System.Windows.Forms.Button()
    Me.cmdUnselectAll = New System.Windows.Forms.Button()
    Me.chkBuildEntityFields = New System.Windows.Forms.CheckBox()
    Me.grpExecuteFieldScripts = New System.Windows.Forms.GroupBox()
    Me.optExistingFieldsOnly = New System.Windows.Forms.RadioButton()
    Me.optNoFields = New System.Windows.Forms.RadioButton()
    Me.optAllFields = New System.Windows.Forms.RadioButton()
    Me.optNewFieldsOnly = New System.Windows.Forms.RadioButton()
    Me.grpExecuteTablesScripts = New System.Windows.Forms.GroupBox()
    Me.optExistingTablesOnly = New System.Windows.Forms.RadioButton()
    Me.optNoTables = New System.Windows.Forms.RadioButton()
    Me.optAllTables = New System.Windows.Forms.RadioButton()
    Me.optNewTablesOnly = New System.Windows.Forms.RadioButton()
    Me.grpExecuteFieldScripts.SuspendLayout
    Me.grpExecuteTablesScripts.SuspendLayout
    Me.SuspendLayout
    '
    'cmdPopulate
    '
    Me.cmdPopulate.Location = New System.Drawing.Point(41, 282)
    Me.cmdPopulate.Name = "cmdPopulate"
    Me.cmdPopulate.Size = New System.Drawing.Size(75, 23)
    Me.cmdPopulate.TabIndex = 1
    Me.cmdPopulate.Text = "Populate"
    Me.cmdPopulate.UseVisualStyleBackColor = true
    '
    'cmdCancel
    '
    Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdCancel.Location = New System.Drawing.Point(206, 281)
    Me.cmdCancel.Name = "cmdCancel"
    Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
    Me.cmdCancel.TabIndex = 2
    Me.cmdCancel.Text = "Cancel"
    Me.cmdCancel.UseVisualStyleBackColor = true
    '
    'lstTableList
    '
    Me.lstTableList.FormattingEnabled = true
    Me.lstTableList.Location = New System.Drawing.Point(17, 74)
    Me.lstTableList.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
    Me.lstTableList.Name = "lstTableList"
    Me.lstTableList.Size = New System.Drawing.Size(336, 199)
    Me.lstTableList.TabIndex = 3
    '
    'cmdSelectAll
    '
    Me.cmdSelectAll.Location = New System.Drawing.Point(41, 34)
    Me.cmdSelectAll.Name = "cmdSelectAll"
    Me.cmdSelectAll.Size = New System.Drawing.Size(75, 23)
    Me.cmdSelectAll.TabIndex = 4
    Me.cmdSelectAll.Text = "Select All"
    Me.cmdSelectAll.UseVisualStyleBackColor = true
    '
    'cmdUnselectAll
    '
    Me.cmdUnselectAll.Location = New System.Drawing.Point(133, 34)
    Me.cmdUnselectAll.Name = "cmdUnselectAll"
    Me.cmdUnselectAll.Size = New System.Drawing.Size(75, 23)
    Me.cmdUnselectAll.TabIndex = 5
    Me.cmdUnselectAll.Text = "Deselect All"
    Me.cmdUnselectAll.UseVisualStyleBackColor = true
    '
    'chkBuildEntityFields
    '
    Me.chkBuildEntityFields.AutoSize = true
    Me.chkBuildEntityFields.Location = New System.Drawing.Point(41, 11)
    Me.chkBuildEntityFields.Name = "chkBuildEntityFields"
    Me.chkBuildEntityFields.Size = New System.Drawing.Size(140, 17)
    Me.chkBuildEntityFields.TabIndex = 6
    Me.chkBuildEntityFields.Text = "Build Virtual Entity Fields"
    Me.chkBuildEntityFields.UseVisualStyleBackColor = true
    '
    'grpExecuteFieldScripts
    '
    Me.grpExecuteFieldScripts.Controls.Add(Me.optExistingFieldsOnly)
    Me.grpExecuteFieldScripts.Controls.Add(Me.optNoFields)
    Me.grpExecuteFieldScripts.Controls.Add(Me.optAllFields)
    Me.grpExecuteFieldScripts.Controls.Add(Me.optNewFieldsOnly)
    Me.grpExecuteFieldScripts.Location = New System.Drawing.Point(12, 151)
    Me.grpExecuteFieldScripts.Name = "grpExecuteFieldScripts"
    Me.grpExecuteFieldScripts.Size = New System.Drawing.Size(391, 34)
    Me.grpExecuteFieldScripts.TabIndex = 7
    Me.grpExecuteFieldScripts.TabStop = false
    Me.grpExecuteFieldScripts.Text = "Execute field scripts on"
    Me.grpExecuteFieldScripts.Visible = false
    '
    'optExistingFieldsOnly
    '
    Me.optExistingFieldsOnly.AutoSize = true
    Me.optExistingFieldsOnly.Location = New System.Drawing.Point(183, 11)
    Me.optExistingFieldsOnly.Name = "optExistingFieldsOnly"
    Me.optExistingFieldsOnly.Size = New System.Drawing.Size(115, 17)
    Me.optExistingFieldsOnly.TabIndex = 3
    Me.optExistingFieldsOnly.TabStop = true
    Me.optExistingFieldsOnly.Text = "Existing Fields Only"
    Me.optExistingFieldsOnly.UseVisualStyleBackColor = true
    '
    'optNoFields
    '
    Me.optNoFields.AutoSize = true
    Me.optNoFields.Location = New System.Drawing.Point(306, 11)
    Me.optNoFields.Name = "optNoFields"
    Me.optNoFields.Size = New System.Drawing.Size(69, 17)
    Me.optNoFields.TabIndex = 2
    Me.optNoFields.TabStop = true
    Me.optNoFields.Text = "No Fields"
    Me.optNoFields.UseVisualStyleBackColor = true
    '
    'optAllFields
    '
    Me.optAllFields.AutoSize = true
    Me.optAllFields.Checked = true
    Me.optAllFields.Location = New System.Drawing.Point(116, 11)
    Me.optAllFields.Name = "optAllFields"
    Me.optAllFields.Size = New System.Drawing.Size(66, 17)
    Me.optAllFields.TabIndex = 1
    Me.optAllFields.TabStop = true
    Me.optAllFields.Text = "All Fields"
    Me.optAllFields.UseVisualStyleBackColor = true
    '
    'optNewFieldsOnly
    '
    Me.optNewFieldsOnly.AutoSize = true
    Me.optNewFieldsOnly.Location = New System.Drawing.Point(5, 11)
    Me.optNewFieldsOnly.Name = "optNewFieldsOnly"
    Me.optNewFieldsOnly.Size = New System.Drawing.Size(101, 17)
    Me.optNewFieldsOnly.TabIndex = 0
    Me.optNewFieldsOnly.TabStop = true
    Me.optNewFieldsOnly.Text = "New Fields Only"
    Me.optNewFieldsOnly.UseVisualStyleBackColor = true
    '
    'grpExecuteTablesScripts
    '
    Me.grpExecuteTablesScripts.Controls.Add(Me.optExistingTablesOnly)
    Me.grpExecuteTablesScripts.Controls.Add(Me.optNoTables)
    Me.grpExecuteTablesScripts.Controls.Add(Me.optAllTables)
    Me.grpExecuteTablesScripts.Controls.Add(Me.optNewTablesOnly)
    Me.grpExecuteTablesScripts.Location = New System.Drawing.Point(14, 194)
    Me.grpExecuteTablesScripts.Name = "grpExecuteTablesScripts"
    Me.grpExecuteTablesScripts.Size = New System.Drawing.Size(389, 34)
    Me.grpExecuteTablesScripts.TabIndex = 8
    Me.grpExecuteTablesScripts.TabStop = false
    Me.grpExecuteTablesScripts.Text = "Execute field scripts on"
    Me.grpExecuteTablesScripts.Visible = false
    '
    'optExistingTablesOnly
    '
    Me.optExistingTablesOnly.AutoSize = true
    Me.optExistingTablesOnly.Location = New System.Drawing.Point(183, 11)
    Me.optExistingTablesOnly.Name = "optExistingTablesOnly"
    Me.optExistingTablesOnly.Size = New System.Drawing.Size(120, 17)
    Me.optExistingTablesOnly.TabIndex = 3
    Me.optExistingTablesOnly.TabStop = true
    Me.optExistingTablesOnly.Text = "Existing Tables Only"
    Me.optExistingTablesOnly.UseVisualStyleBackColor = true
    '
    'optNoTables
    '
    Me.optNoTables.AutoSize = true
    Me.optNoTables.Location = New System.Drawing.Point(306, 11)
    Me.optNoTables.Name = "optNoTables"
    Me.optNoTables.Size = New System.Drawing.Size(74, 17)
    Me.optNoTables.TabIndex = 2
    Me.optNoTables.TabStop = true
    Me.optNoTables.Text = "No Tables"
    Me.optNoTables.UseVisualStyleBackColor = true
    '
    'optAllTables
    '
    Me.optAllTables.AutoSize = true
    Me.optAllTables.Checked = true
    Me.optAllTables.Location = New System.Drawing.Point(116, 11)
    Me.optAllTables.Name = "optAllTables"
    Me.optAllTables.Size = New System.Drawing.Size(71, 17)
    Me.optAllTables.TabIndex = 1
    Me.optAllTables.TabStop = true
    Me.optAllTables.Text = "All Tables"
    Me.optAllTables.UseVisualStyleBackColor = true
    '
    'optNewTablesOnly
    '
    Me.optNewTablesOnly.AutoSize = true
    Me.optNewTablesOnly.Location = New System.Drawing.Point(5, 11)
    Me.optNewTablesOnly.Name = "optNewTablesOnly"
    Me.optNewTablesOnly.Size = New System.Drawing.Size(109, 17)
    Me.optNewTablesOnly.TabIndex = 0
    Me.optNewTablesOnly.TabStop = true
    Me.optNewTablesOnly.Text = "New Tables  Only"
    Me.optNewTablesOnly.UseVisualStyleBackColor = true
    '
    'PopulateOptions
    '
    Me.AcceptButton = Me.cmdPopulate
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.cmdCancel
    Me.ClientSize = New System.Drawing.Size(430, 331)
    Me.Controls.Add(Me.lstTableList)
    Me.Controls.Add(Me.grpExecuteTablesScripts)
    Me.Controls.Add(Me.grpExecuteFieldScripts)
    Me.Controls.Add(Me.chkBuildEntityFields)
    Me.Controls.Add(Me.cmdUnselectAll)
    Me.Controls.Add(Me.cmdSelectAll)
    Me.Controls.Add(Me.cmdCancel)
    Me.Controls.Add(Me.cmdPopulate)
    Me.Name = "PopulateOptions"
    Me.Text = "Populate Database Options"
    Me.grpExecuteFieldScripts.ResumeLayout(false)
    Me.grpExecuteFieldScripts.PerformLayout
    Me.grpExecuteTablesScripts.ResumeLayout(false)
    Me.grpExecuteTablesScripts.PerformLayout
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
    Friend WithEvents cmdPopulate As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lstTableList As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdSelectAll As System.Windows.Forms.Button
    Friend WithEvents cmdUnselectAll As System.Windows.Forms.Button
    Friend WithEvents chkBuildEntityFields As System.Windows.Forms.CheckBox
    Friend WithEvents grpExecuteFieldScripts As System.Windows.Forms.GroupBox
    Friend WithEvents optNoFields As System.Windows.Forms.RadioButton
    Friend WithEvents optAllFields As System.Windows.Forms.RadioButton
    Friend WithEvents optNewFieldsOnly As System.Windows.Forms.RadioButton
    Friend WithEvents optExistingFieldsOnly As System.Windows.Forms.RadioButton
    Friend WithEvents grpExecuteTablesScripts As System.Windows.Forms.GroupBox
    Friend WithEvents optExistingTablesOnly As System.Windows.Forms.RadioButton
    Friend WithEvents optNoTables As System.Windows.Forms.RadioButton
    Friend WithEvents optAllTables As System.Windows.Forms.RadioButton
    Friend WithEvents optNewTablesOnly As System.Windows.Forms.RadioButton
End Class
