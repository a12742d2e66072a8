<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMenu))
        Me.lVersion = New System.Windows.Forms.Label
        Me.bGenInfo = New System.Windows.Forms.Button
        Me.btnSchoolInfo = New System.Windows.Forms.Button
        Me.btnLearnerPerform = New System.Windows.Forms.Button
        Me.bResources = New System.Windows.Forms.Button
        Me.bPrint = New System.Windows.Forms.Button
        Me.tcMenu = New System.Windows.Forms.TabControl
        Me.tb3 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.btnPerformance = New System.Windows.Forms.Button
        Me.bAttendance = New System.Windows.Forms.Button
        Me.bLearner = New System.Windows.Forms.Button
        Me.tb4 = New System.Windows.Forms.TabPage
        Me.btnLTSM = New System.Windows.Forms.Button
        Me.txtAssessment = New System.Windows.Forms.Button
        Me.txtFinances = New System.Windows.Forms.Button
        Me.tbp5 = New System.Windows.Forms.TabPage
        Me.txt2 = New System.Windows.Forms.Button
        Me.txt3 = New System.Windows.Forms.Button
        Me.txt4 = New System.Windows.Forms.Button
        Me.txt1 = New System.Windows.Forms.Button
        Me.bExit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lFileName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.tpgSchoolInfo = New System.Windows.Forms.TabPage
        Me.btnStaffDevelop = New System.Windows.Forms.Button
        Me.btnAttendance = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnStaffProfile = New System.Windows.Forms.Button
        Me.btnLearnerInfo = New System.Windows.Forms.Button
        Me.tpgResources = New System.Windows.Forms.TabPage
        Me.bLTSM = New System.Windows.Forms.Button
        Me.btnICT = New System.Windows.Forms.Button
        Me.tpgAcademic = New System.Windows.Forms.TabPage
        Me.btnFoundationPhase = New System.Windows.Forms.Button
        Me.btnInterPhase = New System.Windows.Forms.Button
        Me.btnGr12Achieve = New System.Windows.Forms.Button
        Me.btnFET = New System.Windows.Forms.Button
        Me.btnSeniorPhase = New System.Windows.Forms.Button
        Me.btnLPerform = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.bForeword = New System.Windows.Forms.Button
        Me.tcMenu.SuspendLayout()
        Me.tb3.SuspendLayout()
        Me.tb4.SuspendLayout()
        Me.tbp5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpgSchoolInfo.SuspendLayout()
        Me.tpgResources.SuspendLayout()
        Me.tpgAcademic.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lVersion
        '
        Me.lVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lVersion.AutoSize = True
        Me.lVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVersion.Location = New System.Drawing.Point(460, 543)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(63, 20)
        Me.lVersion.TabIndex = 0
        Me.lVersion.Text = "Version"
        '
        'bGenInfo
        '
        Me.bGenInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bGenInfo.Location = New System.Drawing.Point(40, 208)
        Me.bGenInfo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bGenInfo.Name = "bGenInfo"
        Me.bGenInfo.Size = New System.Drawing.Size(218, 36)
        Me.bGenInfo.TabIndex = 1
        Me.bGenInfo.Text = "1. General Information"
        Me.bGenInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGenInfo.UseVisualStyleBackColor = True
        '
        'btnSchoolInfo
        '
        Me.btnSchoolInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchoolInfo.Location = New System.Drawing.Point(40, 319)
        Me.btnSchoolInfo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSchoolInfo.Name = "btnSchoolInfo"
        Me.btnSchoolInfo.Size = New System.Drawing.Size(218, 36)
        Me.btnSchoolInfo.TabIndex = 3
        Me.btnSchoolInfo.Text = "3. Basic School Information"
        Me.btnSchoolInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSchoolInfo.UseVisualStyleBackColor = True
        '
        'btnLearnerPerform
        '
        Me.btnLearnerPerform.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLearnerPerform.Location = New System.Drawing.Point(40, 377)
        Me.btnLearnerPerform.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnLearnerPerform.Name = "btnLearnerPerform"
        Me.btnLearnerPerform.Size = New System.Drawing.Size(218, 36)
        Me.btnLearnerPerform.TabIndex = 4
        Me.btnLearnerPerform.Text = "4. Academic Performance"
        Me.btnLearnerPerform.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLearnerPerform.UseVisualStyleBackColor = True
        '
        'bResources
        '
        Me.bResources.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bResources.Location = New System.Drawing.Point(40, 433)
        Me.bResources.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bResources.Name = "bResources"
        Me.bResources.Size = New System.Drawing.Size(218, 36)
        Me.bResources.TabIndex = 5
        Me.bResources.Text = "5. Resources"
        Me.bResources.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bResources.UseVisualStyleBackColor = True
        '
        'bPrint
        '
        Me.bPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPrint.Location = New System.Drawing.Point(49, 487)
        Me.bPrint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bPrint.Name = "bPrint"
        Me.bPrint.Size = New System.Drawing.Size(193, 36)
        Me.bPrint.TabIndex = 6
        Me.bPrint.Text = "Print Survey"
        Me.bPrint.UseVisualStyleBackColor = True
        '
        'tcMenu
        '
        Me.tcMenu.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcMenu.Controls.Add(Me.tb3)
        Me.tcMenu.Controls.Add(Me.tb4)
        Me.tcMenu.Controls.Add(Me.tbp5)
        Me.tcMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcMenu.Location = New System.Drawing.Point(317, 208)
        Me.tcMenu.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tcMenu.Name = "tcMenu"
        Me.tcMenu.SelectedIndex = 0
        Me.tcMenu.Size = New System.Drawing.Size(231, 314)
        Me.tcMenu.TabIndex = 7
        Me.tcMenu.Visible = False
        '
        'tb3
        '
        Me.tb3.Controls.Add(Me.Button7)
        Me.tb3.Controls.Add(Me.btnPerformance)
        Me.tb3.Controls.Add(Me.bAttendance)
        Me.tb3.Controls.Add(Me.bLearner)
        Me.tb3.Location = New System.Drawing.Point(4, 4)
        Me.tb3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb3.Name = "tb3"
        Me.tb3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb3.Size = New System.Drawing.Size(223, 281)
        Me.tb3.TabIndex = 0
        Me.tb3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(19, 194)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(179, 34)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Achievements Gr 12"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnPerformance
        '
        Me.btnPerformance.Location = New System.Drawing.Point(20, 134)
        Me.btnPerformance.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnPerformance.Name = "btnPerformance"
        Me.btnPerformance.Size = New System.Drawing.Size(179, 34)
        Me.btnPerformance.TabIndex = 5
        Me.btnPerformance.Text = "Learner Performance"
        Me.btnPerformance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPerformance.UseVisualStyleBackColor = True
        '
        'bAttendance
        '
        Me.bAttendance.Location = New System.Drawing.Point(19, 78)
        Me.bAttendance.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bAttendance.Name = "bAttendance"
        Me.bAttendance.Size = New System.Drawing.Size(179, 34)
        Me.bAttendance.TabIndex = 2
        Me.bAttendance.Text = "Learner Attendance"
        Me.bAttendance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAttendance.UseVisualStyleBackColor = True
        '
        'bLearner
        '
        Me.bLearner.Location = New System.Drawing.Point(19, 16)
        Me.bLearner.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bLearner.Name = "bLearner"
        Me.bLearner.Size = New System.Drawing.Size(179, 34)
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
        Me.tb4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb4.Name = "tb4"
        Me.tb4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb4.Size = New System.Drawing.Size(223, 281)
        Me.tb4.TabIndex = 1
        Me.tb4.UseVisualStyleBackColor = True
        '
        'btnLTSM
        '
        Me.btnLTSM.Location = New System.Drawing.Point(13, 22)
        Me.btnLTSM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnLTSM.Name = "btnLTSM"
        Me.btnLTSM.Size = New System.Drawing.Size(179, 34)
        Me.btnLTSM.TabIndex = 9
        Me.btnLTSM.Text = "LTSM"
        Me.btnLTSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLTSM.UseVisualStyleBackColor = True
        '
        'txtAssessment
        '
        Me.txtAssessment.Location = New System.Drawing.Point(13, 149)
        Me.txtAssessment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAssessment.Name = "txtAssessment"
        Me.txtAssessment.Size = New System.Drawing.Size(179, 34)
        Me.txtAssessment.TabIndex = 8
        Me.txtAssessment.Text = "Final Assessment"
        Me.txtAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAssessment.UseVisualStyleBackColor = True
        '
        'txtFinances
        '
        Me.txtFinances.Location = New System.Drawing.Point(13, 81)
        Me.txtFinances.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFinances.Name = "txtFinances"
        Me.txtFinances.Size = New System.Drawing.Size(179, 34)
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
        Me.tbp5.Margin = New System.Windows.Forms.Padding(4)
        Me.tbp5.Name = "tbp5"
        Me.tbp5.Size = New System.Drawing.Size(223, 281)
        Me.tbp5.TabIndex = 2
        Me.tbp5.Text = "tbp5"
        Me.tbp5.UseVisualStyleBackColor = True
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(3, 66)
        Me.txt2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(215, 49)
        Me.txt2.TabIndex = 18
        Me.txt2.Text = "CURRICULUM PROVISION AND USE OF RESOURCES"
        Me.txt2.UseVisualStyleBackColor = True
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(3, 137)
        Me.txt3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(215, 48)
        Me.txt3.TabIndex = 17
        Me.txt3.Text = "LEARDERSHIP AND MANAGEMENT"
        Me.txt3.UseVisualStyleBackColor = True
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(3, 204)
        Me.txt4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(215, 48)
        Me.txt4.TabIndex = 14
        Me.txt4.Text = "SAFETY, SECURITY AND DISCIPLINE"
        Me.txt4.UseVisualStyleBackColor = True
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(3, 6)
        Me.txt1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(215, 43)
        Me.txt1.TabIndex = 13
        Me.txt1.Text = "QUALITY OF TEACHING AND LEARNING"
        Me.txt1.UseVisualStyleBackColor = True
        '
        'bExit
        '
        Me.bExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bExit.Location = New System.Drawing.Point(317, 487)
        Me.bExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bExit.Name = "bExit"
        Me.bExit.Size = New System.Drawing.Size(231, 36)
        Me.bExit.TabIndex = 8
        Me.bExit.Text = "Exit Program"
        Me.bExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Your file is stored in : C:\ExportData\AAPR\"
        '
        'lFileName
        '
        Me.lFileName.AutoSize = True
        Me.lFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFileName.Location = New System.Drawing.Point(355, 142)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(0, 20)
        Me.lFileName.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(519, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Submit the signed paper work when completed to the Circuit Mananger"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(49, 489)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(193, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Print Survey"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.tpgSchoolInfo)
        Me.TabControl1.Controls.Add(Me.tpgResources)
        Me.TabControl1.Controls.Add(Me.tpgAcademic)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(317, 208)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(231, 314)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(223, 281)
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
        Me.tpgSchoolInfo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tpgSchoolInfo.Name = "tpgSchoolInfo"
        Me.tpgSchoolInfo.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tpgSchoolInfo.Size = New System.Drawing.Size(223, 281)
        Me.tpgSchoolInfo.TabIndex = 0
        Me.tpgSchoolInfo.UseVisualStyleBackColor = True
        '
        'btnStaffDevelop
        '
        Me.btnStaffDevelop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaffDevelop.Location = New System.Drawing.Point(7, 171)
        Me.btnStaffDevelop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnStaffDevelop.Name = "btnStaffDevelop"
        Me.btnStaffDevelop.Size = New System.Drawing.Size(209, 34)
        Me.btnStaffDevelop.TabIndex = 8
        Me.btnStaffDevelop.Text = "3.9 Staff Development"
        Me.btnStaffDevelop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaffDevelop.UseVisualStyleBackColor = True
        '
        'btnAttendance
        '
        Me.btnAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttendance.Location = New System.Drawing.Point(5, 220)
        Me.btnAttendance.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAttendance.Name = "btnAttendance"
        Me.btnAttendance.Size = New System.Drawing.Size(209, 34)
        Me.btnAttendance.TabIndex = 7
        Me.btnAttendance.Text = "3.10 Attendances"
        Me.btnAttendance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAttendance.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(5, 120)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(209, 34)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "3.8 Teachers not Qualified"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnStaffProfile
        '
        Me.btnStaffProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaffProfile.Location = New System.Drawing.Point(5, 68)
        Me.btnStaffProfile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnStaffProfile.Name = "btnStaffProfile"
        Me.btnStaffProfile.Size = New System.Drawing.Size(209, 34)
        Me.btnStaffProfile.TabIndex = 2
        Me.btnStaffProfile.Text = "3.6 Staff Profile"
        Me.btnStaffProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStaffProfile.UseVisualStyleBackColor = True
        '
        'btnLearnerInfo
        '
        Me.btnLearnerInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLearnerInfo.Location = New System.Drawing.Point(5, 16)
        Me.btnLearnerInfo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnLearnerInfo.Name = "btnLearnerInfo"
        Me.btnLearnerInfo.Size = New System.Drawing.Size(209, 34)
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
        Me.tpgResources.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tpgResources.Name = "tpgResources"
        Me.tpgResources.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tpgResources.Size = New System.Drawing.Size(223, 281)
        Me.tpgResources.TabIndex = 1
        Me.tpgResources.UseVisualStyleBackColor = True
        '
        'bLTSM
        '
        Me.bLTSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bLTSM.Location = New System.Drawing.Point(13, 22)
        Me.bLTSM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bLTSM.Name = "bLTSM"
        Me.bLTSM.Size = New System.Drawing.Size(179, 34)
        Me.bLTSM.TabIndex = 9
        Me.bLTSM.Text = "5.1 LTSM"
        Me.bLTSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLTSM.UseVisualStyleBackColor = True
        '
        'btnICT
        '
        Me.btnICT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnICT.Location = New System.Drawing.Point(13, 81)
        Me.btnICT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnICT.Name = "btnICT"
        Me.btnICT.Size = New System.Drawing.Size(179, 34)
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
        Me.tpgAcademic.Margin = New System.Windows.Forms.Padding(4)
        Me.tpgAcademic.Name = "tpgAcademic"
        Me.tpgAcademic.Size = New System.Drawing.Size(223, 281)
        Me.tpgAcademic.TabIndex = 2
        Me.tpgAcademic.Text = "tbp5"
        Me.tpgAcademic.UseVisualStyleBackColor = True
        '
        'btnFoundationPhase
        '
        Me.btnFoundationPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFoundationPhase.Location = New System.Drawing.Point(7, 50)
        Me.btnFoundationPhase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnFoundationPhase.Name = "btnFoundationPhase"
        Me.btnFoundationPhase.Size = New System.Drawing.Size(209, 34)
        Me.btnFoundationPhase.TabIndex = 8
        Me.btnFoundationPhase.Text = "4.2 Foundation Phase"
        Me.btnFoundationPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFoundationPhase.UseVisualStyleBackColor = True
        '
        'btnInterPhase
        '
        Me.btnInterPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInterPhase.Location = New System.Drawing.Point(7, 93)
        Me.btnInterPhase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnInterPhase.Name = "btnInterPhase"
        Me.btnInterPhase.Size = New System.Drawing.Size(209, 34)
        Me.btnInterPhase.TabIndex = 7
        Me.btnInterPhase.Text = "4.3 Intermediate Phase"
        Me.btnInterPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInterPhase.UseVisualStyleBackColor = True
        '
        'btnGr12Achieve
        '
        Me.btnGr12Achieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGr12Achieve.Location = New System.Drawing.Point(8, 221)
        Me.btnGr12Achieve.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnGr12Achieve.Name = "btnGr12Achieve"
        Me.btnGr12Achieve.Size = New System.Drawing.Size(209, 34)
        Me.btnGr12Achieve.TabIndex = 6
        Me.btnGr12Achieve.Text = "4.6 Gr12 Achievement"
        Me.btnGr12Achieve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGr12Achieve.UseVisualStyleBackColor = True
        '
        'btnFET
        '
        Me.btnFET.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFET.Location = New System.Drawing.Point(8, 177)
        Me.btnFET.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnFET.Name = "btnFET"
        Me.btnFET.Size = New System.Drawing.Size(209, 34)
        Me.btnFET.TabIndex = 5
        Me.btnFET.Text = "4.5 FET Phase"
        Me.btnFET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFET.UseVisualStyleBackColor = True
        '
        'btnSeniorPhase
        '
        Me.btnSeniorPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeniorPhase.Location = New System.Drawing.Point(7, 134)
        Me.btnSeniorPhase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSeniorPhase.Name = "btnSeniorPhase"
        Me.btnSeniorPhase.Size = New System.Drawing.Size(209, 34)
        Me.btnSeniorPhase.TabIndex = 2
        Me.btnSeniorPhase.Text = "4.4 Senior Phase"
        Me.btnSeniorPhase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSeniorPhase.UseVisualStyleBackColor = True
        '
        'btnLPerform
        '
        Me.btnLPerform.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLPerform.Location = New System.Drawing.Point(7, 9)
        Me.btnLPerform.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnLPerform.Name = "btnLPerform"
        Me.btnLPerform.Size = New System.Drawing.Size(209, 34)
        Me.btnLPerform.TabIndex = 1
        Me.btnLPerform.Text = "4.1 Learner Performance"
        Me.btnLPerform.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLPerform.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(317, 489)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(231, 36)
        Me.Button14.TabIndex = 8
        Me.Button14.Text = "Exit Program"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(636, 123)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'bForeword
        '
        Me.bForeword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bForeword.Location = New System.Drawing.Point(40, 261)
        Me.bForeword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bForeword.Name = "bForeword"
        Me.bForeword.Size = New System.Drawing.Size(218, 36)
        Me.bForeword.TabIndex = 14
        Me.bForeword.Text = "2. Principal Foreword"
        Me.bForeword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bForeword.UseVisualStyleBackColor = True
        '
        'fMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(635, 569)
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
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "fMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        Me.tcMenu.ResumeLayout(False)
        Me.tb3.ResumeLayout(False)
        Me.tb4.ResumeLayout(False)
        Me.tbp5.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tpgSchoolInfo.ResumeLayout(False)
        Me.tpgResources.ResumeLayout(False)
        Me.tpgAcademic.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lVersion As System.Windows.Forms.Label
    Friend WithEvents bGenInfo As System.Windows.Forms.Button
    Friend WithEvents btnSchoolInfo As System.Windows.Forms.Button
    Friend WithEvents btnLearnerPerform As System.Windows.Forms.Button
    Friend WithEvents bResources As System.Windows.Forms.Button
    Friend WithEvents bPrint As System.Windows.Forms.Button
    Friend WithEvents tcMenu As System.Windows.Forms.TabControl
    Friend WithEvents tb3 As System.Windows.Forms.TabPage
    Friend WithEvents bLearner As System.Windows.Forms.Button
    Friend WithEvents tb4 As System.Windows.Forms.TabPage
    Friend WithEvents bExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lFileName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bAttendance As System.Windows.Forms.Button
    Friend WithEvents tbp5 As System.Windows.Forms.TabPage
    Friend WithEvents txt2 As System.Windows.Forms.Button
    Friend WithEvents txt3 As System.Windows.Forms.Button
    Friend WithEvents txt4 As System.Windows.Forms.Button
    Friend WithEvents txt1 As System.Windows.Forms.Button
    Friend WithEvents btnPerformance As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtAssessment As System.Windows.Forms.Button
    Friend WithEvents txtFinances As System.Windows.Forms.Button
    Friend WithEvents btnLTSM As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpgSchoolInfo As System.Windows.Forms.TabPage
    Friend WithEvents btnAttendance As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnStaffProfile As System.Windows.Forms.Button
    Friend WithEvents btnLearnerInfo As System.Windows.Forms.Button
    Friend WithEvents tpgResources As System.Windows.Forms.TabPage
    Friend WithEvents bLTSM As System.Windows.Forms.Button
    Friend WithEvents btnICT As System.Windows.Forms.Button
    Friend WithEvents tpgAcademic As System.Windows.Forms.TabPage
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents bForeword As System.Windows.Forms.Button
    Friend WithEvents btnStaffDevelop As System.Windows.Forms.Button
    Friend WithEvents btnLPerform As System.Windows.Forms.Button
    Friend WithEvents btnFoundationPhase As System.Windows.Forms.Button
    Friend WithEvents btnInterPhase As System.Windows.Forms.Button
    Friend WithEvents btnGr12Achieve As System.Windows.Forms.Button
    Friend WithEvents btnFET As System.Windows.Forms.Button
    Friend WithEvents btnSeniorPhase As System.Windows.Forms.Button
End Class
