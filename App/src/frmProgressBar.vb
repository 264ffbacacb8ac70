''' <summary>
''' Progress window of a long run: a message above a bar that callers step once per item.
''' </summary>
Public Class frmProgressBar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step is 1, so each PerformStep call moves the bar one unit; setting ProgressMax to the
    ''' number of items makes the bar full after that many steps.
    ''' </summary>
    Friend WithEvents ProgressBar As New System.Windows.Forms.ProgressBar With {.Location = New Point(12, 36), .Size = New Size(360, 20), .Step = 1}
    Private ReadOnly lblMessage As New Label With {.Location = New Point(12, 10), .Size = New Size(360, 20)}

    Public Sub New()
        Me.Text = "Progress"
        Me.ClientSize = New Size(384, 68)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.Add(lblMessage)
        Me.Controls.Add(ProgressBar)
    End Sub

    Public Property ProgressMax As Integer
        Get
            Return ProgressBar.Maximum
        End Get
        Set(ByVal value As Integer)
            ProgressBar.Maximum = value
        End Set
    End Property

    Public Property Message As String
        Get
            Return lblMessage.Text
        End Get
        Set(ByVal value As String)
            lblMessage.Text = value
            ' Refresh repaints the label immediately, so a new message appears even while a long
            ' run on the UI thread keeps the form from processing its paint messages.
            lblMessage.Refresh()
        End Set
    End Property
End Class
