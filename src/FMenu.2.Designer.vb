<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMenu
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FMenu))
        Me.bForeword = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lFileName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.bExit = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.tpgSchoolInfo = New System.Windows.Forms.TabPage()
        Me.btnStaffDevelop = New System.Windows.Forms.Button()
        Me.btnAttendance = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnStaffProfile = New System.Windows.Forms.Button()
        Me.btnLearnerInfo = New System.Windows.Forms.Button()
        Me.tpgResources = New System.Windows.Forms.TabPage()
        Me.bLTSM = New System.Windows.Forms.Button()
        Me.btnICT = New System.Windows.Forms.Button()
        Me.tpgAcademic = New System.Windows.Forms.TabPage()
        Me.btnFoundationPhase = New System.Windows.Forms.Button()
        Me.btnInterPhase = New System.Windows.Forms.Button()
        Me.btnGr12Achieve = New System.Windows.Forms.Button()
        Me.btnFET = New System.Windows.Forms.Button()
        Me.btnSeniorPhase = New System.Windows.Forms.Button()
        Me.btnLPerform = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tcMenu = New System.Windows.Forms.TabControl()
        Me.tb3 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnPerformance = New System.Windows.Forms.Button()
        Me.bAttendance = New System.Windows.Forms.Button()
        Me.bLearner = New System.Windows.Forms.Button()
        Me.tb4 = New System.Windows.Forms.TabPage()
        Me.btnLTSM = New System.Windows.Forms.Button()
        Me.txtAssessment = New System.Windows.Forms.Button()
        Me.txtFinances = New System.Windows.Forms.Button()
        Me.tbp5 = New System.Windows.Forms.TabPage()
        Me.txt2 = New System.Windows.Forms.Button()
        Me.txt3 = New System.Windows.Forms.Button()
        Me.txt4 = New System.Windows.Forms.Button()
        Me.txt1 = New System.Windows.Forms.Button()
        Me.bPrint = New System.Windows.Forms.Button()
        Me.bResources = New System.Windows.Forms.Button()
        Me.btnLearnerPerform = New System.Windows.Forms.Button()
        Me.btnSchoolInfo = New System.Windows.Forms.Button()
        Me.bGenInfo = New System.Windows.Forms.Button()
        Me.lVersion = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tpgSchoolInfo.SuspendLayout()
        Me.tpgResources.SuspendLayout()
        Me.tpgAcademic.SuspendLayout()
        Me.tcMenu.SuspendLayout()
        Me.tb3.SuspendLayout()
        Me.tb4.SuspendLayout()
        Me.tbp5.SuspendLayout()
        Me.SuspendLayout()
        '
        'bForeword
        '
        Me.bForeword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bForeword.Location = New System.Drawing.Point(30, 215)
        Me.bForeword.Margin = New System.Windows.Forms.Padding(2)
        Me.bForeword.Name = "bForeword"
        Me.bForeword.Size = New System.Drawing.Size(164, 29)
        Me.bForeword.TabIndex = 46
        Me.bForeword.Text = "2. Principal Foreword"
        Me.bForeword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bForeword.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(477, 100)
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 146)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(408, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Submit the signed paper work when completed to the Circuit Mananger"
        '
        'lFileName
        '
        Me.lFileName.AutoSize = True
        Me.lFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFileName.Location = New System.Drawing.Point(266, 118)
        Me.lFileName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(0, 16)
        Me.lFileName.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 118)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(259, 16)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Your file is stored in : C:\ExportData\AAPR\"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(238, 400)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(173, 29)
        Me.Button14.TabIndex = 40
        Me.Button14.Text = "Exit Program"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'bExit
        '
        Me.bExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bExit.Location = New System.Drawing.Point(238, 399)
        Me.bExit.Margin = New System.Windows.Forms.Padding(2)
        Me.bExit.Name = "bExit"
        Me.bExit.Size = New System.Drawing.Size(173, 29)
        Me.bExit.TabIndex = 41
        Me.bExit.Text = "Exit Program"
        Me.bExit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.tpgSchoolInfo)
        Me.TabControl1.Controls.Add(Me.tpgResources)
        Me.TabControl1.Controls.Add(Me.tpgAcademic)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(238, 172)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(173, 255)
        Me.TabControl1.TabIndex = 38
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(165, 226)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tpgSchoolInfo
        '
        Me.tpgSchoolInfo.Controls.Add(Me.btnStaffDevelop)
        Me.tpgSchoolInfo.Controls.Add(Me.btnAttendance)
        Me.tpgSchoolInfo.Controls.Add(Me.Button3)
        Me.tpgSchoolInfo.Controls.Add(Me.btnStaffProfile)
        Me.tpgSchoolInfo.Controls.Add(Me.btnLearnerInfo)
        Me.tpgSchoolInfo.Location = New System.Drawing.Point(4, 4)
        Me.tpgSchoolInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.tpgSchoolInfo.Name = "tpgSchoolInfo"
        Me.tpgSchoolInfo.Padding = New System.Windows.Forms.Padding(2)
        Me.tpgSchoolInfo.Size = New System.Drawing.Size(165, 226)
        Me.tpgSchoolInfo.TabIndex = 0
        Me.tpgSchoolInfo.UseVisualStyleBackColor = True
        '
        'btnStaffDevelop
        '
        Me.btnStaffDevelop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaffDevelop.Location = New System.Drawing.Point(5, 139)
        Me.btnStaffDevelop.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStaffDevelop.Name = "btnStaffDevelop"
        Me.btnStaffDevelop.Size = New System.Drawing.Size(157, 28)
        Me.btnStaffDevelop.TabIndex = 8
        Me.btnStaffDevelop.Text = "3.9 Staff Development"
        Me.btnStaffDevelop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaffDevelop.UseVisualStyleBackColor = True
        '
        'btnAttendance
        '
        Me.btnAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttendance.Location = New System.Drawing.Point(4, 179)
        Me.btnAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAttendance.Name = "btnAttendance"
        Me.btnAttendance.Size = New System.Drawing.Size(157, 28)
        Me.btnAttendance.TabIndex = 7
        Me.btnAttendance.Text = "3.10 Attendances"
        Me.btnAttendance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAttendance.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(4, 98)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(157, 28)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "3.8 Teachers not Qualified"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnStaffProfile
        '
        Me.btnStaffProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaffProfile.Location = New System.Drawing.Point(4, 55)
        Me.btnStaffProfile.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStaffProfile.Name = "btnStaffProfile"
        Me.btnStaffProfile.Size = New System.Drawing.Size(157, 28)
        Me.btnStaffProfile.TabIndex = 2
        Me.btnStaffProfile.Text = "3.6 Staff Profile"
        Me.btnStaffProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaffProfile.UseVisualStyleBackColor = True
        '
        'btnLearnerInfo
        '
        Me.btnLearnerInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLearnerInfo.Location = New System.Drawing.Point(4, 13)
        Me.btnLearnerInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLearnerInfo.Name = "btnLearnerInfo"
        Me.btnLearnerInfo.Size = New System.Drawing.Size(157, 28)
        Me.btnLearnerInfo.TabIndex = 0
        Me.btnLearnerInfo.Text = "3.1 Learner Info"
        Me.btnLearnerInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLearnerInfo.UseVisualStyleBackColor = True
        '
        'tpgResources
        '
        Me.tpgResources.Controls.Add(Me.bLTSM)
        Me.tpgResources.Controls.Add(Me.btnICT)
        Me.tpgResources.Location = New System.Drawing.Point(4, 4)
        Me.tpgResources.Margin = New System.Windows.Forms.Padding(2)
        Me.tpgResources.Name = "tpgResources"
        Me.tpgResources.Padding = New System.Windows.Forms.Padding(2)
        Me.tpgResources.Size = New System.Drawing.Size(165, 226)
        Me.tpgResources.TabIndex = 1
        Me.tpgResources.UseVisualStyleBackColor = True
        '
        'bLTSM
        '
        Me.bLTSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bLTSM.Location = New System.Drawing.Point(10, 18)
        Me.bLTSM.Margin = New System.Windows.Forms.Padding(2)
        Me.bLTSM.Name = "bLTSM"
        Me.bLTSM.Size = New System.Drawing.Size(134, 28)
        Me.bLTSM.TabIndex = 9
        Me.bLTSM.Text = "5.1 LTSM"
        Me.bLTSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLTSM.UseVisualStyleBackColor = True
        '
        'btnICT
        '
        Me.btnICT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnICT.Location = New System.Drawing.Point(10, 66)
        Me.btnICT.Margin = New System.Windows.Forms.Padding(2)
        Me.btnICT.Name = "btnICT"
        Me.btnICT.Size = New System.Drawing.Size(134, 28)
        Me.btnICT.TabIndex = 7
        Me.btnICT.Text = "5.3 ICT"
        Me.btnICT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnICT.UseVisualStyleBackColor = True
        '
        'tpgAcademic
        '
        Me.tpgAcademic.Controls.Add(Me.btnFoundationPhase)
        Me.tpgAcademic.Controls.Add(Me.btnInterPhase)
        Me.tpgAcademic.Controls.Add(Me.btnGr12Achieve)
        Me.tpgAcademic.Controls.Add(Me.btnFET)
        Me.tpgAcademic.Controls.Add(Me.btnSeniorPhase)
        Me.tpgAcademic.Controls.Add(Me.btnLPerform)
        Me.tpgAcademic.Location = New System.Drawing.Point(4, 4)
        Me.tpgAcademic.Name = "tpgAcademic"
        Me.tpgAcademic.Size = New System.Drawing.Size(165, 226)
        Me.tpgAcademic.TabIndex = 2
        Me.tpgAcademic.Text = "tbp5"
        Me.tpgAcademic.UseVisualStyleBackColor = True
        '
        'btnFoundationPhase
        '
        Me.btnFoundationPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFoundationPhase.Location = New System.Drawing.Point(5, 41)
        Me.btnFoundationPhase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFoundationPhase.Name = "btnFoundationPhase"
        Me.btnFoundationPhase.Size = New System.Drawing.Size(157, 28)
        Me.btnFoundationPhase.TabIndex = 8
        Me.btnFoundationPhase.Text = "4.2 Foundation Phase"
        Me.btnFoundationPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFoundationPhase.UseVisualStyleBackColor = True
        '
        'btnInterPhase
        '
        Me.btnInterPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInterPhase.Location = New System.Drawing.Point(5, 76)
        Me.btnInterPhase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnInterPhase.Name = "btnInterPhase"
        Me.btnInterPhase.Size = New System.Drawing.Size(157, 28)
        Me.btnInterPhase.TabIndex = 7
        Me.btnInterPhase.Text = "4.3 Intermediate Phase"
        Me.btnInterPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInterPhase.UseVisualStyleBackColor = True
        '
        'btnGr12Achieve
        '
        Me.btnGr12Achieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGr12Achieve.Location = New System.Drawing.Point(6, 180)
        Me.btnGr12Achieve.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGr12Achieve.Name = "btnGr12Achieve"
        Me.btnGr12Achieve.Size = New System.Drawing.Size(157, 28)
        Me.btnGr12Achieve.TabIndex = 6
        Me.btnGr12Achieve.Text = "4.6 Gr12 Achievement"
        Me.btnGr12Achieve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGr12Achieve.UseVisualStyleBackColor = True
        '
        'btnFET
        '
        Me.btnFET.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFET.Location = New System.Drawing.Point(6, 144)
        Me.btnFET.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFET.Name = "btnFET"
        Me.btnFET.Size = New System.Drawing.Size(157, 28)
        Me.btnFET.TabIndex = 5
        Me.btnFET.Text = "4.5 FET Phase"
        Me.btnFET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFET.UseVisualStyleBackColor = True
        '
        'btnSeniorPhase
        '
        Me.btnSeniorPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeniorPhase.Location = New System.Drawing.Point(5, 109)
        Me.btnSeniorPhase.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSeniorPhase.Name = "btnSeniorPhase"
        Me.btnSeniorPhase.Size = New System.Drawing.Size(157, 28)
        Me.btnSeniorPhase.TabIndex = 2
        Me.btnSeniorPhase.Text = "4.4 Senior Phase"
        Me.btnSeniorPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSeniorPhase.UseVisualStyleBackColor = True
        '
        'btnLPerform
        '
        Me.btnLPerform.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPerform.Location = New System.Drawing.Point(5, 7)
        Me.btnLPerform.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLPerform.Name = "btnLPerform"
        Me.btnLPerform.Size = New System.Drawing.Size(157, 28)
        Me.btnLPerform.TabIndex = 1
        Me.btnLPerform.Text = "4.1 Learner Performance"
        Me.btnLPerform.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPerform.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(37, 400)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 29)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Print Survey"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tcMenu
        '
        Me.tcMenu.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcMenu.Controls.Add(Me.tb3)
        Me.tcMenu.Controls.Add(Me.tb4)
        Me.tcMenu.Controls.Add(Me.tbp5)
        Me.tcMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcMenu.Location = New System.Drawing.Point(238, 172)
        Me.tcMenu.Margin = New System.Windows.Forms.Padding(2)
        Me.tcMenu.Name = "tcMenu"
        Me.tcMenu.SelectedIndex = 0
        Me.tcMenu.Size = New System.Drawing.Size(173, 255)
        Me.tcMenu.TabIndex = 39
        Me.tcMenu.Visible = False
        '
        'tb3
        '
        Me.tb3.Controls.Add(Me.Button7)
        Me.tb3.Controls.Add(Me.btnPerformance)
        Me.tb3.Controls.Add(Me.bAttendance)
        Me.tb3.Controls.Add(Me.bLearner)
        Me.tb3.Location = New System.Drawing.Point(4, 4)
        Me.tb3.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3.Name = "tb3"
        Me.tb3.Padding = New System.Windows.Forms.Padding(2)
        Me.tb3.Size = New System.Drawing.Size(165, 226)
        Me.tb3.TabIndex = 0
        Me.tb3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(14, 158)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(134, 28)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Achievements Gr 12"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnPerformance
        '
        Me.btnPerformance.Location = New System.Drawing.Point(15, 109)
        Me.btnPerformance.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPerformance.Name = "btnPerformance"
        Me.btnPerformance.Size = New System.Drawing.Size(134, 28)
        Me.btnPerformance.TabIndex = 5
        Me.btnPerformance.Text = "Learner Performance"
        Me.btnPerformance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPerformance.UseVisualStyleBackColor = True
        '
        'bAttendance
        '
        Me.bAttendance.Location = New System.Drawing.Point(14, 63)
        Me.bAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.bAttendance.Name = "bAttendance"
        Me.bAttendance.Size = New System.Drawing.Size(134, 28)
        Me.bAttendance.TabIndex = 2
        Me.bAttendance.Text = "Learner Attendance"
        Me.bAttendance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAttendance.UseVisualStyleBackColor = True
        '
        'bLearner
        '
        Me.bLearner.Location = New System.Drawing.Point(14, 13)
        Me.bLearner.Margin = New System.Windows.Forms.Padding(2)
        Me.bLearner.Name = "bLearner"
        Me.bLearner.Size = New System.Drawing.Size(134, 28)
        Me.bLearner.TabIndex = 0
        Me.bLearner.Text = "Learner Enrollment"
        Me.bLearner.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLearner.UseVisualStyleBackColor = True
        '
        'tb4
        '
        Me.tb4.Controls.Add(Me.btnLTSM)
        Me.tb4.Controls.Add(Me.txtAssessment)
        Me.tb4.Controls.Add(Me.txtFinances)
        Me.tb4.Location = New System.Drawing.Point(4, 4)
        Me.tb4.Margin = New System.Windows.Forms.Padding(2)
        Me.tb4.Name = "tb4"
        Me.tb4.Padding = New System.Windows.Forms.Padding(2)
        Me.tb4.Size = New System.Drawing.Size(165, 226)
        Me.tb4.TabIndex = 1
        Me.tb4.UseVisualStyleBackColor = True
        '
        'btnLTSM
        '
        Me.btnLTSM.Location = New System.Drawing.Point(10, 18)
        Me.btnLTSM.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLTSM.Name = "btnLTSM"
        Me.btnLTSM.Size = New System.Drawing.Size(134, 28)
        Me.btnLTSM.TabIndex = 9
        Me.btnLTSM.Text = "LTSM"
        Me.btnLTSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLTSM.UseVisualStyleBackColor = True
        '
        'txtAssessment
        '
        Me.txtAssessment.Location = New System.Drawing.Point(10, 121)
        Me.txtAssessment.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAssessment.Name = "txtAssessment"
        Me.txtAssessment.Size = New System.Drawing.Size(134, 28)
        Me.txtAssessment.TabIndex = 8
        Me.txtAssessment.Text = "Final Assessment"
        Me.txtAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAssessment.UseVisualStyleBackColor = True
        '
        'txtFinances
        '
        Me.txtFinances.Location = New System.Drawing.Point(10, 66)
        Me.txtFinances.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFinances.Name = "txtFinances"
        Me.txtFinances.Size = New System.Drawing.Size(134, 28)
        Me.txtFinances.TabIndex = 7
        Me.txtFinances.Text = "Finances"
        Me.txtFinances.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFinances.UseVisualStyleBackColor = True
        '
        'tbp5
        '
        Me.tbp5.Controls.Add(Me.txt2)
        Me.tbp5.Controls.Add(Me.txt3)
        Me.tbp5.Controls.Add(Me.txt4)
        Me.tbp5.Controls.Add(Me.txt1)
        Me.tbp5.Location = New System.Drawing.Point(4, 4)
        Me.tbp5.Name = "tbp5"
        Me.tbp5.Size = New System.Drawing.Size(165, 226)
        Me.tbp5.TabIndex = 2
        Me.tbp5.Text = "tbp5"
        Me.tbp5.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(2, 54)
        Me.txt2.Margin = New System.Windows.Forms.Padding(2)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(161, 40)
        Me.txt2.TabIndex = 18
        Me.txt2.Text = "CURRICULUM PROVISION AND USE OF RESOURCES"
        Me.txt2.UseVisualStyleBackColor = True
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(2, 111)
        Me.txt3.Margin = New System.Windows.Forms.Padding(2)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(161, 39)
        Me.txt3.TabIndex = 17
        Me.txt3.Text = "LEARDERSHIP AND MANAGEMENT"
        Me.txt3.UseVisualStyleBackColor = True
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(2, 166)
        Me.txt4.Margin = New System.Windows.Forms.Padding(2)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(161, 39)
        Me.txt4.TabIndex = 14
        Me.txt4.Text = "SAFETY, SECURITY AND DISCIPLINE"
        Me.txt4.UseVisualStyleBackColor = True
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(2, 5)
        Me.txt1.Margin = New System.Windows.Forms.Padding(2)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(161, 35)
        Me.txt1.TabIndex = 13
        Me.txt1.Text = "QUALITY OF TEACHING AND LEARNING"
        Me.txt1.UseVisualStyleBackColor = True
        '
        'bPrint
        '
        Me.bPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPrint.Location = New System.Drawing.Point(37, 399)
        Me.bPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.bPrint.Name = "bPrint"
        Me.bPrint.Size = New System.Drawing.Size(145, 29)
        Me.bPrint.TabIndex = 37
        Me.bPrint.Text = "Print Survey"
        Me.bPrint.UseVisualStyleBackColor = True
        '
        'bResources
        '
        Me.bResources.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bResources.Location = New System.Drawing.Point(30, 355)
        Me.bResources.Margin = New System.Windows.Forms.Padding(2)
        Me.bResources.Name = "bResources"
        Me.bResources.Size = New System.Drawing.Size(164, 29)
        Me.bResources.TabIndex = 35
        Me.bResources.Text = "5. Resources"
        Me.bResources.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bResources.UseVisualStyleBackColor = True
        '
        'btnLearnerPerform
        '
        Me.btnLearnerPerform.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLearnerPerform.Location = New System.Drawing.Point(30, 309)
        Me.btnLearnerPerform.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLearnerPerform.Name = "btnLearnerPerform"
        Me.btnLearnerPerform.Size = New System.Drawing.Size(164, 29)
        Me.btnLearnerPerform.TabIndex = 34
        Me.btnLearnerPerform.Text = "4. Academic Performance"
        Me.btnLearnerPerform.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLearnerPerform.UseVisualStyleBackColor = True
        '
        'btnSchoolInfo
        '
        Me.btnSchoolInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchoolInfo.Location = New System.Drawing.Point(30, 262)
        Me.btnSchoolInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSchoolInfo.Name = "btnSchoolInfo"
        Me.btnSchoolInfo.Size = New System.Drawing.Size(164, 29)
        Me.btnSchoolInfo.TabIndex = 33
        Me.btnSchoolInfo.Text = "3. Basic School Information"
        Me.btnSchoolInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSchoolInfo.UseVisualStyleBackColor = True
        '
        'bGenInfo
        '
        Me.bGenInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bGenInfo.Location = New System.Drawing.Point(30, 172)
        Me.bGenInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.bGenInfo.Name = "bGenInfo"
        Me.bGenInfo.Size = New System.Drawing.Size(164, 29)
        Me.bGenInfo.TabIndex = 32
        Me.bGenInfo.Text = "1. General Information"
        Me.bGenInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGenInfo.UseVisualStyleBackColor = True
        '
        'lVersion
        '
        Me.lVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lVersion.AutoSize = True
        Me.lVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVersion.Location = New System.Drawing.Point(345, 444)
        Me.lVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(53, 16)
        Me.lVersion.TabIndex = 31
        Me.lVersion.Text = "Version"
        '
        'FMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 462)
        Me.Controls.Add(Me.bForeword)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lFileName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.bExit)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tcMenu)
        Me.Controls.Add(Me.bPrint)
        Me.Controls.Add(Me.bResources)
        Me.Controls.Add(Me.btnLearnerPerform)
        Me.Controls.Add(Me.btnSchoolInfo)
        Me.Controls.Add(Me.bGenInfo)
        Me.Controls.Add(Me.lVersion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tpgSchoolInfo.ResumeLayout(False)
        Me.tpgResources.ResumeLayout(False)
        Me.tpgAcademic.ResumeLayout(False)
        Me.tcMenu.ResumeLayout(False)
        Me.tb3.ResumeLayout(False)
        Me.tb4.ResumeLayout(False)
        Me.tbp5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
