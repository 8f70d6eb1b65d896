Partial Class ReportCardForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblSubProjects = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPrintForm = New System.Windows.Forms.Button
        Me.lblTotalScore = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblPointsEarned = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblPointsAvailable = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblStatusDate = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblReportDate = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblProjectPath = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblExternalCount = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblMilestoneCount = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDetailCount = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblSummaryCount = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTemplateCount = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblTaskCount = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblMTTValue = New System.Windows.Forms.Label
        Me.chkMTT = New System.Windows.Forms.CheckBox
        Me.lblMTTPF = New System.Windows.Forms.Label
        Me.lblFSLPoints = New System.Windows.Forms.Label
        Me.chkFSL = New System.Windows.Forms.CheckBox
        Me.lblFSLValue = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblPDVPoints = New System.Windows.Forms.Label
        Me.chkPDV = New System.Windows.Forms.CheckBox
        Me.lblPDVValue = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblMTT = New System.Windows.Forms.Label
        Me.lblFSL = New System.Windows.Forms.Label
        Me.lblPDV = New System.Windows.Forms.Label
        Me.lblATTPF = New System.Windows.Forms.Label
        Me.chkATT = New System.Windows.Forms.CheckBox
        Me.lblATTValue = New System.Windows.Forms.Label
        Me.lblATT = New System.Windows.Forms.Label
        Me.lblBSDMPF = New System.Windows.Forms.Label
        Me.chkBSDM = New System.Windows.Forms.CheckBox
        Me.lblBSDMValue = New System.Windows.Forms.Label
        Me.lblBSDM = New System.Windows.Forms.Label
        Me.lblBFDMPF = New System.Windows.Forms.Label
        Me.chkBFDM = New System.Windows.Forms.CheckBox
        Me.lblBFDMValue = New System.Windows.Forms.Label
        Me.lblBFDM = New System.Windows.Forms.Label
        Me.lblZDTPF = New System.Windows.Forms.Label
        Me.chkZDT = New System.Windows.Forms.CheckBox
        Me.lblZDTValue = New System.Windows.Forms.Label
        Me.lblZDT = New System.Windows.Forms.Label
        Me.lblLDPF = New System.Windows.Forms.Label
        Me.chkLD = New System.Windows.Forms.CheckBox
        Me.lblLDValue = New System.Windows.Forms.Label
        Me.lblLD = New System.Windows.Forms.Label
        Me.lblSDPF = New System.Windows.Forms.Label
        Me.chkSD = New System.Windows.Forms.CheckBox
        Me.lblSDValue = New System.Windows.Forms.Label
        Me.lblSD = New System.Windows.Forms.Label
        Me.lblMTPF = New System.Windows.Forms.Label
        Me.chkMT = New System.Windows.Forms.CheckBox
        Me.lblMTValue = New System.Windows.Forms.Label
        Me.lblMT = New System.Windows.Forms.Label
        Me.lblOTPF = New System.Windows.Forms.Label
        Me.chkOT = New System.Windows.Forms.CheckBox
        Me.lblOTValue = New System.Windows.Forms.Label
        Me.lblOT = New System.Windows.Forms.Label
        Me.lblSTRPF = New System.Windows.Forms.Label
        Me.chkSTR = New System.Windows.Forms.CheckBox
        Me.lblSTRValue = New System.Windows.Forms.Label
        Me.lblSTR = New System.Windows.Forms.Label
        Me.lblNARPF = New System.Windows.Forms.Label
        Me.chkNAR = New System.Windows.Forms.CheckBox
        Me.lblNARValue = New System.Windows.Forms.Label
        Me.lblNAR = New System.Windows.Forms.Label
        Me.lblLSTPF = New System.Windows.Forms.Label
        Me.chkLST = New System.Windows.Forms.CheckBox
        Me.lblLSTValue = New System.Windows.Forms.Label
        Me.lblLST = New System.Windows.Forms.Label
        Me.lblUDPF = New System.Windows.Forms.Label
        Me.chkUD = New System.Windows.Forms.CheckBox
        Me.lblUDValue = New System.Windows.Forms.Label
        Me.lblUD = New System.Windows.Forms.Label
        Me.lblUCPF = New System.Windows.Forms.Label
        Me.chkUC = New System.Windows.Forms.CheckBox
        Me.lblUCValue = New System.Windows.Forms.Label
        Me.lblUC = New System.Windows.Forms.Label
        Me.lblLagsPoints = New System.Windows.Forms.Label
        Me.chkLags = New System.Windows.Forms.CheckBox
        Me.lblLagsValue = New System.Windows.Forms.Label
        Me.lblLags = New System.Windows.Forms.Label
        Me.lblLeadsPoints = New System.Windows.Forms.Label
        Me.chkLeads = New System.Windows.Forms.CheckBox
        Me.lblLeadsValue = New System.Windows.Forms.Label
        Me.lblLeads = New System.Windows.Forms.Label
        Me.lblFFLPoints = New System.Windows.Forms.Label
        Me.chkFFL = New System.Windows.Forms.CheckBox
        Me.lblFFLValue = New System.Windows.Forms.Label
        Me.lblFFL = New System.Windows.Forms.Label
        Me.lblSFLPoints = New System.Windows.Forms.Label
        Me.chkSFL = New System.Windows.Forms.CheckBox
        Me.lblSFLValue = New System.Windows.Forms.Label
        Me.lblSFL = New System.Windows.Forms.Label
        Me.lblSSLPoints = New System.Windows.Forms.Label
        Me.chkSSL = New System.Windows.Forms.CheckBox
        Me.lblSSLValue = New System.Windows.Forms.Label
        Me.lblSSL = New System.Windows.Forms.Label
        Me.lblFAFPoints = New System.Windows.Forms.Label
        Me.chkFAF = New System.Windows.Forms.CheckBox
        Me.lblFAFValue = New System.Windows.Forms.Label
        Me.lblFAF = New System.Windows.Forms.Label
        Me.lblFASPoints = New System.Windows.Forms.Label
        Me.chkFAS = New System.Windows.Forms.CheckBox
        Me.lblFASValue = New System.Windows.Forms.Label
        Me.lblFAS = New System.Windows.Forms.Label
        Me.lblSHFPoints = New System.Windows.Forms.Label
        Me.chkSHF = New System.Windows.Forms.CheckBox
        Me.lblSHFValue = New System.Windows.Forms.Label
        Me.lblSHF = New System.Windows.Forms.Label
        Me.lblSHSPoints = New System.Windows.Forms.Label
        Me.chkSHS = New System.Windows.Forms.CheckBox
        Me.lblSHSValue = New System.Windows.Forms.Label
        Me.lblSHS = New System.Windows.Forms.Label
        Me.lblPFVPoints = New System.Windows.Forms.Label
        Me.chkPFV = New System.Windows.Forms.CheckBox
        Me.lblPFVValue = New System.Windows.Forms.Label
        Me.lblPFV = New System.Windows.Forms.Label
        Me.lblSTPoints = New System.Windows.Forms.Label
        Me.chkST = New System.Windows.Forms.CheckBox
        Me.lblSTValue = New System.Windows.Forms.Label
        Me.lblST = New System.Windows.Forms.Label
        Me.lblFNLTPoints = New System.Windows.Forms.Label
        Me.chkFNLT = New System.Windows.Forms.CheckBox
        Me.lblFNLTValue = New System.Windows.Forms.Label
        Me.lblFNLT = New System.Windows.Forms.Label
        Me.lblSNLTPoints = New System.Windows.Forms.Label
        Me.chkSNLT = New System.Windows.Forms.CheckBox
        Me.lblSNLTValue = New System.Windows.Forms.Label
        Me.lblSNLT = New System.Windows.Forms.Label
        Me.lblMFOPoints = New System.Windows.Forms.Label
        Me.chkMFO = New System.Windows.Forms.CheckBox
        Me.lblMFOValue = New System.Windows.Forms.Label
        Me.lblMFO = New System.Windows.Forms.Label
        Me.lblMSOPoints = New System.Windows.Forms.Label
        Me.chkMSO = New System.Windows.Forms.CheckBox
        Me.lblMSOValue = New System.Windows.Forms.Label
        Me.lblMSO = New System.Windows.Forms.Label
        Me.lblRLTPoints = New System.Windows.Forms.Label
        Me.chkRLT = New System.Windows.Forms.CheckBox
        Me.lblRLTValue = New System.Windows.Forms.Label
        Me.lblRLT = New System.Windows.Forms.Label
        Me.lblFTPoints = New System.Windows.Forms.Label
        Me.chkFT = New System.Windows.Forms.CheckBox
        Me.lblFTValue = New System.Windows.Forms.Label
        Me.lblFT = New System.Windows.Forms.Label
        Me.lblMMPoints = New System.Windows.Forms.Label
        Me.chkMM = New System.Windows.Forms.CheckBox
        Me.lblMMValue = New System.Windows.Forms.Label
        Me.lblMM = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.lblSPIValue = New System.Windows.Forms.Label
        Me.lblSPI = New System.Windows.Forms.Label
        Me.lblCPIValue = New System.Windows.Forms.Label
        Me.lblCPI = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblIWPoints = New System.Windows.Forms.Label
        Me.chkIW = New System.Windows.Forms.CheckBox
        Me.lblIWValue = New System.Windows.Forms.Label
        Me.lblIW = New System.Windows.Forms.Label
        Me.lblZCRF = New System.Windows.Forms.Label
        Me.chkZCR = New System.Windows.Forms.CheckBox
        Me.lblZCRValue = New System.Windows.Forms.Label
        Me.lblZCR = New System.Windows.Forms.Label
        Me.lblPMOWarning = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblSubProjects)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.lblStatusDate)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblReportDate)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblProjectPath)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblExternalCount)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.lblMilestoneCount)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblDetailCount)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblSummaryCount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblTemplateCount)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblTaskCount)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(38, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(794, 171)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Project Summary Data"
        '
        'lblSubProjects
        '
        Me.lblSubProjects.AutoSize = True
        Me.lblSubProjects.BackColor = System.Drawing.Color.White
        Me.lblSubProjects.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSubProjects.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubProjects.Location = New System.Drawing.Point(740, 28)
        Me.lblSubProjects.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSubProjects.Name = "lblSubProjects"
        Me.lblSubProjects.Size = New System.Drawing.Size(35, 15)
        Me.lblSubProjects.TabIndex = 20
        Me.lblSubProjects.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(659, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 13)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "SubProjects"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPrintForm)
        Me.GroupBox2.Controls.Add(Me.lblTotalScore)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblPointsEarned)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lblPointsAvailable)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(248, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(496, 62)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Assessment"
        '
        'btnPrintForm
        '
        Me.btnPrintForm.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintForm.Location = New System.Drawing.Point(392, 16)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.Size = New System.Drawing.Size(88, 36)
        Me.btnPrintForm.TabIndex = 8
        Me.btnPrintForm.Text = "&Print"
        Me.btnPrintForm.UseVisualStyleBackColor = True
        '
        'lblTotalScore
        '
        Me.lblTotalScore.AutoSize = True
        Me.lblTotalScore.BackColor = System.Drawing.Color.White
        Me.lblTotalScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalScore.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalScore.Location = New System.Drawing.Point(282, 21)
        Me.lblTotalScore.MinimumSize = New System.Drawing.Size(90, 2)
        Me.lblTotalScore.Name = "lblTotalScore"
        Me.lblTotalScore.Size = New System.Drawing.Size(90, 25)
        Me.lblTotalScore.TabIndex = 7
        Me.lblTotalScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(217, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 23)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Total"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPointsEarned
        '
        Me.lblPointsEarned.AutoSize = True
        Me.lblPointsEarned.BackColor = System.Drawing.Color.White
        Me.lblPointsEarned.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPointsEarned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPointsEarned.Location = New System.Drawing.Point(161, 37)
        Me.lblPointsEarned.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPointsEarned.Name = "lblPointsEarned"
        Me.lblPointsEarned.Size = New System.Drawing.Size(35, 15)
        Me.lblPointsEarned.TabIndex = 5
        Me.lblPointsEarned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(68, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Points Earned:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPointsAvailable
        '
        Me.lblPointsAvailable.AutoSize = True
        Me.lblPointsAvailable.BackColor = System.Drawing.Color.White
        Me.lblPointsAvailable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPointsAvailable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPointsAvailable.Location = New System.Drawing.Point(161, 19)
        Me.lblPointsAvailable.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPointsAvailable.Name = "lblPointsAvailable"
        Me.lblPointsAvailable.Size = New System.Drawing.Size(35, 15)
        Me.lblPointsAvailable.TabIndex = 3
        Me.lblPointsAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(132, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Total Points Available:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatusDate
        '
        Me.lblStatusDate.AutoSize = True
        Me.lblStatusDate.BackColor = System.Drawing.Color.White
        Me.lblStatusDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStatusDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusDate.Location = New System.Drawing.Point(144, 131)
        Me.lblStatusDate.MinimumSize = New System.Drawing.Size(70, 2)
        Me.lblStatusDate.Name = "lblStatusDate"
        Me.lblStatusDate.Size = New System.Drawing.Size(70, 15)
        Me.lblStatusDate.TabIndex = 17
        Me.lblStatusDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(41, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Status Through:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReportDate
        '
        Me.lblReportDate.AutoSize = True
        Me.lblReportDate.BackColor = System.Drawing.Color.White
        Me.lblReportDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReportDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportDate.Location = New System.Drawing.Point(144, 106)
        Me.lblReportDate.MinimumSize = New System.Drawing.Size(70, 2)
        Me.lblReportDate.Name = "lblReportDate"
        Me.lblReportDate.Size = New System.Drawing.Size(70, 15)
        Me.lblReportDate.TabIndex = 15
        Me.lblReportDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(59, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Report Date:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProjectPath
        '
        Me.lblProjectPath.AutoSize = True
        Me.lblProjectPath.BackColor = System.Drawing.Color.White
        Me.lblProjectPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProjectPath.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProjectPath.Location = New System.Drawing.Point(144, 55)
        Me.lblProjectPath.MinimumSize = New System.Drawing.Size(600, 30)
        Me.lblProjectPath.Name = "lblProjectPath"
        Me.lblProjectPath.Size = New System.Drawing.Size(600, 30)
        Me.lblProjectPath.TabIndex = 13
        Me.lblProjectPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(61, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Project Path:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExternalCount
        '
        Me.lblExternalCount.AutoSize = True
        Me.lblExternalCount.BackColor = System.Drawing.Color.White
        Me.lblExternalCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExternalCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExternalCount.Location = New System.Drawing.Point(616, 28)
        Me.lblExternalCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblExternalCount.Name = "lblExternalCount"
        Me.lblExternalCount.Size = New System.Drawing.Size(35, 15)
        Me.lblExternalCount.TabIndex = 11
        Me.lblExternalCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(557, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "External"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMilestoneCount
        '
        Me.lblMilestoneCount.AutoSize = True
        Me.lblMilestoneCount.BackColor = System.Drawing.Color.White
        Me.lblMilestoneCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMilestoneCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMilestoneCount.Location = New System.Drawing.Point(507, 28)
        Me.lblMilestoneCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMilestoneCount.Name = "lblMilestoneCount"
        Me.lblMilestoneCount.Size = New System.Drawing.Size(35, 15)
        Me.lblMilestoneCount.TabIndex = 9
        Me.lblMilestoneCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(439, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Milestone"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDetailCount
        '
        Me.lblDetailCount.AutoSize = True
        Me.lblDetailCount.BackColor = System.Drawing.Color.White
        Me.lblDetailCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDetailCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetailCount.Location = New System.Drawing.Point(389, 28)
        Me.lblDetailCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblDetailCount.Name = "lblDetailCount"
        Me.lblDetailCount.Size = New System.Drawing.Size(35, 15)
        Me.lblDetailCount.TabIndex = 7
        Me.lblDetailCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(343, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Detail"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSummaryCount
        '
        Me.lblSummaryCount.AutoSize = True
        Me.lblSummaryCount.BackColor = System.Drawing.Color.White
        Me.lblSummaryCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSummaryCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummaryCount.Location = New System.Drawing.Point(295, 28)
        Me.lblSummaryCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSummaryCount.Name = "lblSummaryCount"
        Me.lblSummaryCount.Size = New System.Drawing.Size(35, 15)
        Me.lblSummaryCount.TabIndex = 5
        Me.lblSummaryCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(227, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Summary"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTemplateCount
        '
        Me.lblTemplateCount.AutoSize = True
        Me.lblTemplateCount.BackColor = System.Drawing.Color.White
        Me.lblTemplateCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTemplateCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemplateCount.Location = New System.Drawing.Point(181, 28)
        Me.lblTemplateCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblTemplateCount.Name = "lblTemplateCount"
        Me.lblTemplateCount.Size = New System.Drawing.Size(35, 15)
        Me.lblTemplateCount.TabIndex = 3
        Me.lblTemplateCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(119, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Template"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaskCount
        '
        Me.lblTaskCount.AutoSize = True
        Me.lblTaskCount.BackColor = System.Drawing.Color.White
        Me.lblTaskCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaskCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaskCount.Location = New System.Drawing.Point(73, 28)
        Me.lblTaskCount.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblTaskCount.Name = "lblTaskCount"
        Me.lblTaskCount.Size = New System.Drawing.Size(35, 15)
        Me.lblTaskCount.TabIndex = 1
        Me.lblTaskCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "All Tasks "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(26, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(249, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Basic Requirements 20%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(25, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Criteria"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(152, 230)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Value"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(192, 230)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Health"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(239, 217)
        Me.Label20.MaximumSize = New System.Drawing.Size(38, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 26)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Pass Fail"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMTTValue
        '
        Me.lblMTTValue.AutoSize = True
        Me.lblMTTValue.BackColor = System.Drawing.Color.White
        Me.lblMTTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMTTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTTValue.Location = New System.Drawing.Point(155, 256)
        Me.lblMTTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMTTValue.Name = "lblMTTValue"
        Me.lblMTTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblMTTValue.TabIndex = 7
        Me.lblMTTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMTT
        '
        Me.chkMTT.AutoSize = True
        Me.chkMTT.Location = New System.Drawing.Point(206, 256)
        Me.chkMTT.Name = "chkMTT"
        Me.chkMTT.Size = New System.Drawing.Size(15, 14)
        Me.chkMTT.TabIndex = 8
        Me.chkMTT.UseVisualStyleBackColor = True
        '
        'lblMTTPF
        '
        Me.lblMTTPF.AutoSize = True
        Me.lblMTTPF.BackColor = System.Drawing.Color.White
        Me.lblMTTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMTTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTTPF.Location = New System.Drawing.Point(237, 256)
        Me.lblMTTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMTTPF.Name = "lblMTTPF"
        Me.lblMTTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblMTTPF.TabIndex = 9
        Me.lblMTTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFSLPoints
        '
        Me.lblFSLPoints.AutoSize = True
        Me.lblFSLPoints.BackColor = System.Drawing.Color.White
        Me.lblFSLPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFSLPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSLPoints.Location = New System.Drawing.Point(528, 256)
        Me.lblFSLPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFSLPoints.Name = "lblFSLPoints"
        Me.lblFSLPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFSLPoints.TabIndex = 18
        Me.lblFSLPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFSL
        '
        Me.chkFSL.AutoSize = True
        Me.chkFSL.Location = New System.Drawing.Point(497, 256)
        Me.chkFSL.Name = "chkFSL"
        Me.chkFSL.Size = New System.Drawing.Size(15, 14)
        Me.chkFSL.TabIndex = 17
        Me.chkFSL.UseVisualStyleBackColor = True
        '
        'lblFSLValue
        '
        Me.lblFSLValue.AutoSize = True
        Me.lblFSLValue.BackColor = System.Drawing.Color.White
        Me.lblFSLValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFSLValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSLValue.Location = New System.Drawing.Point(446, 256)
        Me.lblFSLValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFSLValue.Name = "lblFSLValue"
        Me.lblFSLValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFSLValue.TabIndex = 16
        Me.lblFSLValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(525, 230)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Points"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(483, 230)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Health"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(443, 230)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Value"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(316, 230)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Criteria"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(315, 198)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(248, 20)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Planning Indicators 20%"
        '
        'lblPDVPoints
        '
        Me.lblPDVPoints.AutoSize = True
        Me.lblPDVPoints.BackColor = System.Drawing.Color.White
        Me.lblPDVPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPDVPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDVPoints.Location = New System.Drawing.Point(833, 256)
        Me.lblPDVPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPDVPoints.Name = "lblPDVPoints"
        Me.lblPDVPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblPDVPoints.TabIndex = 27
        Me.lblPDVPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPDV
        '
        Me.chkPDV.AutoSize = True
        Me.chkPDV.Location = New System.Drawing.Point(802, 256)
        Me.chkPDV.Name = "chkPDV"
        Me.chkPDV.Size = New System.Drawing.Size(15, 14)
        Me.chkPDV.TabIndex = 26
        Me.chkPDV.UseVisualStyleBackColor = True
        '
        'lblPDVValue
        '
        Me.lblPDVValue.AutoSize = True
        Me.lblPDVValue.BackColor = System.Drawing.Color.White
        Me.lblPDVValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPDVValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDVValue.Location = New System.Drawing.Point(751, 256)
        Me.lblPDVValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPDVValue.Name = "lblPDVValue"
        Me.lblPDVValue.Size = New System.Drawing.Size(35, 15)
        Me.lblPDVValue.TabIndex = 25
        Me.lblPDVValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(788, 230)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "Health"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(748, 230)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "Value"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(621, 230)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 13)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Criteria"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(620, 198)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(248, 20)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "Progress Indicators 60%"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(830, 230)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Points"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMTT
        '
        Me.lblMTT.AutoSize = True
        Me.lblMTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblMTT.Location = New System.Drawing.Point(31, 257)
        Me.lblMTT.Name = "lblMTT"
        Me.lblMTT.Size = New System.Drawing.Size(118, 13)
        Me.lblMTT.TabIndex = 6
        Me.lblMTT.Text = "Missing Template Tasks"
        Me.lblMTT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFSL
        '
        Me.lblFSL.AutoSize = True
        Me.lblFSL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFSL.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFSL.Location = New System.Drawing.Point(340, 256)
        Me.lblFSL.Name = "lblFSL"
        Me.lblFSL.Size = New System.Drawing.Size(100, 13)
        Me.lblFSL.TabIndex = 15
        Me.lblFSL.Text = "Finish to Start Links"
        Me.lblFSL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDV
        '
        Me.lblPDV.AutoSize = True
        Me.lblPDV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDV.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPDV.Location = New System.Drawing.Point(648, 256)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Size = New System.Drawing.Size(97, 13)
        Me.lblPDV.TabIndex = 24
        Me.lblPDV.Text = "Duration Variances"
        Me.lblPDV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblATTPF
        '
        Me.lblATTPF.AutoSize = True
        Me.lblATTPF.BackColor = System.Drawing.Color.White
        Me.lblATTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblATTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATTPF.Location = New System.Drawing.Point(237, 278)
        Me.lblATTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblATTPF.Name = "lblATTPF"
        Me.lblATTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblATTPF.TabIndex = 32
        Me.lblATTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkATT
        '
        Me.chkATT.AutoSize = True
        Me.chkATT.Location = New System.Drawing.Point(206, 278)
        Me.chkATT.Name = "chkATT"
        Me.chkATT.Size = New System.Drawing.Size(15, 14)
        Me.chkATT.TabIndex = 31
        Me.chkATT.UseVisualStyleBackColor = True
        '
        'lblATTValue
        '
        Me.lblATTValue.AutoSize = True
        Me.lblATTValue.BackColor = System.Drawing.Color.White
        Me.lblATTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblATTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATTValue.Location = New System.Drawing.Point(155, 278)
        Me.lblATTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblATTValue.Name = "lblATTValue"
        Me.lblATTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblATTValue.TabIndex = 30
        Me.lblATTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblATT
        '
        Me.lblATT.AutoSize = True
        Me.lblATT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblATT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblATT.Location = New System.Drawing.Point(30, 278)
        Me.lblATT.Name = "lblATT"
        Me.lblATT.Size = New System.Drawing.Size(119, 13)
        Me.lblATT.TabIndex = 29
        Me.lblATT.Text = "Altered Template Tasks"
        Me.lblATT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBSDMPF
        '
        Me.lblBSDMPF.AutoSize = True
        Me.lblBSDMPF.BackColor = System.Drawing.Color.White
        Me.lblBSDMPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBSDMPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSDMPF.Location = New System.Drawing.Point(237, 300)
        Me.lblBSDMPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblBSDMPF.Name = "lblBSDMPF"
        Me.lblBSDMPF.Size = New System.Drawing.Size(35, 15)
        Me.lblBSDMPF.TabIndex = 36
        Me.lblBSDMPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBSDM
        '
        Me.chkBSDM.AutoSize = True
        Me.chkBSDM.Location = New System.Drawing.Point(206, 300)
        Me.chkBSDM.Name = "chkBSDM"
        Me.chkBSDM.Size = New System.Drawing.Size(15, 14)
        Me.chkBSDM.TabIndex = 35
        Me.chkBSDM.UseVisualStyleBackColor = True
        '
        'lblBSDMValue
        '
        Me.lblBSDMValue.AutoSize = True
        Me.lblBSDMValue.BackColor = System.Drawing.Color.White
        Me.lblBSDMValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBSDMValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSDMValue.Location = New System.Drawing.Point(155, 300)
        Me.lblBSDMValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblBSDMValue.Name = "lblBSDMValue"
        Me.lblBSDMValue.Size = New System.Drawing.Size(35, 15)
        Me.lblBSDMValue.TabIndex = 34
        Me.lblBSDMValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBSDM
        '
        Me.lblBSDM.AutoSize = True
        Me.lblBSDM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSDM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblBSDM.Location = New System.Drawing.Point(8, 300)
        Me.lblBSDM.Name = "lblBSDM"
        Me.lblBSDM.Size = New System.Drawing.Size(141, 13)
        Me.lblBSDM.TabIndex = 33
        Me.lblBSDM.Text = "Baseline Start Dates Missing"
        Me.lblBSDM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBFDMPF
        '
        Me.lblBFDMPF.AutoSize = True
        Me.lblBFDMPF.BackColor = System.Drawing.Color.White
        Me.lblBFDMPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBFDMPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBFDMPF.Location = New System.Drawing.Point(237, 323)
        Me.lblBFDMPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblBFDMPF.Name = "lblBFDMPF"
        Me.lblBFDMPF.Size = New System.Drawing.Size(35, 15)
        Me.lblBFDMPF.TabIndex = 40
        Me.lblBFDMPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBFDM
        '
        Me.chkBFDM.AutoSize = True
        Me.chkBFDM.Location = New System.Drawing.Point(206, 323)
        Me.chkBFDM.Name = "chkBFDM"
        Me.chkBFDM.Size = New System.Drawing.Size(15, 14)
        Me.chkBFDM.TabIndex = 39
        Me.chkBFDM.UseVisualStyleBackColor = True
        '
        'lblBFDMValue
        '
        Me.lblBFDMValue.AutoSize = True
        Me.lblBFDMValue.BackColor = System.Drawing.Color.White
        Me.lblBFDMValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBFDMValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBFDMValue.Location = New System.Drawing.Point(155, 323)
        Me.lblBFDMValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblBFDMValue.Name = "lblBFDMValue"
        Me.lblBFDMValue.Size = New System.Drawing.Size(35, 15)
        Me.lblBFDMValue.TabIndex = 38
        Me.lblBFDMValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBFDM
        '
        Me.lblBFDM.AutoSize = True
        Me.lblBFDM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBFDM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblBFDM.Location = New System.Drawing.Point(5, 323)
        Me.lblBFDM.Name = "lblBFDM"
        Me.lblBFDM.Size = New System.Drawing.Size(144, 13)
        Me.lblBFDM.TabIndex = 37
        Me.lblBFDM.Text = "Baseline Finish Dates Missing"
        Me.lblBFDM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZDTPF
        '
        Me.lblZDTPF.AutoSize = True
        Me.lblZDTPF.BackColor = System.Drawing.Color.White
        Me.lblZDTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZDTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZDTPF.Location = New System.Drawing.Point(237, 346)
        Me.lblZDTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblZDTPF.Name = "lblZDTPF"
        Me.lblZDTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblZDTPF.TabIndex = 44
        Me.lblZDTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkZDT
        '
        Me.chkZDT.AutoSize = True
        Me.chkZDT.Location = New System.Drawing.Point(206, 346)
        Me.chkZDT.Name = "chkZDT"
        Me.chkZDT.Size = New System.Drawing.Size(15, 14)
        Me.chkZDT.TabIndex = 43
        Me.chkZDT.UseVisualStyleBackColor = True
        '
        'lblZDTValue
        '
        Me.lblZDTValue.AutoSize = True
        Me.lblZDTValue.BackColor = System.Drawing.Color.White
        Me.lblZDTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZDTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZDTValue.Location = New System.Drawing.Point(155, 346)
        Me.lblZDTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblZDTValue.Name = "lblZDTValue"
        Me.lblZDTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblZDTValue.TabIndex = 42
        Me.lblZDTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZDT
        '
        Me.lblZDT.AutoSize = True
        Me.lblZDT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZDT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblZDT.Location = New System.Drawing.Point(46, 346)
        Me.lblZDT.Name = "lblZDT"
        Me.lblZDT.Size = New System.Drawing.Size(103, 13)
        Me.lblZDT.TabIndex = 41
        Me.lblZDT.Text = "Zero Duration Tasks"
        Me.lblZDT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLDPF
        '
        Me.lblLDPF.AutoSize = True
        Me.lblLDPF.BackColor = System.Drawing.Color.White
        Me.lblLDPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLDPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDPF.Location = New System.Drawing.Point(237, 370)
        Me.lblLDPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLDPF.Name = "lblLDPF"
        Me.lblLDPF.Size = New System.Drawing.Size(35, 15)
        Me.lblLDPF.TabIndex = 48
        Me.lblLDPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLD
        '
        Me.chkLD.AutoSize = True
        Me.chkLD.Location = New System.Drawing.Point(206, 370)
        Me.chkLD.Name = "chkLD"
        Me.chkLD.Size = New System.Drawing.Size(15, 14)
        Me.chkLD.TabIndex = 47
        Me.chkLD.UseVisualStyleBackColor = True
        '
        'lblLDValue
        '
        Me.lblLDValue.AutoSize = True
        Me.lblLDValue.BackColor = System.Drawing.Color.White
        Me.lblLDValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLDValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDValue.Location = New System.Drawing.Point(155, 370)
        Me.lblLDValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLDValue.Name = "lblLDValue"
        Me.lblLDValue.Size = New System.Drawing.Size(35, 15)
        Me.lblLDValue.TabIndex = 46
        Me.lblLDValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLD
        '
        Me.lblLD.AutoSize = True
        Me.lblLD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLD.Location = New System.Drawing.Point(70, 370)
        Me.lblLD.Name = "lblLD"
        Me.lblLD.Size = New System.Drawing.Size(79, 13)
        Me.lblLD.TabIndex = 45
        Me.lblLD.Text = "Long Durations"
        Me.lblLD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSDPF
        '
        Me.lblSDPF.AutoSize = True
        Me.lblSDPF.BackColor = System.Drawing.Color.White
        Me.lblSDPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSDPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDPF.Location = New System.Drawing.Point(237, 393)
        Me.lblSDPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSDPF.Name = "lblSDPF"
        Me.lblSDPF.Size = New System.Drawing.Size(35, 15)
        Me.lblSDPF.TabIndex = 52
        Me.lblSDPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSD
        '
        Me.chkSD.AutoSize = True
        Me.chkSD.Location = New System.Drawing.Point(206, 393)
        Me.chkSD.Name = "chkSD"
        Me.chkSD.Size = New System.Drawing.Size(15, 14)
        Me.chkSD.TabIndex = 51
        Me.chkSD.UseVisualStyleBackColor = True
        '
        'lblSDValue
        '
        Me.lblSDValue.AutoSize = True
        Me.lblSDValue.BackColor = System.Drawing.Color.White
        Me.lblSDValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSDValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDValue.Location = New System.Drawing.Point(155, 393)
        Me.lblSDValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSDValue.Name = "lblSDValue"
        Me.lblSDValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSDValue.TabIndex = 50
        Me.lblSDValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSD
        '
        Me.lblSD.AutoSize = True
        Me.lblSD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSD.Location = New System.Drawing.Point(67, 393)
        Me.lblSD.Name = "lblSD"
        Me.lblSD.Size = New System.Drawing.Size(82, 13)
        Me.lblSD.TabIndex = 49
        Me.lblSD.Text = "Short Durations"
        Me.lblSD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMTPF
        '
        Me.lblMTPF.AutoSize = True
        Me.lblMTPF.BackColor = System.Drawing.Color.White
        Me.lblMTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTPF.Location = New System.Drawing.Point(237, 554)
        Me.lblMTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMTPF.Name = "lblMTPF"
        Me.lblMTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblMTPF.TabIndex = 80
        Me.lblMTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMT
        '
        Me.chkMT.AutoSize = True
        Me.chkMT.Location = New System.Drawing.Point(206, 554)
        Me.chkMT.Name = "chkMT"
        Me.chkMT.Size = New System.Drawing.Size(15, 14)
        Me.chkMT.TabIndex = 79
        Me.chkMT.UseVisualStyleBackColor = True
        '
        'lblMTValue
        '
        Me.lblMTValue.AutoSize = True
        Me.lblMTValue.BackColor = System.Drawing.Color.White
        Me.lblMTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTValue.Location = New System.Drawing.Point(155, 554)
        Me.lblMTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMTValue.Name = "lblMTValue"
        Me.lblMTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblMTValue.TabIndex = 78
        Me.lblMTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMT
        '
        Me.lblMT.AutoSize = True
        Me.lblMT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblMT.Location = New System.Drawing.Point(74, 554)
        Me.lblMT.Name = "lblMT"
        Me.lblMT.Size = New System.Drawing.Size(75, 13)
        Me.lblMT.TabIndex = 77
        Me.lblMT.Text = "Meeting Tasks"
        Me.lblMT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOTPF
        '
        Me.lblOTPF.AutoSize = True
        Me.lblOTPF.BackColor = System.Drawing.Color.White
        Me.lblOTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOTPF.Location = New System.Drawing.Point(237, 531)
        Me.lblOTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblOTPF.Name = "lblOTPF"
        Me.lblOTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblOTPF.TabIndex = 76
        Me.lblOTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkOT
        '
        Me.chkOT.AutoSize = True
        Me.chkOT.Location = New System.Drawing.Point(206, 531)
        Me.chkOT.Name = "chkOT"
        Me.chkOT.Size = New System.Drawing.Size(15, 14)
        Me.chkOT.TabIndex = 75
        Me.chkOT.UseVisualStyleBackColor = True
        '
        'lblOTValue
        '
        Me.lblOTValue.AutoSize = True
        Me.lblOTValue.BackColor = System.Drawing.Color.White
        Me.lblOTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOTValue.Location = New System.Drawing.Point(155, 531)
        Me.lblOTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblOTValue.Name = "lblOTValue"
        Me.lblOTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblOTValue.TabIndex = 74
        Me.lblOTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOT
        '
        Me.lblOT.AutoSize = True
        Me.lblOT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblOT.Location = New System.Drawing.Point(64, 531)
        Me.lblOT.Name = "lblOT"
        Me.lblOT.Size = New System.Drawing.Size(85, 13)
        Me.lblOT.TabIndex = 73
        Me.lblOT.Text = "Orphaned Tasks"
        Me.lblOT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSTRPF
        '
        Me.lblSTRPF.AutoSize = True
        Me.lblSTRPF.BackColor = System.Drawing.Color.White
        Me.lblSTRPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSTRPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTRPF.Location = New System.Drawing.Point(237, 507)
        Me.lblSTRPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSTRPF.Name = "lblSTRPF"
        Me.lblSTRPF.Size = New System.Drawing.Size(35, 15)
        Me.lblSTRPF.TabIndex = 72
        Me.lblSTRPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSTR
        '
        Me.chkSTR.AutoSize = True
        Me.chkSTR.Location = New System.Drawing.Point(206, 507)
        Me.chkSTR.Name = "chkSTR"
        Me.chkSTR.Size = New System.Drawing.Size(15, 14)
        Me.chkSTR.TabIndex = 71
        Me.chkSTR.UseVisualStyleBackColor = True
        '
        'lblSTRValue
        '
        Me.lblSTRValue.AutoSize = True
        Me.lblSTRValue.BackColor = System.Drawing.Color.White
        Me.lblSTRValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSTRValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTRValue.Location = New System.Drawing.Point(155, 507)
        Me.lblSTRValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSTRValue.Name = "lblSTRValue"
        Me.lblSTRValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSTRValue.TabIndex = 70
        Me.lblSTRValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSTR
        '
        Me.lblSTR.AutoSize = True
        Me.lblSTR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTR.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSTR.Location = New System.Drawing.Point(20, 507)
        Me.lblSTR.Name = "lblSTR"
        Me.lblSTR.Size = New System.Drawing.Size(129, 13)
        Me.lblSTR.TabIndex = 69
        Me.lblSTR.Text = "Summary Task Resources"
        Me.lblSTR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNARPF
        '
        Me.lblNARPF.AutoSize = True
        Me.lblNARPF.BackColor = System.Drawing.Color.White
        Me.lblNARPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNARPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNARPF.Location = New System.Drawing.Point(237, 484)
        Me.lblNARPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblNARPF.Name = "lblNARPF"
        Me.lblNARPF.Size = New System.Drawing.Size(35, 15)
        Me.lblNARPF.TabIndex = 68
        Me.lblNARPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkNAR
        '
        Me.chkNAR.AutoSize = True
        Me.chkNAR.Location = New System.Drawing.Point(206, 484)
        Me.chkNAR.Name = "chkNAR"
        Me.chkNAR.Size = New System.Drawing.Size(15, 14)
        Me.chkNAR.TabIndex = 67
        Me.chkNAR.UseVisualStyleBackColor = True
        '
        'lblNARValue
        '
        Me.lblNARValue.AutoSize = True
        Me.lblNARValue.BackColor = System.Drawing.Color.White
        Me.lblNARValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNARValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNARValue.Location = New System.Drawing.Point(155, 484)
        Me.lblNARValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblNARValue.Name = "lblNARValue"
        Me.lblNARValue.Size = New System.Drawing.Size(35, 15)
        Me.lblNARValue.TabIndex = 66
        Me.lblNARValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNAR
        '
        Me.lblNAR.AutoSize = True
        Me.lblNAR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNAR.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNAR.Location = New System.Drawing.Point(35, 484)
        Me.lblNAR.Name = "lblNAR"
        Me.lblNAR.Size = New System.Drawing.Size(114, 13)
        Me.lblNAR.TabIndex = 65
        Me.lblNAR.Text = "No Assigned Resource"
        Me.lblNAR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLSTPF
        '
        Me.lblLSTPF.AutoSize = True
        Me.lblLSTPF.BackColor = System.Drawing.Color.White
        Me.lblLSTPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLSTPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLSTPF.Location = New System.Drawing.Point(237, 461)
        Me.lblLSTPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLSTPF.Name = "lblLSTPF"
        Me.lblLSTPF.Size = New System.Drawing.Size(35, 15)
        Me.lblLSTPF.TabIndex = 64
        Me.lblLSTPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLST
        '
        Me.chkLST.AutoSize = True
        Me.chkLST.Location = New System.Drawing.Point(206, 461)
        Me.chkLST.Name = "chkLST"
        Me.chkLST.Size = New System.Drawing.Size(15, 14)
        Me.chkLST.TabIndex = 63
        Me.chkLST.UseVisualStyleBackColor = True
        '
        'lblLSTValue
        '
        Me.lblLSTValue.AutoSize = True
        Me.lblLSTValue.BackColor = System.Drawing.Color.White
        Me.lblLSTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLSTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLSTValue.Location = New System.Drawing.Point(155, 461)
        Me.lblLSTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLSTValue.Name = "lblLSTValue"
        Me.lblLSTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblLSTValue.TabIndex = 62
        Me.lblLSTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLST
        '
        Me.lblLST.AutoSize = True
        Me.lblLST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLST.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLST.Location = New System.Drawing.Point(27, 461)
        Me.lblLST.Name = "lblLST"
        Me.lblLST.Size = New System.Drawing.Size(122, 13)
        Me.lblLST.TabIndex = 61
        Me.lblLST.Text = "Links on Summary Tasks"
        Me.lblLST.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUDPF
        '
        Me.lblUDPF.AutoSize = True
        Me.lblUDPF.BackColor = System.Drawing.Color.White
        Me.lblUDPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUDPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUDPF.Location = New System.Drawing.Point(237, 439)
        Me.lblUDPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblUDPF.Name = "lblUDPF"
        Me.lblUDPF.Size = New System.Drawing.Size(35, 15)
        Me.lblUDPF.TabIndex = 60
        Me.lblUDPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUD
        '
        Me.chkUD.AutoSize = True
        Me.chkUD.Location = New System.Drawing.Point(206, 439)
        Me.chkUD.Name = "chkUD"
        Me.chkUD.Size = New System.Drawing.Size(15, 14)
        Me.chkUD.TabIndex = 59
        Me.chkUD.UseVisualStyleBackColor = True
        '
        'lblUDValue
        '
        Me.lblUDValue.AutoSize = True
        Me.lblUDValue.BackColor = System.Drawing.Color.White
        Me.lblUDValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUDValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUDValue.Location = New System.Drawing.Point(155, 439)
        Me.lblUDValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblUDValue.Name = "lblUDValue"
        Me.lblUDValue.Size = New System.Drawing.Size(35, 15)
        Me.lblUDValue.TabIndex = 58
        Me.lblUDValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUD
        '
        Me.lblUD.AutoSize = True
        Me.lblUD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblUD.Location = New System.Drawing.Point(21, 439)
        Me.lblUD.Name = "lblUD"
        Me.lblUD.Size = New System.Drawing.Size(128, 13)
        Me.lblUD.TabIndex = 57
        Me.lblUD.Text = "Undocumented Deadlines"
        Me.lblUD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUCPF
        '
        Me.lblUCPF.AutoSize = True
        Me.lblUCPF.BackColor = System.Drawing.Color.White
        Me.lblUCPF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUCPF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUCPF.Location = New System.Drawing.Point(237, 417)
        Me.lblUCPF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblUCPF.Name = "lblUCPF"
        Me.lblUCPF.Size = New System.Drawing.Size(35, 15)
        Me.lblUCPF.TabIndex = 56
        Me.lblUCPF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUC
        '
        Me.chkUC.AutoSize = True
        Me.chkUC.Location = New System.Drawing.Point(206, 417)
        Me.chkUC.Name = "chkUC"
        Me.chkUC.Size = New System.Drawing.Size(15, 14)
        Me.chkUC.TabIndex = 55
        Me.chkUC.UseVisualStyleBackColor = True
        '
        'lblUCValue
        '
        Me.lblUCValue.AutoSize = True
        Me.lblUCValue.BackColor = System.Drawing.Color.White
        Me.lblUCValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUCValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUCValue.Location = New System.Drawing.Point(155, 417)
        Me.lblUCValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblUCValue.Name = "lblUCValue"
        Me.lblUCValue.Size = New System.Drawing.Size(35, 15)
        Me.lblUCValue.TabIndex = 54
        Me.lblUCValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUC
        '
        Me.lblUC.AutoSize = True
        Me.lblUC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUC.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblUC.Location = New System.Drawing.Point(12, 417)
        Me.lblUC.Name = "lblUC"
        Me.lblUC.Size = New System.Drawing.Size(137, 13)
        Me.lblUC.TabIndex = 53
        Me.lblUC.Text = "Undocumented Constraints"
        Me.lblUC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLagsPoints
        '
        Me.lblLagsPoints.AutoSize = True
        Me.lblLagsPoints.BackColor = System.Drawing.Color.White
        Me.lblLagsPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLagsPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLagsPoints.Location = New System.Drawing.Point(528, 370)
        Me.lblLagsPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLagsPoints.Name = "lblLagsPoints"
        Me.lblLagsPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblLagsPoints.TabIndex = 100
        Me.lblLagsPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLags
        '
        Me.chkLags.AutoSize = True
        Me.chkLags.Location = New System.Drawing.Point(497, 370)
        Me.chkLags.Name = "chkLags"
        Me.chkLags.Size = New System.Drawing.Size(15, 14)
        Me.chkLags.TabIndex = 99
        Me.chkLags.UseVisualStyleBackColor = True
        '
        'lblLagsValue
        '
        Me.lblLagsValue.AutoSize = True
        Me.lblLagsValue.BackColor = System.Drawing.Color.White
        Me.lblLagsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLagsValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLagsValue.Location = New System.Drawing.Point(446, 370)
        Me.lblLagsValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLagsValue.Name = "lblLagsValue"
        Me.lblLagsValue.Size = New System.Drawing.Size(35, 15)
        Me.lblLagsValue.TabIndex = 98
        Me.lblLagsValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLags
        '
        Me.lblLags.AutoSize = True
        Me.lblLags.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLags.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLags.Location = New System.Drawing.Point(411, 370)
        Me.lblLags.Name = "lblLags"
        Me.lblLags.Size = New System.Drawing.Size(29, 13)
        Me.lblLags.TabIndex = 97
        Me.lblLags.Text = "Lags"
        Me.lblLags.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLeadsPoints
        '
        Me.lblLeadsPoints.AutoSize = True
        Me.lblLeadsPoints.BackColor = System.Drawing.Color.White
        Me.lblLeadsPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLeadsPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeadsPoints.Location = New System.Drawing.Point(528, 346)
        Me.lblLeadsPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLeadsPoints.Name = "lblLeadsPoints"
        Me.lblLeadsPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblLeadsPoints.TabIndex = 96
        Me.lblLeadsPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLeads
        '
        Me.chkLeads.AutoSize = True
        Me.chkLeads.Location = New System.Drawing.Point(497, 346)
        Me.chkLeads.Name = "chkLeads"
        Me.chkLeads.Size = New System.Drawing.Size(15, 14)
        Me.chkLeads.TabIndex = 95
        Me.chkLeads.UseVisualStyleBackColor = True
        '
        'lblLeadsValue
        '
        Me.lblLeadsValue.AutoSize = True
        Me.lblLeadsValue.BackColor = System.Drawing.Color.White
        Me.lblLeadsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLeadsValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeadsValue.Location = New System.Drawing.Point(446, 346)
        Me.lblLeadsValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblLeadsValue.Name = "lblLeadsValue"
        Me.lblLeadsValue.Size = New System.Drawing.Size(35, 15)
        Me.lblLeadsValue.TabIndex = 94
        Me.lblLeadsValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLeads
        '
        Me.lblLeads.AutoSize = True
        Me.lblLeads.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeads.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLeads.Location = New System.Drawing.Point(405, 346)
        Me.lblLeads.Name = "lblLeads"
        Me.lblLeads.Size = New System.Drawing.Size(35, 13)
        Me.lblLeads.TabIndex = 93
        Me.lblLeads.Text = "Leads"
        Me.lblLeads.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFFLPoints
        '
        Me.lblFFLPoints.AutoSize = True
        Me.lblFFLPoints.BackColor = System.Drawing.Color.White
        Me.lblFFLPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFFLPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFFLPoints.Location = New System.Drawing.Point(528, 323)
        Me.lblFFLPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFFLPoints.Name = "lblFFLPoints"
        Me.lblFFLPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFFLPoints.TabIndex = 92
        Me.lblFFLPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFFL
        '
        Me.chkFFL.AutoSize = True
        Me.chkFFL.Location = New System.Drawing.Point(497, 323)
        Me.chkFFL.Name = "chkFFL"
        Me.chkFFL.Size = New System.Drawing.Size(15, 14)
        Me.chkFFL.TabIndex = 91
        Me.chkFFL.UseVisualStyleBackColor = True
        '
        'lblFFLValue
        '
        Me.lblFFLValue.AutoSize = True
        Me.lblFFLValue.BackColor = System.Drawing.Color.White
        Me.lblFFLValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFFLValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFFLValue.Location = New System.Drawing.Point(446, 323)
        Me.lblFFLValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFFLValue.Name = "lblFFLValue"
        Me.lblFFLValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFFLValue.TabIndex = 90
        Me.lblFFLValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFFL
        '
        Me.lblFFL.AutoSize = True
        Me.lblFFL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFFL.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFFL.Location = New System.Drawing.Point(337, 323)
        Me.lblFFL.Name = "lblFFL"
        Me.lblFFL.Size = New System.Drawing.Size(103, 13)
        Me.lblFFL.TabIndex = 89
        Me.lblFFL.Text = "Finish to Finish Links"
        Me.lblFFL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSFLPoints
        '
        Me.lblSFLPoints.AutoSize = True
        Me.lblSFLPoints.BackColor = System.Drawing.Color.White
        Me.lblSFLPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSFLPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSFLPoints.Location = New System.Drawing.Point(528, 300)
        Me.lblSFLPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSFLPoints.Name = "lblSFLPoints"
        Me.lblSFLPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSFLPoints.TabIndex = 88
        Me.lblSFLPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSFL
        '
        Me.chkSFL.AutoSize = True
        Me.chkSFL.Location = New System.Drawing.Point(497, 300)
        Me.chkSFL.Name = "chkSFL"
        Me.chkSFL.Size = New System.Drawing.Size(15, 14)
        Me.chkSFL.TabIndex = 87
        Me.chkSFL.UseVisualStyleBackColor = True
        '
        'lblSFLValue
        '
        Me.lblSFLValue.AutoSize = True
        Me.lblSFLValue.BackColor = System.Drawing.Color.White
        Me.lblSFLValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSFLValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSFLValue.Location = New System.Drawing.Point(446, 300)
        Me.lblSFLValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSFLValue.Name = "lblSFLValue"
        Me.lblSFLValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSFLValue.TabIndex = 86
        Me.lblSFLValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSFL
        '
        Me.lblSFL.AutoSize = True
        Me.lblSFL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSFL.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSFL.Location = New System.Drawing.Point(340, 300)
        Me.lblSFL.Name = "lblSFL"
        Me.lblSFL.Size = New System.Drawing.Size(100, 13)
        Me.lblSFL.TabIndex = 85
        Me.lblSFL.Text = "Start to Finish Links"
        Me.lblSFL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSSLPoints
        '
        Me.lblSSLPoints.AutoSize = True
        Me.lblSSLPoints.BackColor = System.Drawing.Color.White
        Me.lblSSLPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSSLPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSLPoints.Location = New System.Drawing.Point(528, 278)
        Me.lblSSLPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSSLPoints.Name = "lblSSLPoints"
        Me.lblSSLPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSSLPoints.TabIndex = 84
        Me.lblSSLPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSSL
        '
        Me.chkSSL.AutoSize = True
        Me.chkSSL.Location = New System.Drawing.Point(497, 278)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Size = New System.Drawing.Size(15, 14)
        Me.chkSSL.TabIndex = 83
        Me.chkSSL.UseVisualStyleBackColor = True
        '
        'lblSSLValue
        '
        Me.lblSSLValue.AutoSize = True
        Me.lblSSLValue.BackColor = System.Drawing.Color.White
        Me.lblSSLValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSSLValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSLValue.Location = New System.Drawing.Point(446, 278)
        Me.lblSSLValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSSLValue.Name = "lblSSLValue"
        Me.lblSSLValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSSLValue.TabIndex = 82
        Me.lblSSLValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSSL
        '
        Me.lblSSL.AutoSize = True
        Me.lblSSL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSL.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSSL.Location = New System.Drawing.Point(343, 278)
        Me.lblSSL.Name = "lblSSL"
        Me.lblSSL.Size = New System.Drawing.Size(97, 13)
        Me.lblSSL.TabIndex = 81
        Me.lblSSL.Text = "Start to Start Links"
        Me.lblSSL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFAFPoints
        '
        Me.lblFAFPoints.AutoSize = True
        Me.lblFAFPoints.BackColor = System.Drawing.Color.White
        Me.lblFAFPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFAFPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAFPoints.Location = New System.Drawing.Point(833, 463)
        Me.lblFAFPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFAFPoints.Name = "lblFAFPoints"
        Me.lblFAFPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFAFPoints.TabIndex = 120
        Me.lblFAFPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFAF
        '
        Me.chkFAF.AutoSize = True
        Me.chkFAF.Location = New System.Drawing.Point(802, 463)
        Me.chkFAF.Name = "chkFAF"
        Me.chkFAF.Size = New System.Drawing.Size(15, 14)
        Me.chkFAF.TabIndex = 119
        Me.chkFAF.UseVisualStyleBackColor = True
        '
        'lblFAFValue
        '
        Me.lblFAFValue.AutoSize = True
        Me.lblFAFValue.BackColor = System.Drawing.Color.White
        Me.lblFAFValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFAFValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAFValue.Location = New System.Drawing.Point(751, 463)
        Me.lblFAFValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFAFValue.Name = "lblFAFValue"
        Me.lblFAFValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFAFValue.TabIndex = 118
        Me.lblFAFValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFAF
        '
        Me.lblFAF.AutoSize = True
        Me.lblFAF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAF.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFAF.Location = New System.Drawing.Point(632, 463)
        Me.lblFAF.Name = "lblFAF"
        Me.lblFAF.Size = New System.Drawing.Size(113, 13)
        Me.lblFAF.TabIndex = 117
        Me.lblFAF.Text = "Future Actual Finishes"
        Me.lblFAF.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFASPoints
        '
        Me.lblFASPoints.AutoSize = True
        Me.lblFASPoints.BackColor = System.Drawing.Color.White
        Me.lblFASPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFASPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFASPoints.Location = New System.Drawing.Point(833, 439)
        Me.lblFASPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFASPoints.Name = "lblFASPoints"
        Me.lblFASPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFASPoints.TabIndex = 116
        Me.lblFASPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFAS
        '
        Me.chkFAS.AutoSize = True
        Me.chkFAS.Location = New System.Drawing.Point(802, 439)
        Me.chkFAS.Name = "chkFAS"
        Me.chkFAS.Size = New System.Drawing.Size(15, 14)
        Me.chkFAS.TabIndex = 115
        Me.chkFAS.UseVisualStyleBackColor = True
        '
        'lblFASValue
        '
        Me.lblFASValue.AutoSize = True
        Me.lblFASValue.BackColor = System.Drawing.Color.White
        Me.lblFASValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFASValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFASValue.Location = New System.Drawing.Point(751, 439)
        Me.lblFASValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFASValue.Name = "lblFASValue"
        Me.lblFASValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFASValue.TabIndex = 114
        Me.lblFASValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFAS
        '
        Me.lblFAS.AutoSize = True
        Me.lblFAS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFAS.Location = New System.Drawing.Point(641, 439)
        Me.lblFAS.Name = "lblFAS"
        Me.lblFAS.Size = New System.Drawing.Size(104, 13)
        Me.lblFAS.TabIndex = 113
        Me.lblFAS.Text = "Future Actual Starts"
        Me.lblFAS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSHFPoints
        '
        Me.lblSHFPoints.AutoSize = True
        Me.lblSHFPoints.BackColor = System.Drawing.Color.White
        Me.lblSHFPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSHFPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHFPoints.Location = New System.Drawing.Point(833, 416)
        Me.lblSHFPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSHFPoints.Name = "lblSHFPoints"
        Me.lblSHFPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSHFPoints.TabIndex = 112
        Me.lblSHFPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSHF
        '
        Me.chkSHF.AutoSize = True
        Me.chkSHF.Location = New System.Drawing.Point(802, 416)
        Me.chkSHF.Name = "chkSHF"
        Me.chkSHF.Size = New System.Drawing.Size(15, 14)
        Me.chkSHF.TabIndex = 111
        Me.chkSHF.UseVisualStyleBackColor = True
        '
        'lblSHFValue
        '
        Me.lblSHFValue.AutoSize = True
        Me.lblSHFValue.BackColor = System.Drawing.Color.White
        Me.lblSHFValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSHFValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHFValue.Location = New System.Drawing.Point(751, 416)
        Me.lblSHFValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSHFValue.Name = "lblSHFValue"
        Me.lblSHFValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSHFValue.TabIndex = 110
        Me.lblSHFValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSHF
        '
        Me.lblSHF.AutoSize = True
        Me.lblSHF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHF.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSHF.Location = New System.Drawing.Point(636, 416)
        Me.lblSHF.Name = "lblSHF"
        Me.lblSHF.Size = New System.Drawing.Size(109, 13)
        Me.lblSHF.TabIndex = 109
        Me.lblSHF.Text = "Should Have Finished"
        Me.lblSHF.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSHSPoints
        '
        Me.lblSHSPoints.AutoSize = True
        Me.lblSHSPoints.BackColor = System.Drawing.Color.White
        Me.lblSHSPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSHSPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHSPoints.Location = New System.Drawing.Point(833, 393)
        Me.lblSHSPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSHSPoints.Name = "lblSHSPoints"
        Me.lblSHSPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSHSPoints.TabIndex = 108
        Me.lblSHSPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSHS
        '
        Me.chkSHS.AutoSize = True
        Me.chkSHS.Location = New System.Drawing.Point(802, 393)
        Me.chkSHS.Name = "chkSHS"
        Me.chkSHS.Size = New System.Drawing.Size(15, 14)
        Me.chkSHS.TabIndex = 107
        Me.chkSHS.UseVisualStyleBackColor = True
        '
        'lblSHSValue
        '
        Me.lblSHSValue.AutoSize = True
        Me.lblSHSValue.BackColor = System.Drawing.Color.White
        Me.lblSHSValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSHSValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHSValue.Location = New System.Drawing.Point(751, 393)
        Me.lblSHSValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSHSValue.Name = "lblSHSValue"
        Me.lblSHSValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSHSValue.TabIndex = 106
        Me.lblSHSValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSHS
        '
        Me.lblSHS.AutoSize = True
        Me.lblSHS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSHS.Location = New System.Drawing.Point(639, 393)
        Me.lblSHS.Name = "lblSHS"
        Me.lblSHS.Size = New System.Drawing.Size(106, 13)
        Me.lblSHS.TabIndex = 105
        Me.lblSHS.Text = "Should Have Started"
        Me.lblSHS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPFVPoints
        '
        Me.lblPFVPoints.AutoSize = True
        Me.lblPFVPoints.BackColor = System.Drawing.Color.White
        Me.lblPFVPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFVPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFVPoints.Location = New System.Drawing.Point(833, 278)
        Me.lblPFVPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPFVPoints.Name = "lblPFVPoints"
        Me.lblPFVPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblPFVPoints.TabIndex = 104
        Me.lblPFVPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPFV
        '
        Me.chkPFV.AutoSize = True
        Me.chkPFV.Location = New System.Drawing.Point(802, 278)
        Me.chkPFV.Name = "chkPFV"
        Me.chkPFV.Size = New System.Drawing.Size(15, 14)
        Me.chkPFV.TabIndex = 103
        Me.chkPFV.UseVisualStyleBackColor = True
        '
        'lblPFVValue
        '
        Me.lblPFVValue.AutoSize = True
        Me.lblPFVValue.BackColor = System.Drawing.Color.White
        Me.lblPFVValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFVValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFVValue.Location = New System.Drawing.Point(751, 278)
        Me.lblPFVValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblPFVValue.Name = "lblPFVValue"
        Me.lblPFVValue.Size = New System.Drawing.Size(35, 15)
        Me.lblPFVValue.TabIndex = 102
        Me.lblPFVValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPFV
        '
        Me.lblPFV.AutoSize = True
        Me.lblPFV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFV.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPFV.Location = New System.Drawing.Point(662, 278)
        Me.lblPFV.Name = "lblPFV"
        Me.lblPFV.Size = New System.Drawing.Size(83, 13)
        Me.lblPFV.TabIndex = 101
        Me.lblPFV.Text = "Finish Variances"
        Me.lblPFV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSTPoints
        '
        Me.lblSTPoints.AutoSize = True
        Me.lblSTPoints.BackColor = System.Drawing.Color.White
        Me.lblSTPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSTPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTPoints.Location = New System.Drawing.Point(528, 484)
        Me.lblSTPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSTPoints.Name = "lblSTPoints"
        Me.lblSTPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSTPoints.TabIndex = 140
        Me.lblSTPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkST
        '
        Me.chkST.AutoSize = True
        Me.chkST.Location = New System.Drawing.Point(497, 484)
        Me.chkST.Name = "chkST"
        Me.chkST.Size = New System.Drawing.Size(15, 14)
        Me.chkST.TabIndex = 139
        Me.chkST.UseVisualStyleBackColor = True
        '
        'lblSTValue
        '
        Me.lblSTValue.AutoSize = True
        Me.lblSTValue.BackColor = System.Drawing.Color.White
        Me.lblSTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTValue.Location = New System.Drawing.Point(446, 484)
        Me.lblSTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSTValue.Name = "lblSTValue"
        Me.lblSTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSTValue.TabIndex = 138
        Me.lblSTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblST
        '
        Me.lblST.AutoSize = True
        Me.lblST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblST.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblST.Location = New System.Drawing.Point(379, 484)
        Me.lblST.Name = "lblST"
        Me.lblST.Size = New System.Drawing.Size(61, 13)
        Me.lblST.TabIndex = 137
        Me.lblST.Text = "Start Tasks"
        Me.lblST.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFNLTPoints
        '
        Me.lblFNLTPoints.AutoSize = True
        Me.lblFNLTPoints.BackColor = System.Drawing.Color.White
        Me.lblFNLTPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFNLTPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFNLTPoints.Location = New System.Drawing.Point(528, 461)
        Me.lblFNLTPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFNLTPoints.Name = "lblFNLTPoints"
        Me.lblFNLTPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFNLTPoints.TabIndex = 136
        Me.lblFNLTPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFNLT
        '
        Me.chkFNLT.AutoSize = True
        Me.chkFNLT.Location = New System.Drawing.Point(497, 461)
        Me.chkFNLT.Name = "chkFNLT"
        Me.chkFNLT.Size = New System.Drawing.Size(15, 14)
        Me.chkFNLT.TabIndex = 135
        Me.chkFNLT.UseVisualStyleBackColor = True
        '
        'lblFNLTValue
        '
        Me.lblFNLTValue.AutoSize = True
        Me.lblFNLTValue.BackColor = System.Drawing.Color.White
        Me.lblFNLTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFNLTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFNLTValue.Location = New System.Drawing.Point(446, 461)
        Me.lblFNLTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFNLTValue.Name = "lblFNLTValue"
        Me.lblFNLTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFNLTValue.TabIndex = 134
        Me.lblFNLTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFNLT
        '
        Me.lblFNLT.AutoSize = True
        Me.lblFNLT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFNLT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFNLT.Location = New System.Drawing.Point(330, 462)
        Me.lblFNLT.Name = "lblFNLT"
        Me.lblFNLT.Size = New System.Drawing.Size(110, 13)
        Me.lblFNLT.TabIndex = 133
        Me.lblFNLT.Text = "Finish No Later Thans"
        Me.lblFNLT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSNLTPoints
        '
        Me.lblSNLTPoints.AutoSize = True
        Me.lblSNLTPoints.BackColor = System.Drawing.Color.White
        Me.lblSNLTPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNLTPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNLTPoints.Location = New System.Drawing.Point(528, 438)
        Me.lblSNLTPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSNLTPoints.Name = "lblSNLTPoints"
        Me.lblSNLTPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblSNLTPoints.TabIndex = 132
        Me.lblSNLTPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSNLT
        '
        Me.chkSNLT.AutoSize = True
        Me.chkSNLT.Location = New System.Drawing.Point(497, 438)
        Me.chkSNLT.Name = "chkSNLT"
        Me.chkSNLT.Size = New System.Drawing.Size(15, 14)
        Me.chkSNLT.TabIndex = 131
        Me.chkSNLT.UseVisualStyleBackColor = True
        '
        'lblSNLTValue
        '
        Me.lblSNLTValue.AutoSize = True
        Me.lblSNLTValue.BackColor = System.Drawing.Color.White
        Me.lblSNLTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSNLTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNLTValue.Location = New System.Drawing.Point(446, 438)
        Me.lblSNLTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblSNLTValue.Name = "lblSNLTValue"
        Me.lblSNLTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblSNLTValue.TabIndex = 130
        Me.lblSNLTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSNLT
        '
        Me.lblSNLT.AutoSize = True
        Me.lblSNLT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNLT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSNLT.Location = New System.Drawing.Point(333, 438)
        Me.lblSNLT.Name = "lblSNLT"
        Me.lblSNLT.Size = New System.Drawing.Size(107, 13)
        Me.lblSNLT.TabIndex = 129
        Me.lblSNLT.Text = "Start No Later Thans"
        Me.lblSNLT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMFOPoints
        '
        Me.lblMFOPoints.AutoSize = True
        Me.lblMFOPoints.BackColor = System.Drawing.Color.White
        Me.lblMFOPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMFOPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFOPoints.Location = New System.Drawing.Point(528, 415)
        Me.lblMFOPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMFOPoints.Name = "lblMFOPoints"
        Me.lblMFOPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblMFOPoints.TabIndex = 128
        Me.lblMFOPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMFO
        '
        Me.chkMFO.AutoSize = True
        Me.chkMFO.Location = New System.Drawing.Point(497, 415)
        Me.chkMFO.Name = "chkMFO"
        Me.chkMFO.Size = New System.Drawing.Size(15, 14)
        Me.chkMFO.TabIndex = 127
        Me.chkMFO.UseVisualStyleBackColor = True
        '
        'lblMFOValue
        '
        Me.lblMFOValue.AutoSize = True
        Me.lblMFOValue.BackColor = System.Drawing.Color.White
        Me.lblMFOValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMFOValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFOValue.Location = New System.Drawing.Point(446, 415)
        Me.lblMFOValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMFOValue.Name = "lblMFOValue"
        Me.lblMFOValue.Size = New System.Drawing.Size(35, 15)
        Me.lblMFOValue.TabIndex = 126
        Me.lblMFOValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMFO
        '
        Me.lblMFO.AutoSize = True
        Me.lblMFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblMFO.Location = New System.Drawing.Point(358, 415)
        Me.lblMFO.Name = "lblMFO"
        Me.lblMFO.Size = New System.Drawing.Size(82, 13)
        Me.lblMFO.TabIndex = 125
        Me.lblMFO.Text = "Must Finish Ons"
        Me.lblMFO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMSOPoints
        '
        Me.lblMSOPoints.AutoSize = True
        Me.lblMSOPoints.BackColor = System.Drawing.Color.White
        Me.lblMSOPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMSOPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSOPoints.Location = New System.Drawing.Point(528, 393)
        Me.lblMSOPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMSOPoints.Name = "lblMSOPoints"
        Me.lblMSOPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblMSOPoints.TabIndex = 124
        Me.lblMSOPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMSO
        '
        Me.chkMSO.AutoSize = True
        Me.chkMSO.Location = New System.Drawing.Point(497, 393)
        Me.chkMSO.Name = "chkMSO"
        Me.chkMSO.Size = New System.Drawing.Size(15, 14)
        Me.chkMSO.TabIndex = 123
        Me.chkMSO.UseVisualStyleBackColor = True
        '
        'lblMSOValue
        '
        Me.lblMSOValue.AutoSize = True
        Me.lblMSOValue.BackColor = System.Drawing.Color.White
        Me.lblMSOValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMSOValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSOValue.Location = New System.Drawing.Point(446, 393)
        Me.lblMSOValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMSOValue.Name = "lblMSOValue"
        Me.lblMSOValue.Size = New System.Drawing.Size(35, 15)
        Me.lblMSOValue.TabIndex = 122
        Me.lblMSOValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMSO
        '
        Me.lblMSO.AutoSize = True
        Me.lblMSO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblMSO.Location = New System.Drawing.Point(361, 393)
        Me.lblMSO.Name = "lblMSO"
        Me.lblMSO.Size = New System.Drawing.Size(79, 13)
        Me.lblMSO.TabIndex = 121
        Me.lblMSO.Text = "Must Start Ons"
        Me.lblMSO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRLTPoints
        '
        Me.lblRLTPoints.AutoSize = True
        Me.lblRLTPoints.BackColor = System.Drawing.Color.White
        Me.lblRLTPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLTPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLTPoints.Location = New System.Drawing.Point(528, 531)
        Me.lblRLTPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblRLTPoints.Name = "lblRLTPoints"
        Me.lblRLTPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblRLTPoints.TabIndex = 148
        Me.lblRLTPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRLT
        '
        Me.chkRLT.AutoSize = True
        Me.chkRLT.Location = New System.Drawing.Point(497, 531)
        Me.chkRLT.Name = "chkRLT"
        Me.chkRLT.Size = New System.Drawing.Size(15, 14)
        Me.chkRLT.TabIndex = 147
        Me.chkRLT.UseVisualStyleBackColor = True
        '
        'lblRLTValue
        '
        Me.lblRLTValue.AutoSize = True
        Me.lblRLTValue.BackColor = System.Drawing.Color.White
        Me.lblRLTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLTValue.Location = New System.Drawing.Point(446, 531)
        Me.lblRLTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblRLTValue.Name = "lblRLTValue"
        Me.lblRLTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblRLTValue.TabIndex = 146
        Me.lblRLTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRLT
        '
        Me.lblRLT.AutoSize = True
        Me.lblRLT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblRLT.Location = New System.Drawing.Point(326, 531)
        Me.lblRLT.Name = "lblRLT"
        Me.lblRLT.Size = New System.Drawing.Size(114, 13)
        Me.lblRLT.TabIndex = 145
        Me.lblRLT.Text = "Ratio of Links to Tasks"
        Me.lblRLT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFTPoints
        '
        Me.lblFTPoints.AutoSize = True
        Me.lblFTPoints.BackColor = System.Drawing.Color.White
        Me.lblFTPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFTPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFTPoints.Location = New System.Drawing.Point(528, 507)
        Me.lblFTPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFTPoints.Name = "lblFTPoints"
        Me.lblFTPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblFTPoints.TabIndex = 144
        Me.lblFTPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFT
        '
        Me.chkFT.AutoSize = True
        Me.chkFT.Location = New System.Drawing.Point(497, 507)
        Me.chkFT.Name = "chkFT"
        Me.chkFT.Size = New System.Drawing.Size(15, 14)
        Me.chkFT.TabIndex = 143
        Me.chkFT.UseVisualStyleBackColor = True
        '
        'lblFTValue
        '
        Me.lblFTValue.AutoSize = True
        Me.lblFTValue.BackColor = System.Drawing.Color.White
        Me.lblFTValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFTValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFTValue.Location = New System.Drawing.Point(446, 507)
        Me.lblFTValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblFTValue.Name = "lblFTValue"
        Me.lblFTValue.Size = New System.Drawing.Size(35, 15)
        Me.lblFTValue.TabIndex = 142
        Me.lblFTValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFT
        '
        Me.lblFT.AutoSize = True
        Me.lblFT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFT.Location = New System.Drawing.Point(376, 507)
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Size = New System.Drawing.Size(64, 13)
        Me.lblFT.TabIndex = 141
        Me.lblFT.Text = "Finish Tasks"
        Me.lblFT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMMPoints
        '
        Me.lblMMPoints.AutoSize = True
        Me.lblMMPoints.BackColor = System.Drawing.Color.White
        Me.lblMMPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMMPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMPoints.Location = New System.Drawing.Point(833, 300)
        Me.lblMMPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMMPoints.Name = "lblMMPoints"
        Me.lblMMPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblMMPoints.TabIndex = 152
        Me.lblMMPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMM
        '
        Me.chkMM.AutoSize = True
        Me.chkMM.Location = New System.Drawing.Point(802, 300)
        Me.chkMM.Name = "chkMM"
        Me.chkMM.Size = New System.Drawing.Size(15, 14)
        Me.chkMM.TabIndex = 151
        Me.chkMM.UseVisualStyleBackColor = True
        '
        'lblMMValue
        '
        Me.lblMMValue.AutoSize = True
        Me.lblMMValue.BackColor = System.Drawing.Color.White
        Me.lblMMValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMMValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMValue.Location = New System.Drawing.Point(751, 300)
        Me.lblMMValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblMMValue.Name = "lblMMValue"
        Me.lblMMValue.Size = New System.Drawing.Size(35, 15)
        Me.lblMMValue.TabIndex = 150
        Me.lblMMValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMM
        '
        Me.lblMM.AutoSize = True
        Me.lblMM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblMM.Location = New System.Drawing.Point(653, 300)
        Me.lblMM.Name = "lblMM"
        Me.lblMM.Size = New System.Drawing.Size(92, 13)
        Me.lblMM.TabIndex = 149
        Me.lblMM.Text = "Missed Milestones"
        Me.lblMM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(679, 504)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(134, 20)
        Me.Label85.TabIndex = 153
        Me.Label85.Text = "Earned Value"
        '
        'lblSPIValue
        '
        Me.lblSPIValue.AutoSize = True
        Me.lblSPIValue.BackColor = System.Drawing.Color.White
        Me.lblSPIValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPIValue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPIValue.Location = New System.Drawing.Point(808, 531)
        Me.lblSPIValue.MinimumSize = New System.Drawing.Size(60, 2)
        Me.lblSPIValue.Name = "lblSPIValue"
        Me.lblSPIValue.Size = New System.Drawing.Size(60, 18)
        Me.lblSPIValue.TabIndex = 155
        Me.lblSPIValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPI
        '
        Me.lblSPI.AutoSize = True
        Me.lblSPI.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPI.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSPI.Location = New System.Drawing.Point(598, 531)
        Me.lblSPI.Name = "lblSPI"
        Me.lblSPI.Size = New System.Drawing.Size(193, 16)
        Me.lblSPI.TabIndex = 154
        Me.lblSPI.Text = "Schedule Performance Index"
        Me.lblSPI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCPIValue
        '
        Me.lblCPIValue.AutoSize = True
        Me.lblCPIValue.BackColor = System.Drawing.Color.White
        Me.lblCPIValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCPIValue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPIValue.Location = New System.Drawing.Point(808, 557)
        Me.lblCPIValue.MinimumSize = New System.Drawing.Size(60, 2)
        Me.lblCPIValue.Name = "lblCPIValue"
        Me.lblCPIValue.Size = New System.Drawing.Size(60, 18)
        Me.lblCPIValue.TabIndex = 157
        Me.lblCPIValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCPI
        '
        Me.lblCPI.AutoSize = True
        Me.lblCPI.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPI.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCPI.Location = New System.Drawing.Point(627, 557)
        Me.lblCPI.Name = "lblCPI"
        Me.lblCPI.Size = New System.Drawing.Size(164, 16)
        Me.lblCPI.TabIndex = 156
        Me.lblCPI.Text = "Cost Performance Index"
        Me.lblCPI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(849, 588)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "v2.4"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(835, 333)
        Me.Label5.MaximumSize = New System.Drawing.Size(38, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 26)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Pass Fail"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(788, 346)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "Health"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(748, 346)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "Value"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(621, 346)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 13)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "Criteria"
        '
        'lblIWPoints
        '
        Me.lblIWPoints.AutoSize = True
        Me.lblIWPoints.BackColor = System.Drawing.Color.White
        Me.lblIWPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIWPoints.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIWPoints.Location = New System.Drawing.Point(833, 370)
        Me.lblIWPoints.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblIWPoints.Name = "lblIWPoints"
        Me.lblIWPoints.Size = New System.Drawing.Size(35, 15)
        Me.lblIWPoints.TabIndex = 166
        Me.lblIWPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkIW
        '
        Me.chkIW.AutoSize = True
        Me.chkIW.Location = New System.Drawing.Point(802, 370)
        Me.chkIW.Name = "chkIW"
        Me.chkIW.Size = New System.Drawing.Size(15, 14)
        Me.chkIW.TabIndex = 165
        Me.chkIW.UseVisualStyleBackColor = True
        '
        'lblIWValue
        '
        Me.lblIWValue.AutoSize = True
        Me.lblIWValue.BackColor = System.Drawing.Color.White
        Me.lblIWValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIWValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIWValue.Location = New System.Drawing.Point(751, 370)
        Me.lblIWValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblIWValue.Name = "lblIWValue"
        Me.lblIWValue.Size = New System.Drawing.Size(35, 15)
        Me.lblIWValue.TabIndex = 164
        Me.lblIWValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIW
        '
        Me.lblIW.AutoSize = True
        Me.lblIW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIW.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblIW.Location = New System.Drawing.Point(657, 370)
        Me.lblIW.Name = "lblIW"
        Me.lblIW.Size = New System.Drawing.Size(88, 13)
        Me.lblIW.TabIndex = 163
        Me.lblIW.Text = "Incomplete Work"
        Me.lblIW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZCRF
        '
        Me.lblZCRF.AutoSize = True
        Me.lblZCRF.BackColor = System.Drawing.Color.White
        Me.lblZCRF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZCRF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZCRF.Location = New System.Drawing.Point(237, 577)
        Me.lblZCRF.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblZCRF.Name = "lblZCRF"
        Me.lblZCRF.Size = New System.Drawing.Size(35, 15)
        Me.lblZCRF.TabIndex = 170
        Me.lblZCRF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkZCR
        '
        Me.chkZCR.AutoSize = True
        Me.chkZCR.Location = New System.Drawing.Point(206, 577)
        Me.chkZCR.Name = "chkZCR"
        Me.chkZCR.Size = New System.Drawing.Size(15, 14)
        Me.chkZCR.TabIndex = 169
        Me.chkZCR.UseVisualStyleBackColor = True
        '
        'lblZCRValue
        '
        Me.lblZCRValue.AutoSize = True
        Me.lblZCRValue.BackColor = System.Drawing.Color.White
        Me.lblZCRValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZCRValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZCRValue.Location = New System.Drawing.Point(155, 577)
        Me.lblZCRValue.MinimumSize = New System.Drawing.Size(35, 2)
        Me.lblZCRValue.Name = "lblZCRValue"
        Me.lblZCRValue.Size = New System.Drawing.Size(35, 15)
        Me.lblZCRValue.TabIndex = 168
        Me.lblZCRValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZCR
        '
        Me.lblZCR.AutoSize = True
        Me.lblZCR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZCR.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblZCR.Location = New System.Drawing.Point(39, 577)
        Me.lblZCR.Name = "lblZCR"
        Me.lblZCR.Size = New System.Drawing.Size(107, 13)
        Me.lblZCR.TabIndex = 167
        Me.lblZCR.Text = "Zero Cost Resources"
        Me.lblZCR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPMOWarning
        '
        Me.lblPMOWarning.AutoSize = True
        Me.lblPMOWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPMOWarning.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPMOWarning.Location = New System.Drawing.Point(297, 577)
        Me.lblPMOWarning.Name = "lblPMOWarning"
        Me.lblPMOWarning.Size = New System.Drawing.Size(304, 16)
        Me.lblPMOWarning.TabIndex = 171
        Me.lblPMOWarning.Text = "Warning! - PMO Waiver applied to all tasks"
        '
        'ReportCardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 610)
        Me.Controls.Add(Me.lblPMOWarning)
        Me.Controls.Add(Me.lblZCRF)
        Me.Controls.Add(Me.chkZCR)
        Me.Controls.Add(Me.lblZCRValue)
        Me.Controls.Add(Me.lblZCR)
        Me.Controls.Add(Me.lblIWPoints)
        Me.Controls.Add(Me.chkIW)
        Me.Controls.Add(Me.lblIWValue)
        Me.Controls.Add(Me.lblIW)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCPIValue)
        Me.Controls.Add(Me.lblCPI)
        Me.Controls.Add(Me.lblSPIValue)
        Me.Controls.Add(Me.lblSPI)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.lblMMPoints)
        Me.Controls.Add(Me.chkMM)
        Me.Controls.Add(Me.lblMMValue)
        Me.Controls.Add(Me.lblMM)
        Me.Controls.Add(Me.lblRLTPoints)
        Me.Controls.Add(Me.chkRLT)
        Me.Controls.Add(Me.lblRLTValue)
        Me.Controls.Add(Me.lblRLT)
        Me.Controls.Add(Me.lblFTPoints)
        Me.Controls.Add(Me.chkFT)
        Me.Controls.Add(Me.lblFTValue)
        Me.Controls.Add(Me.lblFT)
        Me.Controls.Add(Me.lblSTPoints)
        Me.Controls.Add(Me.chkST)
        Me.Controls.Add(Me.lblSTValue)
        Me.Controls.Add(Me.lblST)
        Me.Controls.Add(Me.lblFNLTPoints)
        Me.Controls.Add(Me.chkFNLT)
        Me.Controls.Add(Me.lblFNLTValue)
        Me.Controls.Add(Me.lblFNLT)
        Me.Controls.Add(Me.lblSNLTPoints)
        Me.Controls.Add(Me.chkSNLT)
        Me.Controls.Add(Me.lblSNLTValue)
        Me.Controls.Add(Me.lblSNLT)
        Me.Controls.Add(Me.lblMFOPoints)
        Me.Controls.Add(Me.chkMFO)
        Me.Controls.Add(Me.lblMFOValue)
        Me.Controls.Add(Me.lblMFO)
        Me.Controls.Add(Me.lblMSOPoints)
        Me.Controls.Add(Me.chkMSO)
        Me.Controls.Add(Me.lblMSOValue)
        Me.Controls.Add(Me.lblMSO)
        Me.Controls.Add(Me.lblFAFPoints)
        Me.Controls.Add(Me.chkFAF)
        Me.Controls.Add(Me.lblFAFValue)
        Me.Controls.Add(Me.lblFAF)
        Me.Controls.Add(Me.lblFASPoints)
        Me.Controls.Add(Me.chkFAS)
        Me.Controls.Add(Me.lblFASValue)
        Me.Controls.Add(Me.lblFAS)
        Me.Controls.Add(Me.lblSHFPoints)
        Me.Controls.Add(Me.chkSHF)
        Me.Controls.Add(Me.lblSHFValue)
        Me.Controls.Add(Me.lblSHF)
        Me.Controls.Add(Me.lblSHSPoints)
        Me.Controls.Add(Me.chkSHS)
        Me.Controls.Add(Me.lblSHSValue)
        Me.Controls.Add(Me.lblSHS)
        Me.Controls.Add(Me.lblPFVPoints)
        Me.Controls.Add(Me.chkPFV)
        Me.Controls.Add(Me.lblPFVValue)
        Me.Controls.Add(Me.lblPFV)
        Me.Controls.Add(Me.lblLagsPoints)
        Me.Controls.Add(Me.chkLags)
        Me.Controls.Add(Me.lblLagsValue)
        Me.Controls.Add(Me.lblLags)
        Me.Controls.Add(Me.lblLeadsPoints)
        Me.Controls.Add(Me.chkLeads)
        Me.Controls.Add(Me.lblLeadsValue)
        Me.Controls.Add(Me.lblLeads)
        Me.Controls.Add(Me.lblFFLPoints)
        Me.Controls.Add(Me.chkFFL)
        Me.Controls.Add(Me.lblFFLValue)
        Me.Controls.Add(Me.lblFFL)
        Me.Controls.Add(Me.lblSFLPoints)
        Me.Controls.Add(Me.chkSFL)
        Me.Controls.Add(Me.lblSFLValue)
        Me.Controls.Add(Me.lblSFL)
        Me.Controls.Add(Me.lblSSLPoints)
        Me.Controls.Add(Me.chkSSL)
        Me.Controls.Add(Me.lblSSLValue)
        Me.Controls.Add(Me.lblSSL)
        Me.Controls.Add(Me.lblMTPF)
        Me.Controls.Add(Me.chkMT)
        Me.Controls.Add(Me.lblMTValue)
        Me.Controls.Add(Me.lblMT)
        Me.Controls.Add(Me.lblOTPF)
        Me.Controls.Add(Me.chkOT)
        Me.Controls.Add(Me.lblOTValue)
        Me.Controls.Add(Me.lblOT)
        Me.Controls.Add(Me.lblSTRPF)
        Me.Controls.Add(Me.chkSTR)
        Me.Controls.Add(Me.lblSTRValue)
        Me.Controls.Add(Me.lblSTR)
        Me.Controls.Add(Me.lblNARPF)
        Me.Controls.Add(Me.chkNAR)
        Me.Controls.Add(Me.lblNARValue)
        Me.Controls.Add(Me.lblNAR)
        Me.Controls.Add(Me.lblLSTPF)
        Me.Controls.Add(Me.chkLST)
        Me.Controls.Add(Me.lblLSTValue)
        Me.Controls.Add(Me.lblLST)
        Me.Controls.Add(Me.lblUDPF)
        Me.Controls.Add(Me.chkUD)
        Me.Controls.Add(Me.lblUDValue)
        Me.Controls.Add(Me.lblUD)
        Me.Controls.Add(Me.lblUCPF)
        Me.Controls.Add(Me.chkUC)
        Me.Controls.Add(Me.lblUCValue)
        Me.Controls.Add(Me.lblUC)
        Me.Controls.Add(Me.lblSDPF)
        Me.Controls.Add(Me.chkSD)
        Me.Controls.Add(Me.lblSDValue)
        Me.Controls.Add(Me.lblSD)
        Me.Controls.Add(Me.lblLDPF)
        Me.Controls.Add(Me.chkLD)
        Me.Controls.Add(Me.lblLDValue)
        Me.Controls.Add(Me.lblLD)
        Me.Controls.Add(Me.lblZDTPF)
        Me.Controls.Add(Me.chkZDT)
        Me.Controls.Add(Me.lblZDTValue)
        Me.Controls.Add(Me.lblZDT)
        Me.Controls.Add(Me.lblBFDMPF)
        Me.Controls.Add(Me.chkBFDM)
        Me.Controls.Add(Me.lblBFDMValue)
        Me.Controls.Add(Me.lblBFDM)
        Me.Controls.Add(Me.lblBSDMPF)
        Me.Controls.Add(Me.chkBSDM)
        Me.Controls.Add(Me.lblBSDMValue)
        Me.Controls.Add(Me.lblBSDM)
        Me.Controls.Add(Me.lblATTPF)
        Me.Controls.Add(Me.chkATT)
        Me.Controls.Add(Me.lblATTValue)
        Me.Controls.Add(Me.lblATT)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.lblPDVPoints)
        Me.Controls.Add(Me.chkPDV)
        Me.Controls.Add(Me.lblPDVValue)
        Me.Controls.Add(Me.lblPDV)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.lblFSLPoints)
        Me.Controls.Add(Me.chkFSL)
        Me.Controls.Add(Me.lblFSLValue)
        Me.Controls.Add(Me.lblFSL)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.lblMTTPF)
        Me.Controls.Add(Me.chkMTT)
        Me.Controls.Add(Me.lblMTTValue)
        Me.Controls.Add(Me.lblMTT)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ReportCardForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project Reportcard"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
