<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class globalfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(globalfrm))
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblNumToCall = New System.Windows.Forms.Label()
        Me.lblTimeToCall = New System.Windows.Forms.Label()
        Me.lblWhatHappened = New System.Windows.Forms.Label()
        Me.txtTimeToMake = New System.Windows.Forms.TextBox()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtFromLine = New System.Windows.Forms.MaskedTextBox()
        Me.rbtMobileLine = New System.Windows.Forms.RadioButton()
        Me.rbtLandLine = New System.Windows.Forms.RadioButton()
        Me.lblFromLine = New System.Windows.Forms.Label()
        Me.cmbCarrier = New System.Windows.Forms.ComboBox()
        Me.lblLineCarrier = New System.Windows.Forms.Label()
        Me.lblLocalTime = New System.Windows.Forms.Label()
        Me.lblTestDate = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.txtTelephoneNumber = New System.Windows.Forms.MaskedTextBox()
        Me.itemsReportGroup = New System.Windows.Forms.GroupBox()
        Me.lblq11 = New System.Windows.Forms.Label()
        Me.txtLivePerson = New System.Windows.Forms.TextBox()
        Me.CBanswer11 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblQ1 = New System.Windows.Forms.Label()
        Me.lblQ2 = New System.Windows.Forms.Label()
        Me.lblQ3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblQ4 = New System.Windows.Forms.Label()
        Me.CBanswer5 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CBanswer4 = New System.Windows.Forms.ComboBox()
        Me.lblq5 = New System.Windows.Forms.Label()
        Me.CBanswer6 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CBanswer3 = New System.Windows.Forms.ComboBox()
        Me.lblq6 = New System.Windows.Forms.Label()
        Me.CBanswer7 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CBanswer2 = New System.Windows.Forms.ComboBox()
        Me.lblq7 = New System.Windows.Forms.Label()
        Me.CBanswer8 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CBanswer1 = New System.Windows.Forms.ComboBox()
        Me.lblq8 = New System.Windows.Forms.Label()
        Me.CBanswer9 = New System.Windows.Forms.ComboBox()
        Me.lblq14 = New System.Windows.Forms.Label()
        Me.lblq9 = New System.Windows.Forms.Label()
        Me.CBanswer10 = New System.Windows.Forms.ComboBox()
        Me.CBanswer14 = New System.Windows.Forms.ComboBox()
        Me.lblq12 = New System.Windows.Forms.Label()
        Me.lblq10 = New System.Windows.Forms.Label()
        Me.CBanswer12 = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblInstructions1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.itemsReportGroup.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCountry.Location = New System.Drawing.Point(17, 115)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(64, 17)
        Me.lblCountry.TabIndex = 1
        Me.lblCountry.Text = "Country"
        Me.lblCountry.Visible = False
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDate.Location = New System.Drawing.Point(138, 115)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(42, 17)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "Date"
        Me.lblDate.Visible = False
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblType.Location = New System.Drawing.Point(239, 115)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(61, 17)
        Me.lblType.TabIndex = 3
        Me.lblType.Text = "lblType"
        Me.lblType.Visible = False
        '
        'lblNumToCall
        '
        Me.lblNumToCall.AutoSize = True
        Me.lblNumToCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumToCall.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblNumToCall.Location = New System.Drawing.Point(210, 36)
        Me.lblNumToCall.Name = "lblNumToCall"
        Me.lblNumToCall.Size = New System.Drawing.Size(118, 17)
        Me.lblNumToCall.TabIndex = 4
        Me.lblNumToCall.Text = "Number to call:"
        '
        'lblTimeToCall
        '
        Me.lblTimeToCall.AutoSize = True
        Me.lblTimeToCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeToCall.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblTimeToCall.Location = New System.Drawing.Point(193, 79)
        Me.lblTimeToCall.Name = "lblTimeToCall"
        Me.lblTimeToCall.Size = New System.Drawing.Size(140, 17)
        Me.lblTimeToCall.TabIndex = 5
        Me.lblTimeToCall.Text = "Time to make call:"
        '
        'lblWhatHappened
        '
        Me.lblWhatHappened.AutoSize = True
        Me.lblWhatHappened.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWhatHappened.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWhatHappened.Location = New System.Drawing.Point(18, 137)
        Me.lblWhatHappened.Name = "lblWhatHappened"
        Me.lblWhatHappened.Size = New System.Drawing.Size(139, 51)
        Me.lblWhatHappened.TabIndex = 6
        Me.lblWhatHappened.Text = "What happened " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and/or was heard " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "during call:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtTimeToMake
        '
        Me.txtTimeToMake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTimeToMake.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeToMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeToMake.Location = New System.Drawing.Point(336, 75)
        Me.txtTimeToMake.Name = "txtTimeToMake"
        Me.txtTimeToMake.Size = New System.Drawing.Size(101, 23)
        Me.txtTimeToMake.TabIndex = 8
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.Color.MediumPurple
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.ForeColor = System.Drawing.SystemColors.Info
        Me.txtComments.Location = New System.Drawing.Point(163, 123)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(274, 88)
        Me.txtComments.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.lblLocalTime)
        Me.GroupBox1.Controls.Add(Me.lblTestDate)
        Me.GroupBox1.Controls.Add(Me.lblCountry)
        Me.GroupBox1.Controls.Add(Me.lblType)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(518, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(331, 330)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Outgoing Info"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(135, 76)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(116, 23)
        Me.DateTimePicker2.TabIndex = 25
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(135, 32)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(116, 23)
        Me.DateTimePicker1.TabIndex = 24
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.txtFromLine)
        Me.GroupBox4.Controls.Add(Me.rbtMobileLine)
        Me.GroupBox4.Controls.Add(Me.rbtLandLine)
        Me.GroupBox4.Controls.Add(Me.lblFromLine)
        Me.GroupBox4.Controls.Add(Me.cmbCarrier)
        Me.GroupBox4.Controls.Add(Me.lblLineCarrier)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox4.Location = New System.Drawing.Point(20, 151)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(293, 162)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "My Line Info"
        '
        'txtFromLine
        '
        Me.txtFromLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFromLine.Location = New System.Drawing.Point(114, 88)
        Me.txtFromLine.Mask = "(999) 000-0000"
        Me.txtFromLine.Name = "txtFromLine"
        Me.txtFromLine.Size = New System.Drawing.Size(100, 23)
        Me.txtFromLine.TabIndex = 45
        '
        'rbtMobileLine
        '
        Me.rbtMobileLine.AutoSize = True
        Me.rbtMobileLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtMobileLine.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbtMobileLine.Location = New System.Drawing.Point(149, 30)
        Me.rbtMobileLine.Name = "rbtMobileLine"
        Me.rbtMobileLine.Size = New System.Drawing.Size(109, 38)
        Me.rbtMobileLine.TabIndex = 25
        Me.rbtMobileLine.TabStop = True
        Me.rbtMobileLine.Text = "Testing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mobile Line"
        Me.rbtMobileLine.UseVisualStyleBackColor = True
        '
        'rbtLandLine
        '
        Me.rbtLandLine.AutoSize = True
        Me.rbtLandLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtLandLine.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbtLandLine.Location = New System.Drawing.Point(15, 30)
        Me.rbtLandLine.Name = "rbtLandLine"
        Me.rbtLandLine.Size = New System.Drawing.Size(98, 38)
        Me.rbtLandLine.TabIndex = 24
        Me.rbtLandLine.TabStop = True
        Me.rbtLandLine.Text = "Testing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Land Line"
        Me.rbtLandLine.UseVisualStyleBackColor = True
        '
        'lblFromLine
        '
        Me.lblFromLine.AutoSize = True
        Me.lblFromLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromLine.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblFromLine.Location = New System.Drawing.Point(13, 91)
        Me.lblFromLine.Name = "lblFromLine"
        Me.lblFromLine.Size = New System.Drawing.Size(99, 17)
        Me.lblFromLine.TabIndex = 14
        Me.lblFromLine.Text = "From Line #:"
        '
        'cmbCarrier
        '
        Me.cmbCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCarrier.FormattingEnabled = True
        Me.cmbCarrier.Items.AddRange(New Object() {"VERIZON", "AT&T", "T-Mobile", "Sprint", "Comcast"})
        Me.cmbCarrier.Location = New System.Drawing.Point(114, 123)
        Me.cmbCarrier.Name = "cmbCarrier"
        Me.cmbCarrier.Size = New System.Drawing.Size(157, 24)
        Me.cmbCarrier.TabIndex = 19
        Me.cmbCarrier.Text = "Select or type carrier"
        '
        'lblLineCarrier
        '
        Me.lblLineCarrier.AutoSize = True
        Me.lblLineCarrier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCarrier.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblLineCarrier.Location = New System.Drawing.Point(10, 123)
        Me.lblLineCarrier.Name = "lblLineCarrier"
        Me.lblLineCarrier.Size = New System.Drawing.Size(99, 17)
        Me.lblLineCarrier.TabIndex = 18
        Me.lblLineCarrier.Text = "Line Carrier:"
        '
        'lblLocalTime
        '
        Me.lblLocalTime.AutoSize = True
        Me.lblLocalTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalTime.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblLocalTime.Location = New System.Drawing.Point(23, 70)
        Me.lblLocalTime.Name = "lblLocalTime"
        Me.lblLocalTime.Size = New System.Drawing.Size(113, 30)
        Me.lblLocalTime.TabIndex = 12
        Me.lblLocalTime.Text = "Exact local time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "call was made:"
        '
        'lblTestDate
        '
        Me.lblTestDate.AutoSize = True
        Me.lblTestDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestDate.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblTestDate.Location = New System.Drawing.Point(56, 38)
        Me.lblTestDate.Name = "lblTestDate"
        Me.lblTestDate.Size = New System.Drawing.Size(72, 15)
        Me.lblTestDate.TabIndex = 11
        Me.lblTestDate.Text = "Test Date:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblWhatHappened)
        Me.GroupBox2.Controls.Add(Me.btnOpen)
        Me.GroupBox2.Controls.Add(Me.txtComments)
        Me.GroupBox2.Controls.Add(Me.txtTelephoneNumber)
        Me.GroupBox2.Controls.Add(Me.lblNumToCall)
        Me.GroupBox2.Controls.Add(Me.lblTimeToCall)
        Me.GroupBox2.Controls.Add(Me.txtTimeToMake)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox2.Location = New System.Drawing.Point(35, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(456, 233)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General Info"
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.Color.Turquoise
        Me.btnOpen.FlatAppearance.BorderSize = 0
        Me.btnOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.ForeColor = System.Drawing.Color.White
        Me.btnOpen.Location = New System.Drawing.Point(22, 36)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(142, 56)
        Me.btnOpen.TabIndex = 43
        Me.btnOpen.Text = "Load Test"
        Me.btnOpen.UseVisualStyleBackColor = False
        '
        'txtTelephoneNumber
        '
        Me.txtTelephoneNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTelephoneNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTelephoneNumber.Location = New System.Drawing.Point(337, 33)
        Me.txtTelephoneNumber.Mask = "(999) 000-0000"
        Me.txtTelephoneNumber.Name = "txtTelephoneNumber"
        Me.txtTelephoneNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtTelephoneNumber.TabIndex = 44
        '
        'itemsReportGroup
        '
        Me.itemsReportGroup.BackColor = System.Drawing.Color.Transparent
        Me.itemsReportGroup.Controls.Add(Me.lblq11)
        Me.itemsReportGroup.Controls.Add(Me.txtLivePerson)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer11)
        Me.itemsReportGroup.Controls.Add(Me.Label20)
        Me.itemsReportGroup.Controls.Add(Me.lblQ1)
        Me.itemsReportGroup.Controls.Add(Me.lblQ2)
        Me.itemsReportGroup.Controls.Add(Me.lblQ3)
        Me.itemsReportGroup.Controls.Add(Me.Label1)
        Me.itemsReportGroup.Controls.Add(Me.Label17)
        Me.itemsReportGroup.Controls.Add(Me.lblQ4)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer5)
        Me.itemsReportGroup.Controls.Add(Me.Label13)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer4)
        Me.itemsReportGroup.Controls.Add(Me.lblq5)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer6)
        Me.itemsReportGroup.Controls.Add(Me.Label14)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer3)
        Me.itemsReportGroup.Controls.Add(Me.lblq6)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer7)
        Me.itemsReportGroup.Controls.Add(Me.Label15)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer2)
        Me.itemsReportGroup.Controls.Add(Me.lblq7)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer8)
        Me.itemsReportGroup.Controls.Add(Me.Label16)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer1)
        Me.itemsReportGroup.Controls.Add(Me.lblq8)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer9)
        Me.itemsReportGroup.Controls.Add(Me.lblq14)
        Me.itemsReportGroup.Controls.Add(Me.lblq9)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer10)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer14)
        Me.itemsReportGroup.Controls.Add(Me.lblq12)
        Me.itemsReportGroup.Controls.Add(Me.lblq10)
        Me.itemsReportGroup.Controls.Add(Me.CBanswer12)
        Me.itemsReportGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itemsReportGroup.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.itemsReportGroup.Location = New System.Drawing.Point(35, 386)
        Me.itemsReportGroup.Name = "itemsReportGroup"
        Me.itemsReportGroup.Size = New System.Drawing.Size(814, 509)
        Me.itemsReportGroup.TabIndex = 12
        Me.itemsReportGroup.TabStop = False
        Me.itemsReportGroup.Text = "Call Items to Report:"
        '
        'lblq11
        '
        Me.lblq11.AutoSize = True
        Me.lblq11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq11.Location = New System.Drawing.Point(530, 42)
        Me.lblq11.Name = "lblq11"
        Me.lblq11.Size = New System.Drawing.Size(229, 17)
        Me.lblq11.TabIndex = 20
        Me.lblq11.Text = "11. Did a live person answer? "
        Me.lblq11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLivePerson
        '
        Me.txtLivePerson.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.txtLivePerson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLivePerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLivePerson.ForeColor = System.Drawing.SystemColors.Info
        Me.txtLivePerson.Location = New System.Drawing.Point(532, 98)
        Me.txtLivePerson.Multiline = True
        Me.txtLivePerson.Name = "txtLivePerson"
        Me.txtLivePerson.Size = New System.Drawing.Size(258, 62)
        Me.txtLivePerson.TabIndex = 45
        Me.txtLivePerson.Text = "If so, what did they say?"
        '
        'CBanswer11
        '
        Me.CBanswer11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer11.FormattingEnabled = True
        Me.CBanswer11.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer11.Location = New System.Drawing.Point(533, 62)
        Me.CBanswer11.Name = "CBanswer11"
        Me.CBanswer11.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer11.TabIndex = 32
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(600, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(184, 17)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "If so, what did they say?"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQ1
        '
        Me.lblQ1.AutoSize = True
        Me.lblQ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblQ1.Location = New System.Drawing.Point(21, 42)
        Me.lblQ1.Name = "lblQ1"
        Me.lblQ1.Size = New System.Drawing.Size(181, 17)
        Me.lblQ1.TabIndex = 10
        Me.lblQ1.Text = "1- Did the call connect?"
        '
        'lblQ2
        '
        Me.lblQ2.AutoSize = True
        Me.lblQ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblQ2.Location = New System.Drawing.Point(21, 130)
        Me.lblQ2.Name = "lblQ2"
        Me.lblQ2.Size = New System.Drawing.Size(226, 34)
        Me.lblQ2.TabIndex = 11
        Me.lblQ2.Text = "2- Was the call dropped after " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "connecting?"
        '
        'lblQ3
        '
        Me.lblQ3.AutoSize = True
        Me.lblQ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblQ3.Location = New System.Drawing.Point(22, 220)
        Me.lblQ3.Name = "lblQ3"
        Me.lblQ3.Size = New System.Drawing.Size(201, 34)
        Me.lblQ3.TabIndex = 12
        Me.lblQ3.Text = "3- Was the call completed " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with no issues? "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(530, 346)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 17)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "(how long till ringing began)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(22, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(199, 17)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "(If number is invalid, mark NO)"
        '
        'lblQ4
        '
        Me.lblQ4.AutoSize = True
        Me.lblQ4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblQ4.Location = New System.Drawing.Point(23, 325)
        Me.lblQ4.Name = "lblQ4"
        Me.lblQ4.Size = New System.Drawing.Size(186, 34)
        Me.lblQ4.TabIndex = 13
        Me.lblQ4.Text = "4. Did the greeting fade " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in and out?"
        '
        'CBanswer5
        '
        Me.CBanswer5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer5.FormattingEnabled = True
        Me.CBanswer5.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer5.Location = New System.Drawing.Point(24, 461)
        Me.CBanswer5.Name = "CBanswer5"
        Me.CBanswer5.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer5.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(275, 242)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(206, 34)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "(you hear your voice repeating " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as you speak)"
        '
        'CBanswer4
        '
        Me.CBanswer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer4.FormattingEnabled = True
        Me.CBanswer4.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer4.Location = New System.Drawing.Point(24, 366)
        Me.CBanswer4.Name = "CBanswer4"
        Me.CBanswer4.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer4.TabIndex = 25
        '
        'lblq5
        '
        Me.lblq5.AutoSize = True
        Me.lblq5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq5.Location = New System.Drawing.Point(21, 419)
        Me.lblq5.Name = "lblq5"
        Me.lblq5.Size = New System.Drawing.Size(216, 17)
        Me.lblq5.TabIndex = 14
        Me.lblq5.Text = "5. Was there any crosstalk? "
        '
        'CBanswer6
        '
        Me.CBanswer6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer6.FormattingEnabled = True
        Me.CBanswer6.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer6.Location = New System.Drawing.Point(278, 64)
        Me.CBanswer6.Name = "CBanswer6"
        Me.CBanswer6.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer6.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(274, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 17)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "(silence)"
        '
        'CBanswer3
        '
        Me.CBanswer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer3.FormattingEnabled = True
        Me.CBanswer3.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer3.Location = New System.Drawing.Point(24, 280)
        Me.CBanswer3.Name = "CBanswer3"
        Me.CBanswer3.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer3.TabIndex = 24
        '
        'lblq6
        '
        Me.lblq6.AutoSize = True
        Me.lblq6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq6.Location = New System.Drawing.Point(275, 42)
        Me.lblq6.Name = "lblq6"
        Me.lblq6.Size = New System.Drawing.Size(243, 17)
        Me.lblq6.TabIndex = 15
        Me.lblq6.Text = "6. Was there a fast busy signal?"
        '
        'CBanswer7
        '
        Me.CBanswer7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer7.FormattingEnabled = True
        Me.CBanswer7.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer7.Location = New System.Drawing.Point(277, 167)
        Me.CBanswer7.Name = "CBanswer7"
        Me.CBanswer7.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer7.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(19, 438)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(213, 17)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "(other conversations on the line)"
        '
        'CBanswer2
        '
        Me.CBanswer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer2.FormattingEnabled = True
        Me.CBanswer2.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer2.Location = New System.Drawing.Point(24, 167)
        Me.CBanswer2.Name = "CBanswer2"
        Me.CBanswer2.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer2.TabIndex = 23
        '
        'lblq7
        '
        Me.lblq7.AutoSize = True
        Me.lblq7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq7.Location = New System.Drawing.Point(275, 130)
        Me.lblq7.Name = "lblq7"
        Me.lblq7.Size = New System.Drawing.Size(178, 17)
        Me.lblq7.TabIndex = 16
        Me.lblq7.Text = "7. Was there ""dead air"""
        '
        'CBanswer8
        '
        Me.CBanswer8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer8.FormattingEnabled = True
        Me.CBanswer8.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer8.Location = New System.Drawing.Point(278, 280)
        Me.CBanswer8.Name = "CBanswer8"
        Me.CBanswer8.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer8.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(23, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(199, 17)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "(If number is invalid, mark NO)"
        '
        'CBanswer1
        '
        Me.CBanswer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer1.FormattingEnabled = True
        Me.CBanswer1.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer1.Location = New System.Drawing.Point(24, 81)
        Me.CBanswer1.Name = "CBanswer1"
        Me.CBanswer1.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer1.TabIndex = 22
        '
        'lblq8
        '
        Me.lblq8.AutoSize = True
        Me.lblq8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq8.Location = New System.Drawing.Point(275, 220)
        Me.lblq8.Name = "lblq8"
        Me.lblq8.Size = New System.Drawing.Size(181, 17)
        Me.lblq8.TabIndex = 17
        Me.lblq8.Text = "8. Was there any echo?"
        '
        'CBanswer9
        '
        Me.CBanswer9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer9.FormattingEnabled = True
        Me.CBanswer9.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer9.Location = New System.Drawing.Point(278, 366)
        Me.CBanswer9.Name = "CBanswer9"
        Me.CBanswer9.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer9.TabIndex = 30
        '
        'lblq14
        '
        Me.lblq14.AutoSize = True
        Me.lblq14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq14.Location = New System.Drawing.Point(531, 325)
        Me.lblq14.Name = "lblq14"
        Me.lblq14.Size = New System.Drawing.Size(157, 17)
        Me.lblq14.TabIndex = 22
        Me.lblq14.Text = "14. Post dial delay? "
        '
        'lblq9
        '
        Me.lblq9.AutoSize = True
        Me.lblq9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq9.Location = New System.Drawing.Point(275, 325)
        Me.lblq9.Name = "lblq9"
        Me.lblq9.Size = New System.Drawing.Size(192, 34)
        Me.lblq9.TabIndex = 18
        Me.lblq9.Text = "9. Was there a clear line " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and good connection?"
        '
        'CBanswer10
        '
        Me.CBanswer10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer10.FormattingEnabled = True
        Me.CBanswer10.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer10.Location = New System.Drawing.Point(277, 461)
        Me.CBanswer10.Name = "CBanswer10"
        Me.CBanswer10.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer10.TabIndex = 31
        '
        'CBanswer14
        '
        Me.CBanswer14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer14.FormattingEnabled = True
        Me.CBanswer14.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer14.Location = New System.Drawing.Point(532, 366)
        Me.CBanswer14.Name = "CBanswer14"
        Me.CBanswer14.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer14.TabIndex = 34
        '
        'lblq12
        '
        Me.lblq12.AutoSize = True
        Me.lblq12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq12.Location = New System.Drawing.Point(531, 220)
        Me.lblq12.Name = "lblq12"
        Me.lblq12.Size = New System.Drawing.Size(236, 34)
        Me.lblq12.TabIndex = 21
        Me.lblq12.Text = "12. Was the telephone number " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disconnected or not valid? "
        Me.lblq12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblq10
        '
        Me.lblq10.AutoSize = True
        Me.lblq10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblq10.Location = New System.Drawing.Point(275, 419)
        Me.lblq10.Name = "lblq10"
        Me.lblq10.Size = New System.Drawing.Size(149, 34)
        Me.lblq10.TabIndex = 19
        Me.lblq10.Text = "10. Was there any " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "static/interference?"
        '
        'CBanswer12
        '
        Me.CBanswer12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBanswer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBanswer12.FormattingEnabled = True
        Me.CBanswer12.Items.AddRange(New Object() {"YES", "NO"})
        Me.CBanswer12.Location = New System.Drawing.Point(533, 257)
        Me.CBanswer12.Name = "CBanswer12"
        Me.CBanswer12.Size = New System.Drawing.Size(62, 24)
        Me.CBanswer12.TabIndex = 33
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSave.Location = New System.Drawing.Point(271, 901)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(328, 39)
        Me.btnSave.TabIndex = 41
        Me.btnSave.Text = "Save File"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Crimson
        Me.btnClear.FlatAppearance.BorderSize = 0
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Location = New System.Drawing.Point(553, 813)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(142, 56)
        Me.btnClear.TabIndex = 42
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        Me.btnClear.Visible = False
        '
        'lblInstructions1
        '
        Me.lblInstructions1.AutoSize = True
        Me.lblInstructions1.BackColor = System.Drawing.Color.Transparent
        Me.lblInstructions1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblInstructions1.Location = New System.Drawing.Point(197, 1056)
        Me.lblInstructions1.Name = "lblInstructions1"
        Me.lblInstructions1.Size = New System.Drawing.Size(502, 36)
        Me.lblInstructions1.TabIndex = 41
        Me.lblInstructions1.Text = "**At anytime during any call, if a person answers, you are to say, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """I am calling from Crestline Call Serv" &
    "ices to Test the phone line."""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label19.Location = New System.Drawing.Point(384, 1112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 15)
        Me.Label19.TabIndex = 42
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(877, 24)
        Me.MenuStrip1.TabIndex = 43
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewHelpToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ViewHelpToolStripMenuItem
        '
        Me.ViewHelpToolStripMenuItem.Name = "ViewHelpToolStripMenuItem"
        Me.ViewHelpToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ViewHelpToolStripMenuItem.Text = "View Help"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(125, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(288, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label18.Location = New System.Drawing.Point(189, 1095)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(521, 15)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = """If you have any questions regarding this call you must contact Crestline Call Serv" &
    "ices directly."""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(271, 948)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(328, 39)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Generate PDF Report"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnExit.Location = New System.Drawing.Point(271, 995)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(328, 39)
        Me.btnExit.TabIndex = 46
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'globalfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(894, 659)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblInstructions1)
        Me.Controls.Add(Me.itemsReportGroup)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnSave)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(988, 800)
        Me.Name = "globalfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Call Testing App"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.itemsReportGroup.ResumeLayout(False)
        Me.itemsReportGroup.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblCountry As Label
    Friend WithEvents lblDate As Label
    Friend WithEvents lblType As Label
    Friend WithEvents lblNumToCall As Label
    Friend WithEvents lblTimeToCall As Label
    Friend WithEvents lblWhatHappened As Label
    Friend WithEvents txtTimeToMake As TextBox
    Friend WithEvents txtComments As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cmbCarrier As ComboBox
    Friend WithEvents lblLineCarrier As Label
    Friend WithEvents lblFromLine As Label
    Friend WithEvents lblLocalTime As Label
    Friend WithEvents lblTestDate As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents itemsReportGroup As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents CBanswer14 As ComboBox
    Friend WithEvents CBanswer12 As ComboBox
    Friend WithEvents CBanswer11 As ComboBox
    Friend WithEvents CBanswer10 As ComboBox
    Friend WithEvents CBanswer9 As ComboBox
    Friend WithEvents CBanswer8 As ComboBox
    Friend WithEvents CBanswer6 As ComboBox
    Friend WithEvents CBanswer5 As ComboBox
    Friend WithEvents CBanswer4 As ComboBox
    Friend WithEvents CBanswer3 As ComboBox
    Friend WithEvents CBanswer2 As ComboBox
    Friend WithEvents CBanswer1 As ComboBox
    Friend WithEvents lblq14 As Label
    Friend WithEvents lblq12 As Label
    Friend WithEvents lblq11 As Label
    Friend WithEvents lblq10 As Label
    Friend WithEvents lblq9 As Label
    Friend WithEvents lblq8 As Label
    Friend WithEvents lblq7 As Label
    Friend WithEvents lblq6 As Label
    Friend WithEvents lblq5 As Label
    Friend WithEvents lblQ4 As Label
    Friend WithEvents lblQ3 As Label
    Friend WithEvents lblQ2 As Label
    Friend WithEvents lblQ1 As Label
    Friend WithEvents btnClear As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents lblInstructions1 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents rbtMobileLine As RadioButton
    Friend WithEvents rbtLandLine As RadioButton
    Friend WithEvents txtTelephoneNumber As MaskedTextBox
    Friend WithEvents txtFromLine As MaskedTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents CBanswer7 As ComboBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnOpen As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents txtLivePerson As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents btnExit As Button
End Class
