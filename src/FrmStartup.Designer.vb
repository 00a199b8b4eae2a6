<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStartup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmStartup))
        Me.KDGV_Matches = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KTxt_SearchFor = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KBtn_Search = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KBtn_Clear = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KBtn_Exit = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KRb_Exact = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Kbr_BeginsWith = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Krb_EndsWith = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Kbr_Contains = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Krb_AnagramPlus = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.krb_Anagram = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KCbo_LengthValue = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.GroupBox_Filter = New System.Windows.Forms.GroupBox
        Me.Kcbo_WordValueCondition = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.Kcbo_WordLengthCondition = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonWrapLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
        Me.KCbo_WordValue = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Krb_WordValue = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Krb_Alphabetical = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Krb_OSPD4 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.Krb_SOWPODS = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KLabel_FeedBack = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KBtn_Print = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.PictureBox = New System.Windows.Forms.PictureBox
        Me.KBtn_Help = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        CType(Me.KDGV_Matches, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KCbo_LengthValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Filter.SuspendLayout()
        CType(Me.Kcbo_WordValueCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kcbo_WordLengthCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCbo_WordValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KDGV_Matches
        '
        Me.KDGV_Matches.ColumnHeadersVisible = False
        Me.KDGV_Matches.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.KDGV_Matches.Location = New System.Drawing.Point(13, 183)
        Me.KDGV_Matches.Name = "KDGV_Matches"
        Me.KDGV_Matches.ReadOnly = True
        Me.KDGV_Matches.RowHeadersVisible = False
        Me.KDGV_Matches.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.KDGV_Matches.Size = New System.Drawing.Size(754, 242)
        Me.KDGV_Matches.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 150
        '
        'KTxt_SearchFor
        '
        Me.KTxt_SearchFor.Location = New System.Drawing.Point(164, 12)
        Me.KTxt_SearchFor.Name = "KTxt_SearchFor"
        Me.KTxt_SearchFor.Size = New System.Drawing.Size(217, 20)
        Me.KTxt_SearchFor.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(88, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel1.TabIndex = 2
        Me.KryptonLabel1.Values.Text = "Search For:"
        '
        'KBtn_Search
        '
        Me.KBtn_Search.Location = New System.Drawing.Point(388, 12)
        Me.KBtn_Search.Name = "KBtn_Search"
        Me.KBtn_Search.Size = New System.Drawing.Size(63, 25)
        Me.KBtn_Search.TabIndex = 3
        Me.KBtn_Search.Values.Text = "&Search"
        '
        'KBtn_Clear
        '
        Me.KBtn_Clear.Location = New System.Drawing.Point(457, 12)
        Me.KBtn_Clear.Name = "KBtn_Clear"
        Me.KBtn_Clear.Size = New System.Drawing.Size(63, 25)
        Me.KBtn_Clear.TabIndex = 4
        Me.KBtn_Clear.Values.Text = "&Clear"
        '
        'KBtn_Exit
        '
        Me.KBtn_Exit.Location = New System.Drawing.Point(703, 12)
        Me.KBtn_Exit.Name = "KBtn_Exit"
        Me.KBtn_Exit.Size = New System.Drawing.Size(63, 25)
        Me.KBtn_Exit.TabIndex = 6
        Me.KBtn_Exit.Values.Text = "&Exit"
        '
        'KRb_Exact
        '
        Me.KRb_Exact.Location = New System.Drawing.Point(6, 13)
        Me.KRb_Exact.Name = "KRb_Exact"
        Me.KRb_Exact.Size = New System.Drawing.Size(51, 20)
        Me.KRb_Exact.TabIndex = 7
        Me.KRb_Exact.Values.Text = "&Exact"
        '
        'Kbr_BeginsWith
        '
        Me.Kbr_BeginsWith.Location = New System.Drawing.Point(63, 13)
        Me.Kbr_BeginsWith.Name = "Kbr_BeginsWith"
        Me.Kbr_BeginsWith.Size = New System.Drawing.Size(88, 20)
        Me.Kbr_BeginsWith.TabIndex = 8
        Me.Kbr_BeginsWith.Values.Text = "&Begins With"
        '
        'Krb_EndsWith
        '
        Me.Krb_EndsWith.Location = New System.Drawing.Point(151, 13)
        Me.Krb_EndsWith.Name = "Krb_EndsWith"
        Me.Krb_EndsWith.Size = New System.Drawing.Size(77, 20)
        Me.Krb_EndsWith.TabIndex = 9
        Me.Krb_EndsWith.Values.Text = "&Ends With"
        '
        'Kbr_Contains
        '
        Me.Kbr_Contains.Location = New System.Drawing.Point(234, 13)
        Me.Kbr_Contains.Name = "Kbr_Contains"
        Me.Kbr_Contains.Size = New System.Drawing.Size(70, 20)
        Me.Kbr_Contains.TabIndex = 10
        Me.Kbr_Contains.Values.Text = "&Contains"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Krb_AnagramPlus)
        Me.GroupBox1.Controls.Add(Me.krb_Anagram)
        Me.GroupBox1.Controls.Add(Me.Kbr_Contains)
        Me.GroupBox1.Controls.Add(Me.Krb_EndsWith)
        Me.GroupBox1.Controls.Add(Me.Kbr_BeginsWith)
        Me.GroupBox1.Controls.Add(Me.KRb_Exact)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(164, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(602, 41)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Word/Letter Match"
        '
        'Krb_AnagramPlus
        '
        Me.Krb_AnagramPlus.Location = New System.Drawing.Point(388, 13)
        Me.Krb_AnagramPlus.Name = "Krb_AnagramPlus"
        Me.Krb_AnagramPlus.Size = New System.Drawing.Size(81, 20)
        Me.Krb_AnagramPlus.TabIndex = 12
        Me.Krb_AnagramPlus.Values.Text = "A&nagram+"
        '
        'krb_Anagram
        '
        Me.krb_Anagram.Location = New System.Drawing.Point(310, 13)
        Me.krb_Anagram.Name = "krb_Anagram"
        Me.krb_Anagram.Size = New System.Drawing.Size(72, 20)
        Me.krb_Anagram.TabIndex = 11
        Me.krb_Anagram.Values.Text = "&Anagram"
        '
        'KCbo_LengthValue
        '
        Me.KCbo_LengthValue.DropDownWidth = 85
        Me.KCbo_LengthValue.Items.AddRange(New Object() {"ALL", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.KCbo_LengthValue.Location = New System.Drawing.Point(214, 15)
        Me.KCbo_LengthValue.Name = "KCbo_LengthValue"
        Me.KCbo_LengthValue.Size = New System.Drawing.Size(62, 21)
        Me.KCbo_LengthValue.TabIndex = 13
        '
        'GroupBox_Filter
        '
        Me.GroupBox_Filter.Controls.Add(Me.Kcbo_WordValueCondition)
        Me.GroupBox_Filter.Controls.Add(Me.Kcbo_WordLengthCondition)
        Me.GroupBox_Filter.Controls.Add(Me.KryptonWrapLabel1)
        Me.GroupBox_Filter.Controls.Add(Me.KCbo_WordValue)
        Me.GroupBox_Filter.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox_Filter.Controls.Add(Me.KCbo_LengthValue)
        Me.GroupBox_Filter.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Filter.Location = New System.Drawing.Point(484, 90)
        Me.GroupBox_Filter.Name = "GroupBox_Filter"
        Me.GroupBox_Filter.Size = New System.Drawing.Size(282, 86)
        Me.GroupBox_Filter.TabIndex = 14
        Me.GroupBox_Filter.TabStop = False
        Me.GroupBox_Filter.Text = "Filter"
        '
        'Kcbo_WordValueCondition
        '
        Me.Kcbo_WordValueCondition.DropDownWidth = 85
        Me.Kcbo_WordValueCondition.Items.AddRange(New Object() {"Less Than", "Equal", "Greater Than"})
        Me.Kcbo_WordValueCondition.Location = New System.Drawing.Point(84, 44)
        Me.Kcbo_WordValueCondition.Name = "Kcbo_WordValueCondition"
        Me.Kcbo_WordValueCondition.Size = New System.Drawing.Size(110, 21)
        Me.Kcbo_WordValueCondition.TabIndex = 17
        '
        'Kcbo_WordLengthCondition
        '
        Me.Kcbo_WordLengthCondition.DropDownWidth = 85
        Me.Kcbo_WordLengthCondition.Items.AddRange(New Object() {"Less Than", "Equal", "Greater Than"})
        Me.Kcbo_WordLengthCondition.Location = New System.Drawing.Point(84, 17)
        Me.Kcbo_WordLengthCondition.Name = "Kcbo_WordLengthCondition"
        Me.Kcbo_WordLengthCondition.Size = New System.Drawing.Size(110, 21)
        Me.Kcbo_WordLengthCondition.TabIndex = 16
        '
        'KryptonWrapLabel1
        '
        Me.KryptonWrapLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KryptonWrapLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonWrapLabel1.Location = New System.Drawing.Point(15, 45)
        Me.KryptonWrapLabel1.Name = "KryptonWrapLabel1"
        Me.KryptonWrapLabel1.Size = New System.Drawing.Size(68, 15)
        Me.KryptonWrapLabel1.Text = "Word Value"
        '
        'KCbo_WordValue
        '
        Me.KCbo_WordValue.DropDownWidth = 85
        Me.KCbo_WordValue.Items.AddRange(New Object() {"ALL", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.KCbo_WordValue.Location = New System.Drawing.Point(214, 44)
        Me.KCbo_WordValue.Name = "KCbo_WordValue"
        Me.KCbo_WordValue.Size = New System.Drawing.Size(62, 21)
        Me.KCbo_WordValue.TabIndex = 15
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 18)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel2.TabIndex = 14
        Me.KryptonLabel2.Values.Text = "Word Length"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Krb_WordValue)
        Me.GroupBox3.Controls.Add(Me.Krb_Alphabetical)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(164, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(314, 41)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sort Order"
        '
        'Krb_WordValue
        '
        Me.Krb_WordValue.Location = New System.Drawing.Point(107, 15)
        Me.Krb_WordValue.Name = "Krb_WordValue"
        Me.Krb_WordValue.Size = New System.Drawing.Size(87, 20)
        Me.Krb_WordValue.TabIndex = 17
        Me.Krb_WordValue.Values.Text = "&Word Value"
        '
        'Krb_Alphabetical
        '
        Me.Krb_Alphabetical.Location = New System.Drawing.Point(11, 15)
        Me.Krb_Alphabetical.Name = "Krb_Alphabetical"
        Me.Krb_Alphabetical.Size = New System.Drawing.Size(90, 20)
        Me.Krb_Alphabetical.TabIndex = 0
        Me.Krb_Alphabetical.Values.Text = "Al&phabetical"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Krb_OSPD4)
        Me.GroupBox4.Controls.Add(Me.Krb_SOWPODS)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(164, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(314, 41)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Word List"
        '
        'Krb_OSPD4
        '
        Me.Krb_OSPD4.Enabled = False
        Me.Krb_OSPD4.Location = New System.Drawing.Point(107, 15)
        Me.Krb_OSPD4.Name = "Krb_OSPD4"
        Me.Krb_OSPD4.Size = New System.Drawing.Size(61, 20)
        Me.Krb_OSPD4.TabIndex = 17
        Me.Krb_OSPD4.Values.Text = "&OSPD4"
        Me.Krb_OSPD4.Visible = False
        '
        'Krb_SOWPODS
        '
        Me.Krb_SOWPODS.Location = New System.Drawing.Point(11, 15)
        Me.Krb_SOWPODS.Name = "Krb_SOWPODS"
        Me.Krb_SOWPODS.Size = New System.Drawing.Size(81, 20)
        Me.Krb_SOWPODS.TabIndex = 0
        Me.Krb_SOWPODS.Values.Text = "&SOWPODS"
        '
        'KLabel_FeedBack
        '
        Me.KLabel_FeedBack.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KLabel_FeedBack.Location = New System.Drawing.Point(13, 432)
        Me.KLabel_FeedBack.Name = "KLabel_FeedBack"
        Me.KLabel_FeedBack.Size = New System.Drawing.Size(6, 2)
        Me.KLabel_FeedBack.TabIndex = 18
        Me.KLabel_FeedBack.Values.Text = ""
        '
        'KBtn_Print
        '
        Me.KBtn_Print.Location = New System.Drawing.Point(526, 12)
        Me.KBtn_Print.Name = "KBtn_Print"
        Me.KBtn_Print.Size = New System.Drawing.Size(63, 25)
        Me.KBtn_Print.TabIndex = 19
        Me.KBtn_Print.Values.Text = "&Print"
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(258, 431)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(351, 19)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 20
        '
        'PictureBox
        '
        Me.PictureBox.Image = CType(resources.GetObject("PictureBox.Image"), System.Drawing.Image)
        Me.PictureBox.Location = New System.Drawing.Point(13, 43)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(145, 133)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.TabIndex = 21
        Me.PictureBox.TabStop = False
        '
        'KBtn_Help
        '
        Me.KBtn_Help.Location = New System.Drawing.Point(615, 12)
        Me.KBtn_Help.Name = "KBtn_Help"
        Me.KBtn_Help.Size = New System.Drawing.Size(63, 25)
        Me.KBtn_Help.TabIndex = 5
        Me.KBtn_Help.Values.Text = "&Help"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(615, 430)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(151, 20)
        Me.KryptonLinkLabel1.TabIndex = 22
        Me.KryptonLinkLabel1.Values.Text = "(c) RenlatixLabs 2007-2012"
        '
        'FrmStartup
        '
        Me.AcceptButton = Me.KBtn_Search
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 456)
        Me.Controls.Add(Me.KryptonLinkLabel1)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.KBtn_Print)
        Me.Controls.Add(Me.KLabel_FeedBack)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox_Filter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KBtn_Exit)
        Me.Controls.Add(Me.KBtn_Help)
        Me.Controls.Add(Me.KBtn_Clear)
        Me.Controls.Add(Me.KBtn_Search)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.KTxt_SearchFor)
        Me.Controls.Add(Me.KDGV_Matches)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmStartup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOWPODS (Scrabble) Dictionary"
        CType(Me.KDGV_Matches, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KCbo_LengthValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Filter.ResumeLayout(False)
        Me.GroupBox_Filter.PerformLayout()
        CType(Me.Kcbo_WordValueCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kcbo_WordLengthCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCbo_WordValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KDGV_Matches As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents KTxt_SearchFor As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KBtn_Search As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KBtn_Clear As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KBtn_Exit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KRb_Exact As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Kbr_BeginsWith As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Krb_EndsWith As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Kbr_Contains As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Krb_AnagramPlus As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents krb_Anagram As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KCbo_LengthValue As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents GroupBox_Filter As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonWrapLabel1 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KCbo_WordValue As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Krb_WordValue As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Krb_Alphabetical As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Krb_OSPD4 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Krb_SOWPODS As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KLabel_FeedBack As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KBtn_Print As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents KBtn_Help As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Kcbo_WordValueCondition As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents Kcbo_WordLengthCondition As ComponentFactory.Krypton.Toolkit.KryptonComboBox

End Class
