Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbIntExt = New System.Windows.Forms.ComboBox()
        Me.txtPortNo = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtValveArea = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLift = New System.Windows.Forms.TextBox()
        Me.txtStemDia = New System.Windows.Forms.TextBox()
        Me.txtValveDia = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtCorrection = New System.Windows.Forms.TextBox()
        Me.txtBasePercent = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkManualCCFM = New System.Windows.Forms.CheckBox()
        Me.txtCCFM = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRange = New System.Windows.Forms.TextBox()
        Me.txtPortPercent = New System.Windows.Forms.TextBox()
        Me.txtFlowPressure = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblValidR = New System.Windows.Forms.Label()
        Me.lblValidL = New System.Windows.Forms.Label()
        Me.txtValidDiffR = New System.Windows.Forms.Label()
        Me.txtValidAvgCFMR = New System.Windows.Forms.Label()
        Me.txtCCFMDiv8R = New System.Windows.Forms.Label()
        Me.txtValidDiff = New System.Windows.Forms.Label()
        Me.txtValidAvgCFM = New System.Windows.Forms.Label()
        Me.txtCCFMDiv8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtTumble = New System.Windows.Forms.TextBox()
        Me.txtSwirl = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pressure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CFM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Velocity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.FileTabs = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.clear = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtFilter = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.notesHeading = New System.Windows.Forms.Label()
        Me.leftPort = New System.Windows.Forms.Panel()
        Me.txtPressure8 = New System.Windows.Forms.TextBox()
        Me.txtPressure7 = New System.Windows.Forms.TextBox()
        Me.txtPressure6 = New System.Windows.Forms.TextBox()
        Me.txtPressureAvg = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.loclabel8 = New System.Windows.Forms.Label()
        Me.loclabel7 = New System.Windows.Forms.Label()
        Me.loclabel6 = New System.Windows.Forms.Label()
        Me.loclabel5 = New System.Windows.Forms.Label()
        Me.loclabel4 = New System.Windows.Forms.Label()
        Me.loclabel3 = New System.Windows.Forms.Label()
        Me.loclabel2 = New System.Windows.Forms.Label()
        Me.loclabel1 = New System.Windows.Forms.Label()
        Me.txtVelocityAvg = New System.Windows.Forms.Label()
        Me.txtVelocity8 = New System.Windows.Forms.Label()
        Me.txtVelocity7 = New System.Windows.Forms.Label()
        Me.txtVelocity6 = New System.Windows.Forms.Label()
        Me.txtVelocity5 = New System.Windows.Forms.Label()
        Me.txtVelocity4 = New System.Windows.Forms.Label()
        Me.txtVelocity3 = New System.Windows.Forms.Label()
        Me.txtVelocity2 = New System.Windows.Forms.Label()
        Me.txtVelocity1 = New System.Windows.Forms.Label()
        Me.txtCFMAvg = New System.Windows.Forms.Label()
        Me.txtCFM8 = New System.Windows.Forms.Label()
        Me.txtCFM7 = New System.Windows.Forms.Label()
        Me.txtCFM6 = New System.Windows.Forms.Label()
        Me.txtCFM5 = New System.Windows.Forms.Label()
        Me.txtCFM4 = New System.Windows.Forms.Label()
        Me.txtCFM3 = New System.Windows.Forms.Label()
        Me.txtCFM2 = New System.Windows.Forms.Label()
        Me.txtCFM1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPressure5 = New System.Windows.Forms.TextBox()
        Me.txtPressure4 = New System.Windows.Forms.TextBox()
        Me.txtPressure3 = New System.Windows.Forms.TextBox()
        Me.txtPressure2 = New System.Windows.Forms.TextBox()
        Me.txtPressure1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.tabCFMVel = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.rightData = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPressureR8 = New System.Windows.Forms.TextBox()
        Me.txtPressureR7 = New System.Windows.Forms.TextBox()
        Me.txtPressureR6 = New System.Windows.Forms.TextBox()
        Me.txtPressureAvgR = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtVelocityAvgR = New System.Windows.Forms.Label()
        Me.txtVelocityR8 = New System.Windows.Forms.Label()
        Me.txtVelocityR7 = New System.Windows.Forms.Label()
        Me.txtVelocityR6 = New System.Windows.Forms.Label()
        Me.txtVelocityR5 = New System.Windows.Forms.Label()
        Me.txtVelocityR4 = New System.Windows.Forms.Label()
        Me.txtVelocityR3 = New System.Windows.Forms.Label()
        Me.txtVelocityR2 = New System.Windows.Forms.Label()
        Me.txtVelocityR1 = New System.Windows.Forms.Label()
        Me.txtCFMAvgR = New System.Windows.Forms.Label()
        Me.txtCFMR8 = New System.Windows.Forms.Label()
        Me.txtCFMR7 = New System.Windows.Forms.Label()
        Me.txtCFMR6 = New System.Windows.Forms.Label()
        Me.txtCFMR5 = New System.Windows.Forms.Label()
        Me.txtCFMR4 = New System.Windows.Forms.Label()
        Me.txtCFMR3 = New System.Windows.Forms.Label()
        Me.txtCFMR2 = New System.Windows.Forms.Label()
        Me.txtCFMR1 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtPressureR5 = New System.Windows.Forms.TextBox()
        Me.txtPressureR4 = New System.Windows.Forms.TextBox()
        Me.txtPressureR3 = New System.Windows.Forms.TextBox()
        Me.txtPressureR2 = New System.Windows.Forms.TextBox()
        Me.txtPressureR1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileTabs.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.leftPort.SuspendLayout()
        Me.tabCFMVel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rightData.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(424, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(213, 213)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.cmbIntExt)
        Me.GroupBox1.Controls.Add(Me.txtPortNo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test type and Port Number"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(122, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "No."
        '
        'cmbIntExt
        '
        Me.cmbIntExt.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIntExt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIntExt.FormattingEnabled = True
        Me.cmbIntExt.Items.AddRange(New Object() {"Single Intake", "Single Exhaust", "Dual Intake", "Dual Exhaust"})
        Me.cmbIntExt.Location = New System.Drawing.Point(12, 16)
        Me.cmbIntExt.MaxDropDownItems = 4
        Me.cmbIntExt.Name = "cmbIntExt"
        Me.cmbIntExt.Size = New System.Drawing.Size(104, 21)
        Me.cmbIntExt.TabIndex = 0
        '
        'txtPortNo
        '
        Me.txtPortNo.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtPortNo.Location = New System.Drawing.Point(147, 16)
        Me.txtPortNo.MaxLength = 6
        Me.txtPortNo.Name = "txtPortNo"
        Me.txtPortNo.Size = New System.Drawing.Size(35, 20)
        Me.txtPortNo.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtValveArea)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtLift)
        Me.GroupBox2.Controls.Add(Me.txtStemDia)
        Me.GroupBox2.Controls.Add(Me.txtValveDia)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 143)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Valve specifications"
        '
        'txtValveArea
        '
        Me.txtValveArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValveArea.Location = New System.Drawing.Point(105, 104)
        Me.txtValveArea.Name = "txtValveArea"
        Me.txtValveArea.Size = New System.Drawing.Size(77, 20)
        Me.txtValveArea.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Area (in ^2)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Lift (in)"
        '
        'txtLift
        '
        Me.txtLift.Location = New System.Drawing.Point(105, 76)
        Me.txtLift.MaxLength = 6
        Me.txtLift.Name = "txtLift"
        Me.txtLift.Size = New System.Drawing.Size(77, 20)
        Me.txtLift.TabIndex = 2
        '
        'txtStemDia
        '
        Me.txtStemDia.Location = New System.Drawing.Point(105, 50)
        Me.txtStemDia.MaxLength = 6
        Me.txtStemDia.Name = "txtStemDia"
        Me.txtStemDia.Size = New System.Drawing.Size(77, 20)
        Me.txtStemDia.TabIndex = 1
        '
        'txtValveDia
        '
        Me.txtValveDia.Location = New System.Drawing.Point(105, 24)
        Me.txtValveDia.MaxLength = 6
        Me.txtValveDia.Name = "txtValveDia"
        Me.txtValveDia.Size = New System.Drawing.Size(77, 20)
        Me.txtValveDia.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Stem Diam. (in)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Diameter (in)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtCorrection)
        Me.GroupBox3.Controls.Add(Me.txtBasePercent)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 74)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Machine baseline"
        '
        'txtCorrection
        '
        Me.txtCorrection.Location = New System.Drawing.Point(105, 43)
        Me.txtCorrection.MaxLength = 6
        Me.txtCorrection.Name = "txtCorrection"
        Me.txtCorrection.Size = New System.Drawing.Size(77, 20)
        Me.txtCorrection.TabIndex = 1
        '
        'txtBasePercent
        '
        Me.txtBasePercent.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtBasePercent.Location = New System.Drawing.Point(105, 17)
        Me.txtBasePercent.MaxLength = 6
        Me.txtBasePercent.Name = "txtBasePercent"
        Me.txtBasePercent.Size = New System.Drawing.Size(77, 20)
        Me.txtBasePercent.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Correction Factor"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Percentage"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkManualCCFM)
        Me.GroupBox4.Controls.Add(Me.txtCCFM)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtRange)
        Me.GroupBox4.Controls.Add(Me.txtPortPercent)
        Me.GroupBox4.Controls.Add(Me.txtFlowPressure)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 304)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 124)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Port flow"
        '
        'chkManualCCFM
        '
        Me.chkManualCCFM.AutoSize = True
        Me.chkManualCCFM.Location = New System.Drawing.Point(85, 94)
        Me.chkManualCCFM.Name = "chkManualCCFM"
        Me.chkManualCCFM.Size = New System.Drawing.Size(15, 14)
        Me.chkManualCCFM.TabIndex = 3
        Me.chkManualCCFM.TabStop = False
        Me.chkManualCCFM.UseVisualStyleBackColor = True
        '
        'txtCCFM
        '
        Me.txtCCFM.Enabled = False
        Me.txtCCFM.Location = New System.Drawing.Point(105, 91)
        Me.txtCCFM.MaxLength = 6
        Me.txtCCFM.Name = "txtCCFM"
        Me.txtCCFM.Size = New System.Drawing.Size(77, 20)
        Me.txtCCFM.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "CCFM"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Range"
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(105, 69)
        Me.txtRange.MaxLength = 6
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(77, 20)
        Me.txtRange.TabIndex = 2
        '
        'txtPortPercent
        '
        Me.txtPortPercent.Location = New System.Drawing.Point(105, 43)
        Me.txtPortPercent.MaxLength = 6
        Me.txtPortPercent.Name = "txtPortPercent"
        Me.txtPortPercent.Size = New System.Drawing.Size(77, 20)
        Me.txtPortPercent.TabIndex = 1
        '
        'txtFlowPressure
        '
        Me.txtFlowPressure.Location = New System.Drawing.Point(105, 17)
        Me.txtFlowPressure.MaxLength = 6
        Me.txtFlowPressure.Name = "txtFlowPressure"
        Me.txtFlowPressure.Size = New System.Drawing.Size(77, 20)
        Me.txtFlowPressure.TabIndex = 0
        Me.txtFlowPressure.Text = "28"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Percentage (%)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Flow pressure"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblValidR)
        Me.GroupBox5.Controls.Add(Me.lblValidL)
        Me.GroupBox5.Controls.Add(Me.txtValidDiffR)
        Me.GroupBox5.Controls.Add(Me.txtValidAvgCFMR)
        Me.GroupBox5.Controls.Add(Me.txtCCFMDiv8R)
        Me.GroupBox5.Controls.Add(Me.txtValidDiff)
        Me.GroupBox5.Controls.Add(Me.txtValidAvgCFM)
        Me.GroupBox5.Controls.Add(Me.txtCCFMDiv8)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Location = New System.Drawing.Point(218, 304)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(197, 124)
        Me.GroupBox5.TabIndex = 96
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "CFM Validation"
        '
        'lblValidR
        '
        Me.lblValidR.AutoSize = True
        Me.lblValidR.Location = New System.Drawing.Point(125, 45)
        Me.lblValidR.Name = "lblValidR"
        Me.lblValidR.Size = New System.Drawing.Size(32, 13)
        Me.lblValidR.TabIndex = 37
        Me.lblValidR.Text = "Right"
        Me.lblValidR.Visible = False
        '
        'lblValidL
        '
        Me.lblValidL.AutoSize = True
        Me.lblValidL.Location = New System.Drawing.Point(67, 45)
        Me.lblValidL.Name = "lblValidL"
        Me.lblValidL.Size = New System.Drawing.Size(25, 13)
        Me.lblValidL.TabIndex = 36
        Me.lblValidL.Text = "Left"
        Me.lblValidL.Visible = False
        '
        'txtValidDiffR
        '
        Me.txtValidDiffR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValidDiffR.Location = New System.Drawing.Point(123, 91)
        Me.txtValidDiffR.Name = "txtValidDiffR"
        Me.txtValidDiffR.Size = New System.Drawing.Size(52, 20)
        Me.txtValidDiffR.TabIndex = 35
        Me.txtValidDiffR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtValidDiffR.Visible = False
        '
        'txtValidAvgCFMR
        '
        Me.txtValidAvgCFMR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValidAvgCFMR.Location = New System.Drawing.Point(123, 65)
        Me.txtValidAvgCFMR.Name = "txtValidAvgCFMR"
        Me.txtValidAvgCFMR.Size = New System.Drawing.Size(52, 20)
        Me.txtValidAvgCFMR.TabIndex = 34
        Me.txtValidAvgCFMR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtValidAvgCFMR.Visible = False
        '
        'txtCCFMDiv8R
        '
        Me.txtCCFMDiv8R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCCFMDiv8R.Location = New System.Drawing.Point(123, 39)
        Me.txtCCFMDiv8R.Name = "txtCCFMDiv8R"
        Me.txtCCFMDiv8R.Size = New System.Drawing.Size(0, 0)
        Me.txtCCFMDiv8R.TabIndex = 33
        Me.txtCCFMDiv8R.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCCFMDiv8R.Visible = False
        '
        'txtValidDiff
        '
        Me.txtValidDiff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValidDiff.Location = New System.Drawing.Point(97, 91)
        Me.txtValidDiff.Name = "txtValidDiff"
        Me.txtValidDiff.Size = New System.Drawing.Size(78, 20)
        Me.txtValidDiff.TabIndex = 32
        Me.txtValidDiff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtValidAvgCFM
        '
        Me.txtValidAvgCFM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValidAvgCFM.Location = New System.Drawing.Point(97, 65)
        Me.txtValidAvgCFM.Name = "txtValidAvgCFM"
        Me.txtValidAvgCFM.Size = New System.Drawing.Size(78, 20)
        Me.txtValidAvgCFM.TabIndex = 31
        Me.txtValidAvgCFM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCFMDiv8
        '
        Me.txtCCFMDiv8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCCFMDiv8.Location = New System.Drawing.Point(65, 39)
        Me.txtCCFMDiv8.Name = "txtCCFMDiv8"
        Me.txtCCFMDiv8.Size = New System.Drawing.Size(110, 20)
        Me.txtCCFMDiv8.TabIndex = 30
        Me.txtCCFMDiv8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Difference"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Avg CFM"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "CCFM / 8"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtTumble)
        Me.GroupBox6.Controls.Add(Me.txtSwirl)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Location = New System.Drawing.Point(218, 223)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(197, 74)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Test Information"
        '
        'txtTumble
        '
        Me.txtTumble.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtTumble.Location = New System.Drawing.Point(98, 43)
        Me.txtTumble.MaxLength = 9
        Me.txtTumble.Name = "txtTumble"
        Me.txtTumble.Size = New System.Drawing.Size(77, 20)
        Me.txtTumble.TabIndex = 2
        '
        'txtSwirl
        '
        Me.txtSwirl.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtSwirl.Location = New System.Drawing.Point(98, 13)
        Me.txtSwirl.MaxLength = 9
        Me.txtSwirl.Name = "txtSwirl"
        Me.txtSwirl.Size = New System.Drawing.Size(77, 20)
        Me.txtSwirl.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Tumble"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Swirl"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Location, Me.Pressure, Me.CFM, Me.Velocity})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 665)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(403, 19)
        Me.DataGridView1.TabIndex = 10
        '
        'Location
        '
        Me.Location.HeaderText = "Location"
        Me.Location.Name = "Location"
        Me.Location.ReadOnly = True
        Me.Location.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Pressure
        '
        Me.Pressure.HeaderText = "Pressure"
        Me.Pressure.Name = "Pressure"
        Me.Pressure.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CFM
        '
        Me.CFM.HeaderText = "CFM"
        Me.CFM.Name = "CFM"
        Me.CFM.ReadOnly = True
        Me.CFM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Velocity
        '
        Me.Velocity.HeaderText = "Velocity"
        Me.Velocity.Name = "Velocity"
        Me.Velocity.ReadOnly = True
        Me.Velocity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtNotes.Location = New System.Drawing.Point(425, 480)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(423, 151)
        Me.txtNotes.TabIndex = 7
        '
        'FileTabs
        '
        Me.FileTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.FileTabs.Controls.Add(Me.TabPage1)
        Me.FileTabs.Controls.Add(Me.TabPage2)
        Me.FileTabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileTabs.Location = New System.Drawing.Point(9, 24)
        Me.FileTabs.Name = "FileTabs"
        Me.FileTabs.SelectedIndex = 0
        Me.FileTabs.Size = New System.Drawing.Size(103, 20)
        Me.FileTabs.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(95, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "All"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(95, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Recent"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtFilter)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.clear)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.btnSave)
        Me.GroupBox7.Controls.Add(Me.ListBox1)
        Me.GroupBox7.Controls.Add(Me.FileTabs)
        Me.GroupBox7.Location = New System.Drawing.Point(218, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 204)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "File Management"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 179)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Find:"
        '
        'clear
        '
        Me.clear.Image = CType(resources.GetObject("clear.Image"), System.Drawing.Image)
        Me.clear.Location = New System.Drawing.Point(115, 19)
        Me.clear.Name = "clear"
        Me.clear.Size = New System.Drawing.Size(24, 24)
        Me.clear.TabIndex = 9
        Me.clear.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(45, 179)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 9
        '
        'txtFilter
        '
        Me.txtFilter.Location = New System.Drawing.Point(37, 176)
        Me.txtFilter.MaxLength = 20
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.Size = New System.Drawing.Size(89, 20)
        Me.txtFilter.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(169, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(142, 19)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(24, 24)
        Me.btnSave.TabIndex = 2
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(10, 50)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(184, 121)
        Me.ListBox1.TabIndex = 1
        '
        'notesHeading
        '
        Me.notesHeading.AutoSize = True
        Me.notesHeading.BackColor = System.Drawing.SystemColors.ControlDark
        Me.notesHeading.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.notesHeading.Location = New System.Drawing.Point(425, 462)
        Me.notesHeading.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.notesHeading.MinimumSize = New System.Drawing.Size(423, 14)
        Me.notesHeading.Name = "notesHeading"
        Me.notesHeading.Padding = New System.Windows.Forms.Padding(2)
        Me.notesHeading.Size = New System.Drawing.Size(423, 17)
        Me.notesHeading.TabIndex = 52
        Me.notesHeading.Text = "Notes"
        '
        'leftPort
        '
        Me.leftPort.Controls.Add(Me.txtPressure8)
        Me.leftPort.Controls.Add(Me.txtPressure7)
        Me.leftPort.Controls.Add(Me.txtPressure6)
        Me.leftPort.Controls.Add(Me.txtPressureAvg)
        Me.leftPort.Controls.Add(Me.Label41)
        Me.leftPort.Controls.Add(Me.loclabel8)
        Me.leftPort.Controls.Add(Me.loclabel7)
        Me.leftPort.Controls.Add(Me.loclabel6)
        Me.leftPort.Controls.Add(Me.loclabel5)
        Me.leftPort.Controls.Add(Me.loclabel4)
        Me.leftPort.Controls.Add(Me.loclabel3)
        Me.leftPort.Controls.Add(Me.loclabel2)
        Me.leftPort.Controls.Add(Me.loclabel1)
        Me.leftPort.Controls.Add(Me.txtVelocityAvg)
        Me.leftPort.Controls.Add(Me.txtVelocity8)
        Me.leftPort.Controls.Add(Me.txtVelocity7)
        Me.leftPort.Controls.Add(Me.txtVelocity6)
        Me.leftPort.Controls.Add(Me.txtVelocity5)
        Me.leftPort.Controls.Add(Me.txtVelocity4)
        Me.leftPort.Controls.Add(Me.txtVelocity3)
        Me.leftPort.Controls.Add(Me.txtVelocity2)
        Me.leftPort.Controls.Add(Me.txtVelocity1)
        Me.leftPort.Controls.Add(Me.txtCFMAvg)
        Me.leftPort.Controls.Add(Me.txtCFM8)
        Me.leftPort.Controls.Add(Me.txtCFM7)
        Me.leftPort.Controls.Add(Me.txtCFM6)
        Me.leftPort.Controls.Add(Me.txtCFM5)
        Me.leftPort.Controls.Add(Me.txtCFM4)
        Me.leftPort.Controls.Add(Me.txtCFM3)
        Me.leftPort.Controls.Add(Me.txtCFM2)
        Me.leftPort.Controls.Add(Me.txtCFM1)
        Me.leftPort.Controls.Add(Me.Label20)
        Me.leftPort.Controls.Add(Me.Label19)
        Me.leftPort.Controls.Add(Me.Label2)
        Me.leftPort.Controls.Add(Me.Label1)
        Me.leftPort.Controls.Add(Me.txtPressure5)
        Me.leftPort.Controls.Add(Me.txtPressure4)
        Me.leftPort.Controls.Add(Me.txtPressure3)
        Me.leftPort.Controls.Add(Me.txtPressure2)
        Me.leftPort.Controls.Add(Me.txtPressure1)
        Me.leftPort.Location = New System.Drawing.Point(12, 440)
        Me.leftPort.Name = "leftPort"
        Me.leftPort.Size = New System.Drawing.Size(406, 196)
        Me.leftPort.TabIndex = 5
        '
        'txtPressure8
        '
        Me.txtPressure8.Location = New System.Drawing.Point(102, 151)
        Me.txtPressure8.Name = "txtPressure8"
        Me.txtPressure8.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure8.TabIndex = 7
        '
        'txtPressure7
        '
        Me.txtPressure7.Location = New System.Drawing.Point(102, 132)
        Me.txtPressure7.Name = "txtPressure7"
        Me.txtPressure7.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure7.TabIndex = 6
        '
        'txtPressure6
        '
        Me.txtPressure6.Location = New System.Drawing.Point(102, 113)
        Me.txtPressure6.Name = "txtPressure6"
        Me.txtPressure6.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure6.TabIndex = 5
        '
        'txtPressureAvg
        '
        Me.txtPressureAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPressureAvg.Location = New System.Drawing.Point(102, 171)
        Me.txtPressureAvg.Name = "txtPressureAvg"
        Me.txtPressureAvg.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureAvg.TabIndex = 108
        Me.txtPressureAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(0, 173)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 19)
        Me.Label41.TabIndex = 132
        Me.Label41.Text = "Averages:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel8
        '
        Me.loclabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel8.Location = New System.Drawing.Point(0, 152)
        Me.loclabel8.Name = "loclabel8"
        Me.loclabel8.Size = New System.Drawing.Size(100, 20)
        Me.loclabel8.TabIndex = 127
        Me.loclabel8.Text = "8"
        Me.loclabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel7
        '
        Me.loclabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel7.Location = New System.Drawing.Point(0, 133)
        Me.loclabel7.Name = "loclabel7"
        Me.loclabel7.Size = New System.Drawing.Size(100, 20)
        Me.loclabel7.TabIndex = 128
        Me.loclabel7.Text = "7"
        Me.loclabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel6
        '
        Me.loclabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel6.Location = New System.Drawing.Point(0, 114)
        Me.loclabel6.Name = "loclabel6"
        Me.loclabel6.Size = New System.Drawing.Size(100, 20)
        Me.loclabel6.TabIndex = 136
        Me.loclabel6.Text = "6"
        Me.loclabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel5
        '
        Me.loclabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel5.Location = New System.Drawing.Point(0, 95)
        Me.loclabel5.Name = "loclabel5"
        Me.loclabel5.Size = New System.Drawing.Size(100, 20)
        Me.loclabel5.TabIndex = 130
        Me.loclabel5.Text = "5"
        Me.loclabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel4
        '
        Me.loclabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel4.Location = New System.Drawing.Point(0, 76)
        Me.loclabel4.Name = "loclabel4"
        Me.loclabel4.Size = New System.Drawing.Size(100, 20)
        Me.loclabel4.TabIndex = 131
        Me.loclabel4.Text = "4"
        Me.loclabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel3
        '
        Me.loclabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel3.Location = New System.Drawing.Point(0, 57)
        Me.loclabel3.Name = "loclabel3"
        Me.loclabel3.Size = New System.Drawing.Size(100, 20)
        Me.loclabel3.TabIndex = 139
        Me.loclabel3.Text = "3"
        Me.loclabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel2
        '
        Me.loclabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel2.Location = New System.Drawing.Point(0, 38)
        Me.loclabel2.Name = "loclabel2"
        Me.loclabel2.Size = New System.Drawing.Size(100, 20)
        Me.loclabel2.TabIndex = 134
        Me.loclabel2.Text = "2"
        Me.loclabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loclabel1
        '
        Me.loclabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loclabel1.Location = New System.Drawing.Point(0, 18)
        Me.loclabel1.Name = "loclabel1"
        Me.loclabel1.Size = New System.Drawing.Size(100, 20)
        Me.loclabel1.TabIndex = 135
        Me.loclabel1.Text = "1"
        Me.loclabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVelocityAvg
        '
        Me.txtVelocityAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityAvg.Location = New System.Drawing.Point(303, 171)
        Me.txtVelocityAvg.Name = "txtVelocityAvg"
        Me.txtVelocityAvg.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocityAvg.TabIndex = 126
        Me.txtVelocityAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity8
        '
        Me.txtVelocity8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity8.Location = New System.Drawing.Point(303, 152)
        Me.txtVelocity8.Name = "txtVelocity8"
        Me.txtVelocity8.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity8.TabIndex = 125
        Me.txtVelocity8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity7
        '
        Me.txtVelocity7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity7.Location = New System.Drawing.Point(303, 133)
        Me.txtVelocity7.Name = "txtVelocity7"
        Me.txtVelocity7.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity7.TabIndex = 124
        Me.txtVelocity7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity6
        '
        Me.txtVelocity6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity6.Location = New System.Drawing.Point(303, 114)
        Me.txtVelocity6.Name = "txtVelocity6"
        Me.txtVelocity6.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity6.TabIndex = 123
        Me.txtVelocity6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity5
        '
        Me.txtVelocity5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity5.Location = New System.Drawing.Point(303, 95)
        Me.txtVelocity5.Name = "txtVelocity5"
        Me.txtVelocity5.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity5.TabIndex = 122
        Me.txtVelocity5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity4
        '
        Me.txtVelocity4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity4.Location = New System.Drawing.Point(303, 76)
        Me.txtVelocity4.Name = "txtVelocity4"
        Me.txtVelocity4.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity4.TabIndex = 121
        Me.txtVelocity4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity3
        '
        Me.txtVelocity3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity3.Location = New System.Drawing.Point(303, 57)
        Me.txtVelocity3.Name = "txtVelocity3"
        Me.txtVelocity3.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity3.TabIndex = 120
        Me.txtVelocity3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity2
        '
        Me.txtVelocity2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity2.Location = New System.Drawing.Point(303, 38)
        Me.txtVelocity2.Name = "txtVelocity2"
        Me.txtVelocity2.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity2.TabIndex = 119
        Me.txtVelocity2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocity1
        '
        Me.txtVelocity1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocity1.Location = New System.Drawing.Point(303, 18)
        Me.txtVelocity1.Name = "txtVelocity1"
        Me.txtVelocity1.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocity1.TabIndex = 118
        Me.txtVelocity1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMAvg
        '
        Me.txtCFMAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMAvg.Location = New System.Drawing.Point(202, 171)
        Me.txtCFMAvg.Name = "txtCFMAvg"
        Me.txtCFMAvg.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMAvg.TabIndex = 117
        Me.txtCFMAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM8
        '
        Me.txtCFM8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM8.Location = New System.Drawing.Point(202, 152)
        Me.txtCFM8.Name = "txtCFM8"
        Me.txtCFM8.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM8.TabIndex = 116
        Me.txtCFM8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM7
        '
        Me.txtCFM7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM7.Location = New System.Drawing.Point(202, 133)
        Me.txtCFM7.Name = "txtCFM7"
        Me.txtCFM7.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM7.TabIndex = 115
        Me.txtCFM7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM6
        '
        Me.txtCFM6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM6.Location = New System.Drawing.Point(202, 114)
        Me.txtCFM6.Name = "txtCFM6"
        Me.txtCFM6.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM6.TabIndex = 114
        Me.txtCFM6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM5
        '
        Me.txtCFM5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM5.Location = New System.Drawing.Point(202, 95)
        Me.txtCFM5.Name = "txtCFM5"
        Me.txtCFM5.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM5.TabIndex = 113
        Me.txtCFM5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM4
        '
        Me.txtCFM4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM4.Location = New System.Drawing.Point(202, 76)
        Me.txtCFM4.Name = "txtCFM4"
        Me.txtCFM4.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM4.TabIndex = 112
        Me.txtCFM4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM3
        '
        Me.txtCFM3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM3.Location = New System.Drawing.Point(202, 57)
        Me.txtCFM3.Name = "txtCFM3"
        Me.txtCFM3.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM3.TabIndex = 111
        Me.txtCFM3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM2
        '
        Me.txtCFM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM2.Location = New System.Drawing.Point(202, 38)
        Me.txtCFM2.Name = "txtCFM2"
        Me.txtCFM2.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM2.TabIndex = 110
        Me.txtCFM2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFM1
        '
        Me.txtCFM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFM1.Location = New System.Drawing.Point(202, 18)
        Me.txtCFM1.Name = "txtCFM1"
        Me.txtCFM1.Size = New System.Drawing.Size(100, 20)
        Me.txtCFM1.TabIndex = 109
        Me.txtCFM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(303, 0)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.MinimumSize = New System.Drawing.Size(100, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(2)
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 138
        Me.Label20.Text = "Velocity"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(201, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(2)
        Me.Label19.Size = New System.Drawing.Size(104, 17)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "CFM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(102, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(2)
        Me.Label2.Size = New System.Drawing.Size(104, 17)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "Pressure"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(104, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Location"
        '
        'txtPressure5
        '
        Me.txtPressure5.Location = New System.Drawing.Point(102, 94)
        Me.txtPressure5.Name = "txtPressure5"
        Me.txtPressure5.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure5.TabIndex = 4
        '
        'txtPressure4
        '
        Me.txtPressure4.Location = New System.Drawing.Point(102, 75)
        Me.txtPressure4.Name = "txtPressure4"
        Me.txtPressure4.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure4.TabIndex = 3
        '
        'txtPressure3
        '
        Me.txtPressure3.Location = New System.Drawing.Point(102, 56)
        Me.txtPressure3.Name = "txtPressure3"
        Me.txtPressure3.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure3.TabIndex = 2
        '
        'txtPressure2
        '
        Me.txtPressure2.Location = New System.Drawing.Point(102, 37)
        Me.txtPressure2.Name = "txtPressure2"
        Me.txtPressure2.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure2.TabIndex = 1
        '
        'txtPressure1
        '
        Me.txtPressure1.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressure1.Location = New System.Drawing.Point(102, 18)
        Me.txtPressure1.Name = "txtPressure1"
        Me.txtPressure1.Size = New System.Drawing.Size(98, 20)
        Me.txtPressure1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(132, 0)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "All Files"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(132, 0)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Recent Files"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tabCFMVel
        '
        Me.tabCFMVel.Controls.Add(Me.TabPage5)
        Me.tabCFMVel.Controls.Add(Me.TabPage6)
        Me.tabCFMVel.Location = New System.Drawing.Point(431, 12)
        Me.tabCFMVel.Name = "tabCFMVel"
        Me.tabCFMVel.SelectedIndex = 0
        Me.tabCFMVel.Size = New System.Drawing.Size(417, 20)
        Me.tabCFMVel.TabIndex = 97
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(409, 0)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "CFM"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(409, 0)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Velocity"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(635, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(213, 213)
        Me.PictureBox2.TabIndex = 98
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'rightData
        '
        Me.rightData.Controls.Add(Me.Label57)
        Me.rightData.Controls.Add(Me.Label18)
        Me.rightData.Controls.Add(Me.txtPressureR8)
        Me.rightData.Controls.Add(Me.txtPressureR7)
        Me.rightData.Controls.Add(Me.txtPressureR6)
        Me.rightData.Controls.Add(Me.txtPressureAvgR)
        Me.rightData.Controls.Add(Me.Label21)
        Me.rightData.Controls.Add(Me.Label22)
        Me.rightData.Controls.Add(Me.Label23)
        Me.rightData.Controls.Add(Me.Label24)
        Me.rightData.Controls.Add(Me.Label25)
        Me.rightData.Controls.Add(Me.Label26)
        Me.rightData.Controls.Add(Me.Label27)
        Me.rightData.Controls.Add(Me.Label28)
        Me.rightData.Controls.Add(Me.Label29)
        Me.rightData.Controls.Add(Me.txtVelocityAvgR)
        Me.rightData.Controls.Add(Me.txtVelocityR8)
        Me.rightData.Controls.Add(Me.txtVelocityR7)
        Me.rightData.Controls.Add(Me.txtVelocityR6)
        Me.rightData.Controls.Add(Me.txtVelocityR5)
        Me.rightData.Controls.Add(Me.txtVelocityR4)
        Me.rightData.Controls.Add(Me.txtVelocityR3)
        Me.rightData.Controls.Add(Me.txtVelocityR2)
        Me.rightData.Controls.Add(Me.txtVelocityR1)
        Me.rightData.Controls.Add(Me.txtCFMAvgR)
        Me.rightData.Controls.Add(Me.txtCFMR8)
        Me.rightData.Controls.Add(Me.txtCFMR7)
        Me.rightData.Controls.Add(Me.txtCFMR6)
        Me.rightData.Controls.Add(Me.txtCFMR5)
        Me.rightData.Controls.Add(Me.txtCFMR4)
        Me.rightData.Controls.Add(Me.txtCFMR3)
        Me.rightData.Controls.Add(Me.txtCFMR2)
        Me.rightData.Controls.Add(Me.txtCFMR1)
        Me.rightData.Controls.Add(Me.Label58)
        Me.rightData.Controls.Add(Me.Label59)
        Me.rightData.Controls.Add(Me.Label60)
        Me.rightData.Controls.Add(Me.txtPressureR5)
        Me.rightData.Controls.Add(Me.txtPressureR4)
        Me.rightData.Controls.Add(Me.txtPressureR3)
        Me.rightData.Controls.Add(Me.txtPressureR2)
        Me.rightData.Controls.Add(Me.txtPressureR1)
        Me.rightData.Location = New System.Drawing.Point(425, 441)
        Me.rightData.Name = "rightData"
        Me.rightData.Size = New System.Drawing.Size(423, 195)
        Me.rightData.TabIndex = 6
        Me.rightData.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label57.Location = New System.Drawing.Point(303, 0)
        Me.Label57.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label57.MinimumSize = New System.Drawing.Size(100, 14)
        Me.Label57.Name = "Label57"
        Me.Label57.Padding = New System.Windows.Forms.Padding(2)
        Me.Label57.Size = New System.Drawing.Size(100, 17)
        Me.Label57.TabIndex = 138
        Me.Label57.Text = "Velocity"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(315, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.MinimumSize = New System.Drawing.Size(100, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(2)
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Velocity"
        '
        'txtPressureR8
        '
        Me.txtPressureR8.Location = New System.Drawing.Point(102, 151)
        Me.txtPressureR8.Name = "txtPressureR8"
        Me.txtPressureR8.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR8.TabIndex = 7
        '
        'txtPressureR7
        '
        Me.txtPressureR7.Location = New System.Drawing.Point(102, 132)
        Me.txtPressureR7.Name = "txtPressureR7"
        Me.txtPressureR7.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR7.TabIndex = 6
        '
        'txtPressureR6
        '
        Me.txtPressureR6.Location = New System.Drawing.Point(102, 113)
        Me.txtPressureR6.Name = "txtPressureR6"
        Me.txtPressureR6.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR6.TabIndex = 5
        '
        'txtPressureAvgR
        '
        Me.txtPressureAvgR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPressureAvgR.Location = New System.Drawing.Point(102, 171)
        Me.txtPressureAvgR.Name = "txtPressureAvgR"
        Me.txtPressureAvgR.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureAvgR.TabIndex = 108
        Me.txtPressureAvgR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 173)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 19)
        Me.Label21.TabIndex = 132
        Me.Label21.Text = "Averages:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(0, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.TabIndex = 127
        Me.Label22.Text = "Right 8"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(0, 133)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 20)
        Me.Label23.TabIndex = 128
        Me.Label23.Text = "Right 7"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(0, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 20)
        Me.Label24.TabIndex = 136
        Me.Label24.Text = "Right 6"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(0, 95)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "Right 5"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Location = New System.Drawing.Point(0, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 131
        Me.Label26.Text = "Right 4"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(0, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 139
        Me.Label27.Text = "Right 3"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(0, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TabIndex = 134
        Me.Label28.Text = "Right 2"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Location = New System.Drawing.Point(0, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 20)
        Me.Label29.TabIndex = 135
        Me.Label29.Text = "Right 1"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVelocityAvgR
        '
        Me.txtVelocityAvgR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityAvgR.Location = New System.Drawing.Point(303, 171)
        Me.txtVelocityAvgR.Name = "txtVelocityAvgR"
        Me.txtVelocityAvgR.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityAvgR.TabIndex = 126
        Me.txtVelocityAvgR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR8
        '
        Me.txtVelocityR8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR8.Location = New System.Drawing.Point(303, 152)
        Me.txtVelocityR8.Name = "txtVelocityR8"
        Me.txtVelocityR8.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR8.TabIndex = 125
        Me.txtVelocityR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR7
        '
        Me.txtVelocityR7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR7.Location = New System.Drawing.Point(303, 133)
        Me.txtVelocityR7.Name = "txtVelocityR7"
        Me.txtVelocityR7.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR7.TabIndex = 124
        Me.txtVelocityR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR6
        '
        Me.txtVelocityR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR6.Location = New System.Drawing.Point(303, 114)
        Me.txtVelocityR6.Name = "txtVelocityR6"
        Me.txtVelocityR6.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR6.TabIndex = 123
        Me.txtVelocityR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR5
        '
        Me.txtVelocityR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR5.Location = New System.Drawing.Point(303, 95)
        Me.txtVelocityR5.Name = "txtVelocityR5"
        Me.txtVelocityR5.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR5.TabIndex = 122
        Me.txtVelocityR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR4
        '
        Me.txtVelocityR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR4.Location = New System.Drawing.Point(303, 76)
        Me.txtVelocityR4.Name = "txtVelocityR4"
        Me.txtVelocityR4.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR4.TabIndex = 121
        Me.txtVelocityR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR3
        '
        Me.txtVelocityR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR3.Location = New System.Drawing.Point(303, 57)
        Me.txtVelocityR3.Name = "txtVelocityR3"
        Me.txtVelocityR3.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR3.TabIndex = 120
        Me.txtVelocityR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR2
        '
        Me.txtVelocityR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR2.Location = New System.Drawing.Point(303, 38)
        Me.txtVelocityR2.Name = "txtVelocityR2"
        Me.txtVelocityR2.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR2.TabIndex = 119
        Me.txtVelocityR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelocityR1
        '
        Me.txtVelocityR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVelocityR1.Location = New System.Drawing.Point(303, 18)
        Me.txtVelocityR1.Name = "txtVelocityR1"
        Me.txtVelocityR1.Size = New System.Drawing.Size(113, 20)
        Me.txtVelocityR1.TabIndex = 118
        Me.txtVelocityR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMAvgR
        '
        Me.txtCFMAvgR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMAvgR.Location = New System.Drawing.Point(202, 171)
        Me.txtCFMAvgR.Name = "txtCFMAvgR"
        Me.txtCFMAvgR.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMAvgR.TabIndex = 117
        Me.txtCFMAvgR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR8
        '
        Me.txtCFMR8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR8.Location = New System.Drawing.Point(202, 152)
        Me.txtCFMR8.Name = "txtCFMR8"
        Me.txtCFMR8.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR8.TabIndex = 116
        Me.txtCFMR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR7
        '
        Me.txtCFMR7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR7.Location = New System.Drawing.Point(202, 133)
        Me.txtCFMR7.Name = "txtCFMR7"
        Me.txtCFMR7.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR7.TabIndex = 115
        Me.txtCFMR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR6
        '
        Me.txtCFMR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR6.Location = New System.Drawing.Point(202, 114)
        Me.txtCFMR6.Name = "txtCFMR6"
        Me.txtCFMR6.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR6.TabIndex = 114
        Me.txtCFMR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR5
        '
        Me.txtCFMR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR5.Location = New System.Drawing.Point(202, 95)
        Me.txtCFMR5.Name = "txtCFMR5"
        Me.txtCFMR5.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR5.TabIndex = 113
        Me.txtCFMR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR4
        '
        Me.txtCFMR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR4.Location = New System.Drawing.Point(202, 76)
        Me.txtCFMR4.Name = "txtCFMR4"
        Me.txtCFMR4.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR4.TabIndex = 112
        Me.txtCFMR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR3
        '
        Me.txtCFMR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR3.Location = New System.Drawing.Point(202, 57)
        Me.txtCFMR3.Name = "txtCFMR3"
        Me.txtCFMR3.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR3.TabIndex = 111
        Me.txtCFMR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR2
        '
        Me.txtCFMR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR2.Location = New System.Drawing.Point(202, 38)
        Me.txtCFMR2.Name = "txtCFMR2"
        Me.txtCFMR2.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR2.TabIndex = 110
        Me.txtCFMR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCFMR1
        '
        Me.txtCFMR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFMR1.Location = New System.Drawing.Point(202, 18)
        Me.txtCFMR1.Name = "txtCFMR1"
        Me.txtCFMR1.Size = New System.Drawing.Size(100, 20)
        Me.txtCFMR1.TabIndex = 109
        Me.txtCFMR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Location = New System.Drawing.Point(201, 0)
        Me.Label58.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label58.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(2)
        Me.Label58.Size = New System.Drawing.Size(104, 17)
        Me.Label58.TabIndex = 137
        Me.Label58.Text = "CFM"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Location = New System.Drawing.Point(102, 0)
        Me.Label59.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label59.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label59.Name = "Label59"
        Me.Label59.Padding = New System.Windows.Forms.Padding(2)
        Me.Label59.Size = New System.Drawing.Size(104, 17)
        Me.Label59.TabIndex = 133
        Me.Label59.Text = "Pressure"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label60.Location = New System.Drawing.Point(0, 0)
        Me.Label60.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label60.MinimumSize = New System.Drawing.Size(104, 14)
        Me.Label60.Name = "Label60"
        Me.Label60.Padding = New System.Windows.Forms.Padding(2)
        Me.Label60.Size = New System.Drawing.Size(104, 17)
        Me.Label60.TabIndex = 23
        Me.Label60.Text = "Location"
        '
        'txtPressureR5
        '
        Me.txtPressureR5.Location = New System.Drawing.Point(102, 94)
        Me.txtPressureR5.Name = "txtPressureR5"
        Me.txtPressureR5.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR5.TabIndex = 4
        '
        'txtPressureR4
        '
        Me.txtPressureR4.Location = New System.Drawing.Point(102, 75)
        Me.txtPressureR4.Name = "txtPressureR4"
        Me.txtPressureR4.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR4.TabIndex = 3
        '
        'txtPressureR3
        '
        Me.txtPressureR3.Location = New System.Drawing.Point(102, 56)
        Me.txtPressureR3.Name = "txtPressureR3"
        Me.txtPressureR3.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR3.TabIndex = 2
        '
        'txtPressureR2
        '
        Me.txtPressureR2.Location = New System.Drawing.Point(102, 37)
        Me.txtPressureR2.Name = "txtPressureR2"
        Me.txtPressureR2.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR2.TabIndex = 1
        '
        'txtPressureR1
        '
        Me.txtPressureR1.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressureR1.Location = New System.Drawing.Point(102, 18)
        Me.txtPressureR1.Name = "txtPressureR1"
        Me.txtPressureR1.Size = New System.Drawing.Size(98, 20)
        Me.txtPressureR1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(131, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 20)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Show All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 635)
        Me.Controls.Add(Me.rightData)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabCFMVel)
        Me.Controls.Add(Me.leftPort)
        Me.Controls.Add(Me.notesHeading)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pressure Differential Valve v2.27"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileTabs.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.leftPort.ResumeLayout(False)
        Me.leftPort.PerformLayout()
        Me.tabCFMVel.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rightData.ResumeLayout(False)
        Me.rightData.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
