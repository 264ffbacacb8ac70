Partial Class frmMainApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeColumnAndDatabaseLayout()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tabColumnInfo2.Controls.Add(Me.txtCustom1)
        Me.tabColumnInfo2.Controls.Add(Me.valsgrid)
        Me.tabColumnInfo2.Controls.Add(Me.chkMultiLine2)
        Me.tabColumnInfo2.Controls.Add(Me.chkMultiLine3)
        Me.tabColumnInfo2.Controls.Add(Me.chkMultiLine)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelHeight2)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelHeight2)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelWidth2)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelWidth2)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelHeight)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelHeight)
        Me.tabColumnInfo2.Controls.Add(Me.lblPixelWidth)
        Me.tabColumnInfo2.Controls.Add(Me.txtPixelWidth)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharRows2)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharRows2)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharWidth2)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharWidth2)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharRows)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharRows)
        Me.tabColumnInfo2.Controls.Add(Me.lblCharWidth)
        Me.tabColumnInfo2.Controls.Add(Me.txtCharWidth)
        Me.tabColumnInfo2.Location = New System.Drawing.Point(4, 22)
        Me.tabColumnInfo2.Name = "tabColumnInfo2"
        Me.tabColumnInfo2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabColumnInfo2.Size = New System.Drawing.Size(775, 579)
        Me.tabColumnInfo2.TabIndex = 1
        Me.tabColumnInfo2.Text = "Misc. Properties"
        Me.tabColumnInfo2.UseVisualStyleBackColor = True
        '
        'lblTabStop
        '
        Me.lblTabStop.AutoSize = True
        Me.lblTabStop.Location = New System.Drawing.Point(310, 8)
        Me.lblTabStop.Name = "lblTabStop"
        Me.lblTabStop.Size = New System.Drawing.Size(51, 13)
        Me.lblTabStop.TabIndex = 1
        Me.lblTabStop.Tag = ""
        Me.lblTabStop.Text = "Tab Stop"
        '
        'txtTabStop
        '
        Me.txtTabStop.BackColor = System.Drawing.SystemColors.Window
        Me.txtTabStop.Location = New System.Drawing.Point(369, 6)
        Me.txtTabStop.Name = "txtTabStop"
        Me.txtTabStop.Size = New System.Drawing.Size(41, 20)
        Me.txtTabStop.TabIndex = 2
        Me.txtTabStop.Tag = "TabStop"
        '
        'txtControlType
        '
        Me.txtControlType.BackColor = System.Drawing.SystemColors.Window
        Me.txtControlType.Location = New System.Drawing.Point(95, 4)
        Me.txtControlType.Name = "txtControlType"
        Me.txtControlType.Size = New System.Drawing.Size(199, 20)
        Me.txtControlType.TabIndex = 0
        Me.txtControlType.Tag = "ControlType"
        '
        'lblPixelHeight3
        '
        Me.lblPixelHeight3.AutoSize = True
        Me.lblPixelHeight3.Location = New System.Drawing.Point(587, 84)
        Me.lblPixelHeight3.Name = "lblPixelHeight3"
        Me.lblPixelHeight3.Size = New System.Drawing.Size(63, 13)
        Me.lblPixelHeight3.TabIndex = 28
        Me.lblPixelHeight3.Text = "Pixel Height"
        '
        'txtPixelHeight3
        '
        Me.txtPixelHeight3.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelHeight3.Location = New System.Drawing.Point(652, 82)
        Me.txtPixelHeight3.Name = "txtPixelHeight3"
        Me.txtPixelHeight3.Size = New System.Drawing.Size(44, 20)
        Me.txtPixelHeight3.TabIndex = 29
        Me.txtPixelHeight3.Tag = "PixelHeight3"
        Me.txtPixelHeight3.UseWaitCursor = True
        '
        'lblPixelWidth3
        '
        Me.lblPixelWidth3.AutoSize = True
        Me.lblPixelWidth3.ImageList = Me.ImageList
        Me.lblPixelWidth3.Location = New System.Drawing.Point(483, 84)
        Me.lblPixelWidth3.Name = "lblPixelWidth3"
        Me.lblPixelWidth3.Size = New System.Drawing.Size(60, 13)
        Me.lblPixelWidth3.TabIndex = 26
        Me.lblPixelWidth3.Tag = ""
        Me.lblPixelWidth3.Text = "Pixel Width"
        '
        'txtPixelWidth3
        '
        Me.txtPixelWidth3.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelWidth3.Location = New System.Drawing.Point(543, 82)
        Me.txtPixelWidth3.Name = "txtPixelWidth3"
        Me.txtPixelWidth3.Size = New System.Drawing.Size(41, 20)
        Me.txtPixelWidth3.TabIndex = 27
        Me.txtPixelWidth3.Tag = "PixelWidth3"
        '
        'lblCharRows3
        '
        Me.lblCharRows3.AutoSize = True
        Me.lblCharRows3.Location = New System.Drawing.Point(587, 59)
        Me.lblCharRows3.Name = "lblCharRows3"
        Me.lblCharRows3.Size = New System.Drawing.Size(54, 13)
        Me.lblCharRows3.TabIndex = 16
        Me.lblCharRows3.Text = "Char Row"
        '
        'txtCharRows3
        '
        Me.txtCharRows3.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharRows3.Location = New System.Drawing.Point(652, 57)
        Me.txtCharRows3.Name = "txtCharRows3"
        Me.txtCharRows3.Size = New System.Drawing.Size(44, 20)
        Me.txtCharRows3.TabIndex = 17
        Me.txtCharRows3.Tag = "CharRows3"
        Me.txtCharRows3.UseWaitCursor = True
        '
        'lblCharWidth3
        '
        Me.lblCharWidth3.AutoSize = True
        Me.lblCharWidth3.Location = New System.Drawing.Point(483, 59)
        Me.lblCharWidth3.Name = "lblCharWidth3"
        Me.lblCharWidth3.Size = New System.Drawing.Size(60, 13)
        Me.lblCharWidth3.TabIndex = 14
        Me.lblCharWidth3.Tag = ""
        Me.lblCharWidth3.Text = "Char Width"
        '
        'txtCharWidth3
        '
        Me.txtCharWidth3.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharWidth3.Location = New System.Drawing.Point(543, 57)
        Me.txtCharWidth3.Name = "txtCharWidth3"
        Me.txtCharWidth3.Size = New System.Drawing.Size(41, 20)
        Me.txtCharWidth3.TabIndex = 15
        Me.txtCharWidth3.Tag = "CharWidth3"
        '
        'lblYCoord3
        '
        Me.lblYCoord3.AutoSize = True
        Me.lblYCoord3.Location = New System.Drawing.Point(589, 106)
        Me.lblYCoord3.Name = "lblYCoord3"
        Me.lblYCoord3.Size = New System.Drawing.Size(45, 13)
        Me.lblYCoord3.TabIndex = 40
        Me.lblYCoord3.Text = "Y Coord"
        '
        'txtYCoord3
        '
        Me.txtYCoord3.BackColor = System.Drawing.SystemColors.Window
        Me.txtYCoord3.Location = New System.Drawing.Point(652, 104)
        Me.txtYCoord3.Name = "txtYCoord3"
        Me.txtYCoord3.Size = New System.Drawing.Size(44, 20)
        Me.txtYCoord3.TabIndex = 41
        Me.txtYCoord3.Tag = "YCoord3"
        Me.txtYCoord3.UseWaitCursor = True
        '
        'lblXCoord3
        '
        Me.lblXCoord3.AutoSize = True
        Me.lblXCoord3.ImageList = Me.ImageList
        Me.lblXCoord3.Location = New System.Drawing.Point(479, 106)
        Me.lblXCoord3.Name = "lblXCoord3"
        Me.lblXCoord3.Size = New System.Drawing.Size(45, 13)
        Me.lblXCoord3.TabIndex = 38
        Me.lblXCoord3.Tag = ""
        Me.lblXCoord3.Text = "X Coord"
        '
        'txtXCoord3
        '
        Me.txtXCoord3.BackColor = System.Drawing.SystemColors.Window
        Me.txtXCoord3.Location = New System.Drawing.Point(543, 104)
        Me.txtXCoord3.Name = "txtXCoord3"
        Me.txtXCoord3.Size = New System.Drawing.Size(41, 20)
        Me.txtXCoord3.TabIndex = 39
        Me.txtXCoord3.Tag = "XCoord3"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(346, 107)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 36
        Me.Label55.Text = "Y Coord"
        '
        'txtYCoord2
        '
        Me.txtYCoord2.BackColor = System.Drawing.SystemColors.Window
        Me.txtYCoord2.Location = New System.Drawing.Point(408, 104)
        Me.txtYCoord2.Name = "txtYCoord2"
        Me.txtYCoord2.Size = New System.Drawing.Size(44, 20)
        Me.txtYCoord2.TabIndex = 37
        Me.txtYCoord2.Tag = "YCoord2"
        Me.txtYCoord2.UseWaitCursor = True
        '
        'lblXCoord2
        '
        Me.lblXCoord2.AutoSize = True
        Me.lblXCoord2.ImageList = Me.ImageList
        Me.lblXCoord2.Location = New System.Drawing.Point(238, 106)
        Me.lblXCoord2.Name = "lblXCoord2"
        Me.lblXCoord2.Size = New System.Drawing.Size(45, 13)
        Me.lblXCoord2.TabIndex = 34
        Me.lblXCoord2.Tag = ""
        Me.lblXCoord2.Text = "X Coord"
        '
        'txtXCoord2
        '
        Me.txtXCoord2.BackColor = System.Drawing.SystemColors.Window
        Me.txtXCoord2.Location = New System.Drawing.Point(300, 104)
        Me.txtXCoord2.Name = "txtXCoord2"
        Me.txtXCoord2.Size = New System.Drawing.Size(41, 20)
        Me.txtXCoord2.TabIndex = 35
        Me.txtXCoord2.Tag = "XCoord2"
        '
        'lblYCoord
        '
        Me.lblYCoord.AutoSize = True
        Me.lblYCoord.Location = New System.Drawing.Point(118, 104)
        Me.lblYCoord.Name = "lblYCoord"
        Me.lblYCoord.Size = New System.Drawing.Size(45, 13)
        Me.lblYCoord.TabIndex = 32
        Me.lblYCoord.Text = "Y Coord"
        '
        'txtYCoord
        '
        Me.txtYCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtYCoord.Location = New System.Drawing.Point(181, 102)
        Me.txtYCoord.Name = "txtYCoord"
        Me.txtYCoord.Size = New System.Drawing.Size(44, 20)
        Me.txtYCoord.TabIndex = 33
        Me.txtYCoord.Tag = "YCoord"
        Me.txtYCoord.UseWaitCursor = True
        '
        'lblXCoord
        '
        Me.lblXCoord.AutoSize = True
        Me.lblXCoord.ImageList = Me.ImageList
        Me.lblXCoord.Location = New System.Drawing.Point(8, 104)
        Me.lblXCoord.Name = "lblXCoord"
        Me.lblXCoord.Size = New System.Drawing.Size(45, 13)
        Me.lblXCoord.TabIndex = 30
        Me.lblXCoord.Tag = ""
        Me.lblXCoord.Text = "X Coord"
        '
        'txtXCoord
        '
        Me.txtXCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtXCoord.Location = New System.Drawing.Point(70, 102)
        Me.txtXCoord.Name = "txtXCoord"
        Me.txtXCoord.Size = New System.Drawing.Size(41, 20)
        Me.txtXCoord.TabIndex = 31
        Me.txtXCoord.Tag = "XCoord"
        '
        'txtSnippet2
        '
        Me.txtSnippet2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSnippet2.Location = New System.Drawing.Point(13, 293)
        Me.txtSnippet2.Multiline = True
        Me.txtSnippet2.Name = "txtSnippet2"
        Me.txtSnippet2.Size = New System.Drawing.Size(726, 69)
        Me.txtSnippet2.TabIndex = 55
        Me.txtSnippet2.Tag = "Snippet2"
        '
        'txtSnippet1
        '
        Me.txtSnippet1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSnippet1.Location = New System.Drawing.Point(10, 206)
        Me.txtSnippet1.Multiline = True
        Me.txtSnippet1.Name = "txtSnippet1"
        Me.txtSnippet1.Size = New System.Drawing.Size(726, 69)
        Me.txtSnippet1.TabIndex = 53
        Me.txtSnippet1.Tag = "Snippet1"
        '
        'lblCustom2
        '
        Me.lblCustom2.AutoSize = True
        Me.lblCustom2.Location = New System.Drawing.Point(7, 164)
        Me.lblCustom2.Name = "lblCustom2"
        Me.lblCustom2.Size = New System.Drawing.Size(80, 13)
        Me.lblCustom2.TabIndex = 48
        Me.lblCustom2.Tag = ""
        Me.lblCustom2.Text = "Custom value 2"
        '
        'txtCustom2
        '
        Me.txtCustom2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustom2.Location = New System.Drawing.Point(91, 161)
        Me.txtCustom2.Name = "txtCustom2"
        Me.txtCustom2.Size = New System.Drawing.Size(250, 20)
        Me.txtCustom2.TabIndex = 49
        Me.txtCustom2.Tag = "Custom2"
        '
        'lblCustom4
        '
        Me.lblCustom4.AutoSize = True
        Me.lblCustom4.Location = New System.Drawing.Point(378, 161)
        Me.lblCustom4.Name = "lblCustom4"
        Me.lblCustom4.Size = New System.Drawing.Size(81, 13)
        Me.lblCustom4.TabIndex = 50
        Me.lblCustom4.Tag = ""
        Me.lblCustom4.Text = "Custom Value 4"
        '
        'txtCustom4
        '
        Me.txtCustom4.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustom4.Location = New System.Drawing.Point(487, 160)
        Me.txtCustom4.Name = "txtCustom4"
        Me.txtCustom4.Size = New System.Drawing.Size(249, 20)
        Me.txtCustom4.TabIndex = 51
        Me.txtCustom4.Tag = "Custom4"
        '
        'lblCustom3
        '
        Me.lblCustom3.AutoSize = True
        Me.lblCustom3.Location = New System.Drawing.Point(378, 136)
        Me.lblCustom3.Name = "lblCustom3"
        Me.lblCustom3.Size = New System.Drawing.Size(81, 13)
        Me.lblCustom3.TabIndex = 46
        Me.lblCustom3.Tag = ""
        Me.lblCustom3.Text = "Custom Value 3"
        '
        'txtCustom3
        '
        Me.txtCustom3.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustom3.Location = New System.Drawing.Point(487, 135)
        Me.txtCustom3.Name = "txtCustom3"
        Me.txtCustom3.Size = New System.Drawing.Size(249, 20)
        Me.txtCustom3.TabIndex = 47
        Me.txtCustom3.Tag = "Custom3"
        '
        'txtCustom1
        '
        Me.txtCustom1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustom1.Location = New System.Drawing.Point(91, 136)
        Me.txtCustom1.Name = "txtCustom1"
        Me.txtCustom1.Size = New System.Drawing.Size(250, 20)
        Me.txtCustom1.TabIndex = 45
        Me.txtCustom1.Tag = "Custom1"
        '
        'valsgrid
        '
        Me.valsgrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.valsgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.valsgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.valsgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colItem, Me.colValue})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.valsgrid.DefaultCellStyle = DataGridViewCellStyle5
        Me.valsgrid.Location = New System.Drawing.Point(28, 467)
        Me.valsgrid.Name = "valsgrid"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.valsgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.valsgrid.RowHeadersWidth = 25
        Me.valsgrid.RowTemplate.Height = 18
        Me.valsgrid.Size = New System.Drawing.Size(638, 90)
        Me.valsgrid.TabIndex = 115
        '
        'colItem
        '
        Me.colItem.HeaderText = "Item"
        Me.colItem.MaxInputLength = 100
        Me.colItem.Name = "colItem"
        Me.colItem.Width = 150
        '
        'colValue
        '
        Me.colValue.HeaderText = "Value"
        Me.colValue.MaxInputLength = 100
        Me.colValue.Name = "colValue"
        Me.colValue.Width = 110
        '
        'chkMultiLine2
        '
        Me.chkMultiLine2.AutoSize = True
        Me.chkMultiLine2.Location = New System.Drawing.Point(243, 34)
        Me.chkMultiLine2.Name = "chkMultiLine2"
        Me.chkMultiLine2.Size = New System.Drawing.Size(71, 17)
        Me.chkMultiLine2.TabIndex = 4
        Me.chkMultiLine2.Tag = "MultiLine2"
        Me.chkMultiLine2.Text = "Multi Line"
        Me.chkMultiLine2.UseVisualStyleBackColor = True
        '
        'chkMultiLine3
        '
        Me.chkMultiLine3.AutoSize = True
        Me.chkMultiLine3.Location = New System.Drawing.Point(478, 33)
        Me.chkMultiLine3.Name = "chkMultiLine3"
        Me.chkMultiLine3.Size = New System.Drawing.Size(71, 17)
        Me.chkMultiLine3.TabIndex = 5
        Me.chkMultiLine3.Tag = "MultiLine3"
        Me.chkMultiLine3.Text = "Multi Line"
        Me.chkMultiLine3.UseVisualStyleBackColor = True
        '
        'chkMultiLine
        '
        Me.chkMultiLine.AutoSize = True
        Me.chkMultiLine.Location = New System.Drawing.Point(10, 34)
        Me.chkMultiLine.Name = "chkMultiLine"
        Me.chkMultiLine.Size = New System.Drawing.Size(71, 17)
        Me.chkMultiLine.TabIndex = 3
        Me.chkMultiLine.Tag = "MultiLine"
        Me.chkMultiLine.Text = "Multi Line"
        Me.chkMultiLine.UseVisualStyleBackColor = True
        '
        'lblPixelHeight2
        '
        Me.lblPixelHeight2.AutoSize = True
        Me.lblPixelHeight2.Location = New System.Drawing.Point(344, 84)
        Me.lblPixelHeight2.Name = "lblPixelHeight2"
        Me.lblPixelHeight2.Size = New System.Drawing.Size(63, 13)
        Me.lblPixelHeight2.TabIndex = 24
        Me.lblPixelHeight2.Text = "Pixel Height"
        '
        'txtPixelHeight2
        '
        Me.txtPixelHeight2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelHeight2.Location = New System.Drawing.Point(408, 82)
        Me.txtPixelHeight2.Name = "txtPixelHeight2"
        Me.txtPixelHeight2.Size = New System.Drawing.Size(44, 20)
        Me.txtPixelHeight2.TabIndex = 25
        Me.txtPixelHeight2.Tag = "PixelHeight2"
        Me.txtPixelHeight2.UseWaitCursor = True
        '
        'lblPixelWidth2
        '
        Me.lblPixelWidth2.AutoSize = True
        Me.lblPixelWidth2.ImageList = Me.ImageList
        Me.lblPixelWidth2.Location = New System.Drawing.Point(240, 84)
        Me.lblPixelWidth2.Name = "lblPixelWidth2"
        Me.lblPixelWidth2.Size = New System.Drawing.Size(60, 13)
        Me.lblPixelWidth2.TabIndex = 22
        Me.lblPixelWidth2.Tag = ""
        Me.lblPixelWidth2.Text = "Pixel Width"
        '
        'txtPixelWidth2
        '
        Me.txtPixelWidth2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelWidth2.Location = New System.Drawing.Point(300, 82)
        Me.txtPixelWidth2.Name = "txtPixelWidth2"
        Me.txtPixelWidth2.Size = New System.Drawing.Size(41, 20)
        Me.txtPixelWidth2.TabIndex = 23
        Me.txtPixelWidth2.Tag = "PixelWidth2"
        '
        'lblPixelHeight
        '
        Me.lblPixelHeight.AutoSize = True
        Me.lblPixelHeight.Location = New System.Drawing.Point(118, 82)
        Me.lblPixelHeight.Name = "lblPixelHeight"
        Me.lblPixelHeight.Size = New System.Drawing.Size(63, 13)
        Me.lblPixelHeight.TabIndex = 20
        Me.lblPixelHeight.Text = "Pixel Height"
        '
        'txtPixelHeight
        '
        Me.txtPixelHeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelHeight.Location = New System.Drawing.Point(181, 80)
        Me.txtPixelHeight.Name = "txtPixelHeight"
        Me.txtPixelHeight.Size = New System.Drawing.Size(44, 20)
        Me.txtPixelHeight.TabIndex = 21
        Me.txtPixelHeight.Tag = "PixelHeight"
        Me.txtPixelHeight.UseWaitCursor = True
        '
        'lblPixelWidth
        '
        Me.lblPixelWidth.AutoSize = True
        Me.lblPixelWidth.ImageList = Me.ImageList
        Me.lblPixelWidth.Location = New System.Drawing.Point(8, 82)
        Me.lblPixelWidth.Name = "lblPixelWidth"
        Me.lblPixelWidth.Size = New System.Drawing.Size(60, 13)
        Me.lblPixelWidth.TabIndex = 18
        Me.lblPixelWidth.Tag = ""
        Me.lblPixelWidth.Text = "Pixel Width"
        '
        'txtPixelWidth
        '
        Me.txtPixelWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtPixelWidth.Location = New System.Drawing.Point(70, 80)
        Me.txtPixelWidth.Name = "txtPixelWidth"
        Me.txtPixelWidth.Size = New System.Drawing.Size(41, 20)
        Me.txtPixelWidth.TabIndex = 19
        Me.txtPixelWidth.Tag = "PixelWidth"
        '
        'lblCharRows2
        '
        Me.lblCharRows2.AutoSize = True
        Me.lblCharRows2.Location = New System.Drawing.Point(344, 59)
        Me.lblCharRows2.Name = "lblCharRows2"
        Me.lblCharRows2.Size = New System.Drawing.Size(54, 13)
        Me.lblCharRows2.TabIndex = 12
        Me.lblCharRows2.Text = "Char Row"
        '
        'txtCharRows2
        '
        Me.txtCharRows2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharRows2.Location = New System.Drawing.Point(407, 57)
        Me.txtCharRows2.Name = "txtCharRows2"
        Me.txtCharRows2.Size = New System.Drawing.Size(44, 20)
        Me.txtCharRows2.TabIndex = 13
        Me.txtCharRows2.Tag = "CharRows2"
        Me.txtCharRows2.UseWaitCursor = True
        '
        'lblCharWidth2
        '
        Me.lblCharWidth2.AutoSize = True
        Me.lblCharWidth2.Location = New System.Drawing.Point(240, 59)
        Me.lblCharWidth2.Name = "lblCharWidth2"
        Me.lblCharWidth2.Size = New System.Drawing.Size(60, 13)
        Me.lblCharWidth2.TabIndex = 10
        Me.lblCharWidth2.Tag = ""
        Me.lblCharWidth2.Text = "Char Width"
        '
        'txtCharWidth2
        '
        Me.txtCharWidth2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharWidth2.Location = New System.Drawing.Point(300, 57)
        Me.txtCharWidth2.Name = "txtCharWidth2"
        Me.txtCharWidth2.Size = New System.Drawing.Size(41, 20)
        Me.txtCharWidth2.TabIndex = 11
        Me.txtCharWidth2.Tag = "CharWidth2"
        '
        'lblCharRows
        '
        Me.lblCharRows.AutoSize = True
        Me.lblCharRows.Location = New System.Drawing.Point(117, 60)
        Me.lblCharRows.Name = "lblCharRows"
        Me.lblCharRows.Size = New System.Drawing.Size(54, 13)
        Me.lblCharRows.TabIndex = 8
        Me.lblCharRows.Text = "Char Row"
        '
        'txtCharRows
        '
        Me.txtCharRows.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharRows.Location = New System.Drawing.Point(180, 58)
        Me.txtCharRows.Name = "txtCharRows"
        Me.txtCharRows.Size = New System.Drawing.Size(44, 20)
        Me.txtCharRows.TabIndex = 9
        Me.txtCharRows.Tag = "CharRows"
        Me.txtCharRows.UseWaitCursor = True
        '
        'lblCharWidth
        '
        Me.lblCharWidth.AutoSize = True
        Me.lblCharWidth.Location = New System.Drawing.Point(7, 60)
        Me.lblCharWidth.Name = "lblCharWidth"
        Me.lblCharWidth.Size = New System.Drawing.Size(60, 13)
        Me.lblCharWidth.TabIndex = 6
        Me.lblCharWidth.Tag = ""
        Me.lblCharWidth.Text = "Char Width"
        '
        'txtCharWidth
        '
        Me.txtCharWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharWidth.Location = New System.Drawing.Point(69, 58)
        Me.txtCharWidth.Name = "txtCharWidth"
        Me.txtCharWidth.Size = New System.Drawing.Size(41, 20)
        Me.txtCharWidth.TabIndex = 7
        Me.txtCharWidth.Tag = "CharWidth"
        '
        'pnlDatabaseInfo
        '
        Me.pnlDatabaseInfo.Controls.Add(Me.Label78)
        Me.pnlDatabaseInfo.Controls.Add(Me.txtDBConnectionString)
        Me.pnlDatabaseInfo.Controls.Add(Me.Label72)
        Me.pnlDatabaseInfo.Controls.Add(Me.txtDataSourceName)
        Me.pnlDatabaseInfo.Controls.Add(Me.Label8)
        Me.pnlDatabaseInfo.Controls.Add(Me.txtDatabaseName)
        Me.pnlDatabaseInfo.Location = New System.Drawing.Point(6, 504)
        Me.pnlDatabaseInfo.Name = "pnlDatabaseInfo"
        Me.pnlDatabaseInfo.Size = New System.Drawing.Size(233, 154)
        Me.pnlDatabaseInfo.TabIndex = 0
        Me.pnlDatabaseInfo.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(3, 97)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(91, 13)
        Me.Label78.TabIndex = 4
        Me.Label78.Text = "Connection String"
        '
        'txtDBConnectionString
        '
        Me.txtDBConnectionString.BackColor = System.Drawing.SystemColors.Window
        Me.txtDBConnectionString.Location = New System.Drawing.Point(6, 114)
        Me.txtDBConnectionString.Name = "txtDBConnectionString"
        Me.txtDBConnectionString.Size = New System.Drawing.Size(150, 20)
        Me.txtDBConnectionString.TabIndex = 5
        Me.txtDBConnectionString.Tag = "DBConnectionString"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(3, 52)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(98, 13)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "Data Source Name"
        '
        'txtDataSourceName
        '
        Me.txtDataSourceName.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataSourceName.Location = New System.Drawing.Point(6, 69)
        Me.txtDataSourceName.Name = "txtDataSourceName"
        Me.txtDataSourceName.Size = New System.Drawing.Size(150, 20)
        Me.txtDataSourceName.TabIndex = 3
        Me.txtDataSourceName.Tag = "DataSourceName"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Database Name"
        '
        'txtDatabaseName
        '
        Me.txtDatabaseName.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatabaseName.Location = New System.Drawing.Point(6, 28)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.txtDatabaseName.ReadOnly = True
        Me.txtDatabaseName.Size = New System.Drawing.Size(150, 20)
        Me.txtDatabaseName.TabIndex = 1
        Me.txtDatabaseName.Tag = "DatabaseName"
        '
        'pnlServerInfo
        '
        Me.pnlServerInfo.Controls.Add(Me.lblPort)
        Me.pnlServerInfo.Controls.Add(Me.txtServerPort)
        Me.pnlServerInfo.Controls.Add(Me.Label45)
        Me.pnlServerInfo.Controls.Add(Me.cboDatabaseType)
        Me.pnlServerInfo.Controls.Add(Me.Label20)
        Me.pnlServerInfo.Controls.Add(Me.txtServerPassword)
        Me.pnlServerInfo.Controls.Add(Me.chkUseNTAuthentication)
        Me.pnlServerInfo.Controls.Add(Me.Label19)
        Me.pnlServerInfo.Controls.Add(Me.txtServerUserID)
        Me.pnlServerInfo.Controls.Add(Me.Label13)
        Me.pnlServerInfo.Controls.Add(Me.txtServerName)
        Me.pnlServerInfo.Location = New System.Drawing.Point(6, 294)
        Me.pnlServerInfo.Name = "pnlServerInfo"
        Me.pnlServerInfo.Size = New System.Drawing.Size(233, 203)
        Me.pnlServerInfo.TabIndex = 3
        Me.pnlServerInfo.Visible = False
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(8, 72)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(26, 13)
        Me.lblPort.TabIndex = 9
        Me.lblPort.Text = "Port"
        '
        'txtServerPort
        '
        Me.txtServerPort.Location = New System.Drawing.Point(83, 67)
        Me.txtServerPort.Name = "txtServerPort"
        Me.txtServerPort.Size = New System.Drawing.Size(126, 20)
        Me.txtServerPort.TabIndex = 10
        Me.txtServerPort.Tag = ""
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(2, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Database Type"
        '
        'cboDatabaseType
        '
        Me.cboDatabaseType.FormattingEnabled = True
        Me.cboDatabaseType.Items.AddRange(New Object() {"SQL Server", "MySQL", "Oracle", "PostgreSQL"})
        Me.cboDatabaseType.Location = New System.Drawing.Point(82, 7)
        Me.cboDatabaseType.Name = "cboDatabaseType"
        Me.cboDatabaseType.Size = New System.Drawing.Size(126, 21)
        Me.cboDatabaseType.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Password"
        '
        'txtServerPassword
        '
        Me.txtServerPassword.Location = New System.Drawing.Point(16, 176)
        Me.txtServerPassword.Name = "txtServerPassword"
        Me.txtServerPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtServerPassword.Size = New System.Drawing.Size(192, 20)
        Me.txtServerPassword.TabIndex = 8
        Me.txtServerPassword.Tag = "ServerPassword"
        '
        'chkUseNTAuthentication
        '
        Me.chkUseNTAuthentication.AutoSize = True
        Me.chkUseNTAuthentication.Location = New System.Drawing.Point(19, 96)
        Me.chkUseNTAuthentication.Name = "chkUseNTAuthentication"
        Me.chkUseNTAuthentication.Size = New System.Drawing.Size(134, 17)
        Me.chkUseNTAuthentication.TabIndex = 4
        Me.chkUseNTAuthentication.Text = "Use NT Authentication"
        Me.chkUseNTAuthentication.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 117)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "User Name"
        '
        'txtServerUserID
        '
        Me.txtServerUserID.Location = New System.Drawing.Point(16, 133)
        Me.txtServerUserID.Name = "txtServerUserID"
        Me.txtServerUserID.Size = New System.Drawing.Size(192, 20)
        Me.txtServerUserID.TabIndex = 6
        Me.txtServerUserID.Tag = "ServerUserName"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Server Name"
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(82, 40)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(126, 20)
        Me.txtServerName.TabIndex = 3
        Me.txtServerName.Tag = "ServerName"
        '
        'tvwDatabaseLO
        '
        Me.tvwDatabaseLO.AllowDrop = True
        Me.tvwDatabaseLO.ImageIndex = 0
        Me.tvwDatabaseLO.ImageList = Me.ImageList
        Me.tvwDatabaseLO.Location = New System.Drawing.Point(4, 15)
        Me.tvwDatabaseLO.Name = "tvwDatabaseLO"
        Me.tvwDatabaseLO.SelectedImageIndex = 0
        Me.tvwDatabaseLO.Size = New System.Drawing.Size(234, 275)
        Me.tvwDatabaseLO.TabIndex = 1
        '
        'pnlTableInfo
        '
        Me.pnlTableInfo.Controls.Add(Me.tabTables)
        Me.pnlTableInfo.Location = New System.Drawing.Point(250, 9)
        Me.pnlTableInfo.Name = "pnlTableInfo"
        Me.pnlTableInfo.Size = New System.Drawing.Size(798, 611)
        Me.pnlTableInfo.TabIndex = 2
        Me.pnlTableInfo.Visible = False
        '
        'tabTables
        '
        Me.tabTables.Controls.Add(Me.tabTableTabPage1)
        Me.tabTables.Controls.Add(Me.tabTableTabPage2)
        Me.tabTables.Location = New System.Drawing.Point(3, 7)
        Me.tabTables.Name = "tabTables"
        Me.tabTables.SelectedIndex = 0
        Me.tabTables.Size = New System.Drawing.Size(786, 603)
        Me.tabTables.TabIndex = 85
        '
        'tabTableTabPage1
        '
        Me.tabTableTabPage1.Controls.Add(Me.txtTableBLClassNamespace)
        Me.tabTableTabPage1.Controls.Add(Me.Label75)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableClassNamespace)
        Me.tabTableTabPage1.Controls.Add(Me.Label74)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableBLClassName)
        Me.tabTableTabPage1.Controls.Add(Me.Label73)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableClassName)
        Me.tabTableTabPage1.Controls.Add(Me.Label71)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag20)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag19)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag18)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag17)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag16)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag14)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag15)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag11)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag13)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag12)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableName)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag10)
        Me.tabTableTabPage1.Controls.Add(Me.lblMessage4)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag9)
        Me.tabTableTabPage1.Controls.Add(Me.Label142)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag8)
        Me.tabTableTabPage1.Controls.Add(Me.Label99)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag7)
        Me.tabTableTabPage1.Controls.Add(Me.Label146)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag6)
        Me.tabTableTabPage1.Controls.Add(Me.txtMessage4)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag4)
        Me.tabTableTabPage1.Controls.Add(Me.txtMessage3)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag5)
        Me.tabTableTabPage1.Controls.Add(Me.lblMessage2)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag1)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag3)
        Me.tabTableTabPage1.Controls.Add(Me.txtSQLSelectFields)
        Me.tabTableTabPage1.Controls.Add(Me.chkTableFlag2)
        Me.tabTableTabPage1.Controls.Add(Me.Label141)
        Me.tabTableTabPage1.Controls.Add(Me.Label9)
        Me.tabTableTabPage1.Controls.Add(Me.txtMessage2)
        Me.tabTableTabPage1.Controls.Add(Me.chkIgnoreTable)
        Me.tabTableTabPage1.Controls.Add(Me.lblMessage1)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableSchema)
        Me.tabTableTabPage1.Controls.Add(Me.txtMessage1)
        Me.tabTableTabPage1.Controls.Add(Me.txtTableDescription)
        Me.tabTableTabPage1.Controls.Add(Me.Label12)
        Me.tabTableTabPage1.Controls.Add(Me.txtAltTableName)
        Me.tabTableTabPage1.Controls.Add(Me.Label10)
        Me.tabTableTabPage1.Controls.Add(Me.txtAltTableName2)
        Me.tabTableTabPage1.Controls.Add(Me.Label61)
        Me.tabTableTabPage1.Controls.Add(Me.txtSelectSQL)
        Me.tabTableTabPage1.Controls.Add(Me.txtSQLFromStatement)
        Me.tabTableTabPage1.Controls.Add(Me.Label58)
        Me.tabTableTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabTableTabPage1.Name = "tabTableTabPage1"
        Me.tabTableTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTableTabPage1.Size = New System.Drawing.Size(778, 577)
        Me.tabTableTabPage1.TabIndex = 0
        Me.tabTableTabPage1.Text = "Table Information"
        Me.tabTableTabPage1.UseVisualStyleBackColor = True
        '
        'txtTableBLClassNamespace
        '
        Me.txtTableBLClassNamespace.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableBLClassNamespace.Location = New System.Drawing.Point(375, 184)
        Me.txtTableBLClassNamespace.Name = "txtTableBLClassNamespace"
        Me.txtTableBLClassNamespace.Size = New System.Drawing.Size(342, 20)
        Me.txtTableBLClassNamespace.TabIndex = 101
        Me.txtTableBLClassNamespace.Tag = "TableBLClassNamespace"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(374, 169)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(166, 13)
        Me.Label75.TabIndex = 102
        Me.Label75.Text = "Business Layer Class Namespace"
        '
        'txtTableClassNamespace
        '
        Me.txtTableClassNamespace.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableClassNamespace.Location = New System.Drawing.Point(376, 148)
        Me.txtTableClassNamespace.Name = "txtTableClassNamespace"
        Me.txtTableClassNamespace.Size = New System.Drawing.Size(342, 20)
        Me.txtTableClassNamespace.TabIndex = 99
        Me.txtTableClassNamespace.Tag = "TableClassNamespace"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(373, 132)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(92, 13)
        Me.Label74.TabIndex = 100
        Me.Label74.Text = "Class Namespace"
        '
        'txtTableBLClassName
        '
        Me.txtTableBLClassName.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableBLClassName.Location = New System.Drawing.Point(13, 183)
        Me.txtTableBLClassName.Name = "txtTableBLClassName"
        Me.txtTableBLClassName.Size = New System.Drawing.Size(342, 20)
        Me.txtTableBLClassName.TabIndex = 97
        Me.txtTableBLClassName.Tag = "TableBLClassName"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(12, 168)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(137, 13)
        Me.Label73.TabIndex = 98
        Me.Label73.Text = "Business Layer Class Name"
        '
        'txtTableClassName
        '
        Me.txtTableClassName.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableClassName.Location = New System.Drawing.Point(12, 142)
        Me.txtTableClassName.Name = "txtTableClassName"
        Me.txtTableClassName.Size = New System.Drawing.Size(342, 20)
        Me.txtTableClassName.TabIndex = 95
        Me.txtTableClassName.Tag = "TableClassName"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(9, 126)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 13)
        Me.Label71.TabIndex = 96
        Me.Label71.Text = "Class Name"
        '
        'chkTableFlag20
        '
        Me.chkTableFlag20.AutoSize = True
        Me.chkTableFlag20.Location = New System.Drawing.Point(674, 535)
        Me.chkTableFlag20.Name = "chkTableFlag20"
        Me.chkTableFlag20.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag20.TabIndex = 94
        Me.chkTableFlag20.Tag = "TableFlag20"
        Me.chkTableFlag20.Text = "Flag 20"
        Me.chkTableFlag20.UseVisualStyleBackColor = True
        '
        'chkTableFlag19
        '
        Me.chkTableFlag19.AutoSize = True
        Me.chkTableFlag19.Location = New System.Drawing.Point(507, 535)
        Me.chkTableFlag19.Name = "chkTableFlag19"
        Me.chkTableFlag19.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag19.TabIndex = 93
        Me.chkTableFlag19.Tag = "TableFlag19"
        Me.chkTableFlag19.Text = "Flag 19"
        Me.chkTableFlag19.ThreeState = True
        Me.chkTableFlag19.UseVisualStyleBackColor = True
        '
        'chkTableFlag18
        '
        Me.chkTableFlag18.AutoSize = True
        Me.chkTableFlag18.Location = New System.Drawing.Point(345, 535)
        Me.chkTableFlag18.Name = "chkTableFlag18"
        Me.chkTableFlag18.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag18.TabIndex = 92
        Me.chkTableFlag18.Tag = "TableFlag18"
        Me.chkTableFlag18.Text = "Flag 18"
        Me.chkTableFlag18.UseVisualStyleBackColor = True
        '
        'chkTableFlag17
        '
        Me.chkTableFlag17.AutoSize = True
        Me.chkTableFlag17.Location = New System.Drawing.Point(174, 535)
        Me.chkTableFlag17.Name = "chkTableFlag17"
        Me.chkTableFlag17.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag17.TabIndex = 91
        Me.chkTableFlag17.Tag = "TableFlag17"
        Me.chkTableFlag17.Text = "Flag 17"
        Me.chkTableFlag17.ThreeState = True
        Me.chkTableFlag17.UseVisualStyleBackColor = True
        '
        'chkTableFlag16
        '
        Me.chkTableFlag16.AutoSize = True
        Me.chkTableFlag16.Location = New System.Drawing.Point(13, 535)
        Me.chkTableFlag16.Name = "chkTableFlag16"
        Me.chkTableFlag16.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag16.TabIndex = 90
        Me.chkTableFlag16.Tag = "TableFlag16"
        Me.chkTableFlag16.Text = "Flag 16"
        Me.chkTableFlag16.UseVisualStyleBackColor = True
        '
        'chkTableFlag14
        '
        Me.chkTableFlag14.AutoSize = True
        Me.chkTableFlag14.Location = New System.Drawing.Point(507, 513)
        Me.chkTableFlag14.Name = "chkTableFlag14"
        Me.chkTableFlag14.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag14.TabIndex = 88
        Me.chkTableFlag14.Tag = "TableFlag14"
        Me.chkTableFlag14.Text = "Flag 14"
        Me.chkTableFlag14.UseVisualStyleBackColor = True
        '
        'chkTableFlag15
        '
        Me.chkTableFlag15.AutoSize = True
        Me.chkTableFlag15.Location = New System.Drawing.Point(674, 513)
        Me.chkTableFlag15.Name = "chkTableFlag15"
        Me.chkTableFlag15.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag15.TabIndex = 89
        Me.chkTableFlag15.Tag = "TableFlag15"
        Me.chkTableFlag15.Text = "Flag 15"
        Me.chkTableFlag15.UseVisualStyleBackColor = True
        '
        'chkTableFlag11
        '
        Me.chkTableFlag11.AutoSize = True
        Me.chkTableFlag11.Location = New System.Drawing.Point(13, 514)
        Me.chkTableFlag11.Name = "chkTableFlag11"
        Me.chkTableFlag11.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag11.TabIndex = 85
        Me.chkTableFlag11.Tag = "TableFlag11"
        Me.chkTableFlag11.Text = "Flag 11"
        Me.chkTableFlag11.UseVisualStyleBackColor = True
        '
        'chkTableFlag13
        '
        Me.chkTableFlag13.AutoSize = True
        Me.chkTableFlag13.Location = New System.Drawing.Point(345, 513)
        Me.chkTableFlag13.Name = "chkTableFlag13"
        Me.chkTableFlag13.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag13.TabIndex = 87
        Me.chkTableFlag13.Tag = "TableFlag13"
        Me.chkTableFlag13.Text = "Flag 13"
        Me.chkTableFlag13.UseVisualStyleBackColor = True
        '
        'chkTableFlag12
        '
        Me.chkTableFlag12.AutoSize = True
        Me.chkTableFlag12.Location = New System.Drawing.Point(173, 513)
        Me.chkTableFlag12.Name = "chkTableFlag12"
        Me.chkTableFlag12.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag12.TabIndex = 86
        Me.chkTableFlag12.Tag = "TableFlag12"
        Me.chkTableFlag12.Text = "Flag 12"
        Me.chkTableFlag12.UseVisualStyleBackColor = True
        '
        'txtTableName
        '
        Me.txtTableName.BackColor = System.Drawing.SystemColors.Window
        Me.txtTableName.Location = New System.Drawing.Point(12, 23)
        Me.txtTableName.Name = "txtTableName"
        Me.txtTableName.ReadOnly = True
        Me.txtTableName.Size = New System.Drawing.Size(342, 20)
        Me.txtTableName.TabIndex = 0
        '
        'chkTableFlag10
        '
        Me.chkTableFlag10.AutoSize = True
        Me.chkTableFlag10.Location = New System.Drawing.Point(674, 494)
        Me.chkTableFlag10.Name = "chkTableFlag10"
        Me.chkTableFlag10.Size = New System.Drawing.Size(61, 17)
        Me.chkTableFlag10.TabIndex = 70
        Me.chkTableFlag10.Tag = "TableFlag10"
        Me.chkTableFlag10.Text = "Flag 10"
        Me.chkTableFlag10.UseVisualStyleBackColor = True
        '
        'lblMessage4
        '
        Me.lblMessage4.AutoSize = True
        Me.lblMessage4.Location = New System.Drawing.Point(385, 446)
        Me.lblMessage4.Name = "lblMessage4"
        Me.lblMessage4.Size = New System.Drawing.Size(59, 13)
        Me.lblMessage4.TabIndex = 80
        Me.lblMessage4.Text = "Message 4"
        '
        'chkTableFlag9
        '
        Me.chkTableFlag9.AutoSize = True
        Me.chkTableFlag9.Location = New System.Drawing.Point(507, 494)
        Me.chkTableFlag9.Name = "chkTableFlag9"
        Me.chkTableFlag9.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag9.TabIndex = 69
        Me.chkTableFlag9.Tag = "TableFlag9"
        Me.chkTableFlag9.Text = "Flag 9"
        Me.chkTableFlag9.ThreeState = True
        Me.chkTableFlag9.UseVisualStyleBackColor = True
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(17, 365)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(58, 13)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "SQL Fields"
        '
        'chkTableFlag8
        '
        Me.chkTableFlag8.AutoSize = True
        Me.chkTableFlag8.Location = New System.Drawing.Point(345, 494)
        Me.chkTableFlag8.Name = "chkTableFlag8"
        Me.chkTableFlag8.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag8.TabIndex = 68
        Me.chkTableFlag8.Tag = "TableFlag8"
        Me.chkTableFlag8.Text = "Flag 8"
        Me.chkTableFlag8.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(385, 421)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(59, 13)
        Me.Label99.TabIndex = 79
        Me.Label99.Text = "Message 3"
        '
        'chkTableFlag7
        '
        Me.chkTableFlag7.AutoSize = True
        Me.chkTableFlag7.Location = New System.Drawing.Point(174, 494)
        Me.chkTableFlag7.Name = "chkTableFlag7"
        Me.chkTableFlag7.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag7.TabIndex = 67
        Me.chkTableFlag7.Tag = "TableFlag7"
        Me.chkTableFlag7.Text = "Flag 7"
        Me.chkTableFlag7.ThreeState = True
        Me.chkTableFlag7.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(385, 30)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(46, 13)
        Me.Label146.TabIndex = 84
        Me.Label146.Text = "Schema"
        '
        'chkTableFlag6
        '
        Me.chkTableFlag6.AutoSize = True
        Me.chkTableFlag6.Location = New System.Drawing.Point(13, 494)
        Me.chkTableFlag6.Name = "chkTableFlag6"
        Me.chkTableFlag6.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag6.TabIndex = 66
        Me.chkTableFlag6.Tag = "TableFlag6"
        Me.chkTableFlag6.Text = "Flag 6"
        Me.chkTableFlag6.UseVisualStyleBackColor = True
        '
        'txtMessage4
        '
        Me.txtMessage4.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage4.Location = New System.Drawing.Point(447, 444)
        Me.txtMessage4.Name = "txtMessage4"
        Me.txtMessage4.Size = New System.Drawing.Size(294, 20)
        Me.txtMessage4.TabIndex = 77
        Me.txtMessage4.Tag = "TableMessage4"
        '
        'chkTableFlag4
        '
        Me.chkTableFlag4.AutoSize = True
        Me.chkTableFlag4.Location = New System.Drawing.Point(507, 472)
        Me.chkTableFlag4.Name = "chkTableFlag4"
        Me.chkTableFlag4.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag4.TabIndex = 3
        Me.chkTableFlag4.Tag = "TableFlag4"
        Me.chkTableFlag4.Text = "Flag 4"
        Me.chkTableFlag4.UseVisualStyleBackColor = True
        '
        'txtMessage3
        '
        Me.txtMessage3.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage3.Location = New System.Drawing.Point(447, 418)
        Me.txtMessage3.Name = "txtMessage3"
        Me.txtMessage3.Size = New System.Drawing.Size(294, 20)
        Me.txtMessage3.TabIndex = 76
        Me.txtMessage3.Tag = "TableMessage3"
        '
        'chkTableFlag5
        '
        Me.chkTableFlag5.AutoSize = True
        Me.chkTableFlag5.Location = New System.Drawing.Point(674, 472)
        Me.chkTableFlag5.Name = "chkTableFlag5"
        Me.chkTableFlag5.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag5.TabIndex = 4
        Me.chkTableFlag5.Tag = "TableFlag5"
        Me.chkTableFlag5.Text = "Flag 5"
        Me.chkTableFlag5.UseVisualStyleBackColor = True
        '
        'lblMessage2
        '
        Me.lblMessage2.AutoSize = True
        Me.lblMessage2.Location = New System.Drawing.Point(7, 442)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(59, 13)
        Me.lblMessage2.TabIndex = 78
        Me.lblMessage2.Text = "Message 2"
        '
        'chkTableFlag1
        '
        Me.chkTableFlag1.AutoSize = True
        Me.chkTableFlag1.Location = New System.Drawing.Point(13, 473)
        Me.chkTableFlag1.Name = "chkTableFlag1"
        Me.chkTableFlag1.Size = New System.Drawing.Size(55, 17)
        Me.chkTableFlag1.TabIndex = 0
        Me.chkTableFlag1.Tag = "TableFlag1"
        Me.chkTableFlag1.Text = "Flag 1"
        Me.chkTableFlag1.UseVisualStyleBackColor = True
        '
        'chkTableFlag3
        '
        Me.chkTableFlag3.AutoSize = True
        Me.chkTableFlag3.Location = New System.Drawing.Point(345, 472)
        Me.chkTableFlag3.Name = "chkTableFlag3"
    End Sub

End Class
