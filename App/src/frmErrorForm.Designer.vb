<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorForm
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
            Me.txtExceptionDetails = New System.Windows.Forms.TextBox
            Me.txtMessage = New System.Windows.Forms.TextBox
            Me.cmdClose = New System.Windows.Forms.Button
            Me.SuspendLayout()
            '
            'txtExceptionDetails
            '
            Me.txtExceptionDetails.Location = New System.Drawing.Point(12, 100)
            Me.txtExceptionDetails.Multiline = True
            Me.txtExceptionDetails.Name = "txtExceptionDetails"
            Me.txtExceptionDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.txtExceptionDetails.Size = New System.Drawing.Size(525, 290)
            Me.txtExceptionDetails.TabIndex = 1
            '
            'txtMessage
            '
            Me.txtMessage.BackColor = System.Drawing.SystemColors.MenuBar
            Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.txtMessage.Location = New System.Drawing.Point(21, 12)
            Me.txtMessage.Multiline = True
            Me.txtMessage.Name = "txtMessage"
            Me.txtMessage.Size = New System.Drawing.Size(502, 59)
            Me.txtMessage.TabIndex = 2
            '
            'cmdClose
            '
            Me.cmdClose.Location = New System.Drawing.Point(207, 396)
            Me.cmdClose.Name = "cmdClose"
            Me.cmdClose.Size = New System.Drawing.Size(129, 23)
            Me.cmdClose.TabIndex = 0
            Me.cmdClose.Text = "Close"
            Me.cmdClose.UseVisualStyleBackColor = True
            '
            'frmErrorForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(549, 423)
            Me.Controls.Add(Me.cmdClose)
            Me.Controls.Add(Me.txtMessage)
            Me.Controls.Add(Me.txtExceptionDetails)
            Me.Name = "frmErrorForm"
            Me.Text = "Error"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents txtExceptionDetails As System.Windows.Forms.TextBox
        Friend WithEvents txtMessage As System.Windows.Forms.TextBox
        Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
