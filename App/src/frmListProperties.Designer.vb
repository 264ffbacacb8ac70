<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListProperties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListProperties))
        Me.lstProperties = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstProperties
        '
        Me.lstProperties.FormattingEnabled = True
        Me.lstProperties.ItemHeight = 16
        Me.lstProperties.Items.AddRange(New Object() {"TableAltName", "TableAltNameB", "NETDataType", "FixedName", "FieldName", "ProperNETDataType", "ISIDENTITY", "IsNullable", "Width", "TableName", "ClassName", "NameSpace", "FKTFieldName", "FTKEY", "FKTABLE_NAME", "FKTNetDataType", "FKDataSource", "FKSelectMethod", "DATA_TYPE", "DatabaseFile", "DatabaseName", "OutputFile", "AuthorName", "Modified", "NameSpace", "ValidationMessage", "Validation1", "Validation2", "Assembly", "ShortDateTime", "LongDateTime", "FieldWidth", "ConnectionString", "Version", "FileVersion", "Company", "Trademark"})
        Me.lstProperties.Location = New System.Drawing.Point(7, 6)
        Me.lstProperties.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstProperties.Name = "lstProperties"
        Me.lstProperties.Size = New System.Drawing.Size(149, 340)
        Me.lstProperties.TabIndex = 0
        '
        'frmListProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(164, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.lstProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmListProperties"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Properties"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstProperties As System.Windows.Forms.ListBox
End Class
