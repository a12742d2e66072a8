Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bClose = New System.Windows.Forms.Button()
        Me.lProgressYear = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lFilename = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.bPrevious = New System.Windows.Forms.Button()
        Me.bNext = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.TcMain = New System.Windows.Forms.TabControl()
        Me.tpGeneral = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbFees = New System.Windows.Forms.GroupBox()
        Me.radFeesNo = New System.Windows.Forms.RadioButton()
        Me.radFeesYes = New System.Windows.Forms.RadioButton()
        Me.txtGPS = New System.Windows.Forms.TextBox()
        Me.lblGPS = New System.Windows.Forms.Label()
        Me.txtEMIS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tbLevel = New System.Windows.Forms.TextBox()
        Me.tbLOLT = New System.Windows.Forms.TextBox()
        Me.tbQuintile = New System.Windows.Forms.TextBox()
        Me.tbEmail = New System.Windows.Forms.TextBox()
        Me.txtCircuit = New System.Windows.Forms.TextBox()
        Me.tbRegion = New System.Windows.Forms.TextBox()
        Me.tbMunic = New System.Windows.Forms.TextBox()
        Me.tbDistrict = New System.Windows.Forms.TextBox()
        Me.tbProvince = New System.Windows.Forms.TextBox()
        Me.tbPostCode2 = New System.Windows.Forms.TextBox()
        Me.tbTown = New System.Windows.Forms.TextBox()
        Me.tbStreet = New System.Windows.Forms.TextBox()
        Me.tbBuilding = New System.Windows.Forms.TextBox()
        Me.tbPostcode = New System.Windows.Forms.TextBox()
        Me.tbPostOffice = New System.Windows.Forms.TextBox()
        Me.tbPrivatebag = New System.Windows.Forms.TextBox()
        Me.tbPobox = New System.Windows.Forms.TextBox()
        Me.tbSapo = New System.Windows.Forms.TextBox()
        Me.tbSchoolName = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblFees = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gbLocation = New System.Windows.Forms.GroupBox()
        Me.rbSemiRural = New System.Windows.Forms.RadioButton()
        Me.rbRural = New System.Windows.Forms.RadioButton()
        Me.rbUrban = New System.Windows.Forms.RadioButton()
        Me.gbSection = New System.Windows.Forms.GroupBox()
        Me.radSectionNA = New System.Windows.Forms.RadioButton()
        Me.radNonSec21 = New System.Windows.Forms.RadioButton()
        Me.radPartSec21 = New System.Windows.Forms.RadioButton()
        Me.radSec21 = New System.Windows.Forms.RadioButton()
        Me.tbForeword = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtForeFuture = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtForeProgress = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtForeIntro = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblForeword = New System.Windows.Forms.Label()
        Me.tpLearnerInfo = New System.Windows.Forms.TabPage()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.gbHomework = New System.Windows.Forms.GroupBox()
        Me.rad341High = New System.Windows.Forms.RadioButton()
        Me.rad341Mod = New System.Windows.Forms.RadioButton()
        Me.rad341Low = New System.Windows.Forms.RadioButton()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.gbAGM = New System.Windows.Forms.GroupBox()
        Me.rad342High = New System.Windows.Forms.RadioButton()
        Me.rad342Mod = New System.Windows.Forms.RadioButton()
        Me.rad342Low = New System.Windows.Forms.RadioButton()
        Me.gbSIM = New System.Windows.Forms.GroupBox()
        Me.rad343High = New System.Windows.Forms.RadioButton()
        Me.rad343Mod = New System.Windows.Forms.RadioButton()
        Me.rad343Low = New System.Windows.Forms.RadioButton()
        Me.gbPI = New System.Windows.Forms.GroupBox()
        Me.rad344High = New System.Windows.Forms.RadioButton()
        Me.rad344Mod = New System.Windows.Forms.RadioButton()
        Me.rad344Low = New System.Windows.Forms.RadioButton()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.gbCI = New System.Windows.Forms.GroupBox()
        Me.rad321High = New System.Windows.Forms.RadioButton()
        Me.rad321Mod = New System.Windows.Forms.RadioButton()
        Me.rad321Low = New System.Windows.Forms.RadioButton()
        Me.gbEP = New System.Windows.Forms.GroupBox()
        Me.rad322High = New System.Windows.Forms.RadioButton()
        Me.rad322Mod = New System.Windows.Forms.RadioButton()
        Me.rad322Low = New System.Windows.Forms.RadioButton()
        Me.gbMR = New System.Windows.Forms.GroupBox()
        Me.rad333High = New System.Windows.Forms.RadioButton()
        Me.rad333Mod = New System.Windows.Forms.RadioButton()
        Me.rad333Low = New System.Windows.Forms.RadioButton()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.tbExpulsionsConNr = New System.Windows.Forms.TextBox()
        Me.tbExpulsionsRecNr = New System.Windows.Forms.TextBox()
        Me.tbSuspensionsNr = New System.Windows.Forms.TextBox()
        Me.tbHearingsNr = New System.Windows.Forms.TextBox()
        Me.tbActionsNr = New System.Windows.Forms.TextBox()
        Me.tbIncidentsNr = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.tbDisciplineYear = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.dgLearners = New System.Windows.Forms.DataGridView()
        Me.dgcTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcGirls = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcBoys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcOrphans = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgNutrition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTransport = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcFeeExemptNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NatEmis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbStaffInfo = New System.Windows.Forms.TabPage()
        Me.tbDETotal = New System.Windows.Forms.TextBox()
        Me.tbDExpectedNE = New System.Windows.Forms.TextBox()
        Me.tbTNQ = New System.Windows.Forms.TextBox()
        Me.tbTTSNQ = New System.Windows.Forms.TextBox()
        Me.tbTTSQ = New System.Windows.Forms.TextBox()
        Me.tbTQ = New System.Windows.Forms.TextBox()
        Me.tbTNQ1 = New System.Windows.Forms.TextBox()
        Me.tbTTSQ1 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.tbTQ2 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.tbDExpectedE = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.tbSTotal = New System.Windows.Forms.TextBox()
        Me.tbSActualNE = New System.Windows.Forms.TextBox()
        Me.tbSActualE = New System.Windows.Forms.TextBox()
        Me.tbDATotal = New System.Windows.Forms.TextBox()
        Me.tbDActualNE = New System.Windows.Forms.TextBox()
        Me.tbDActualE = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.dgvExtraCurricula = New System.Windows.Forms.DataGridView()
        Me.dgcActivity = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.dgcParticipation = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.tpSubjectQualifications = New System.Windows.Forms.TabPage()
        Me.dgNotQualified = New System.Windows.Forms.DataGridView()
        Me.TeacherName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QualifiedSubjName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nQualifiedSubjName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EDID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QualifiedSubjCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nQualifiedSubjCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.tpDevelopment_Attendance = New System.Windows.Forms.TabPage()
        Me.dgQualifications = New System.Windows.Forms.DataGridView()
        Me.dgcFormal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcNrStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCourses = New System.Windows.Forms.DataGridView()
        Me.dgcTrainingCourse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTrainingAttended = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcQuality = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.dgcProvider = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.tbNrDeveloments = New System.Windows.Forms.TextBox()
        Me.tbNrDevelopment = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.tbAttendances = New System.Windows.Forms.TabPage()
        Me.txtNonAttendance = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.tbNEdTurnover = New System.Windows.Forms.TextBox()
        Me.tbEdTurnover = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.tbNEDAttendance = New System.Windows.Forms.TextBox()
        Me.tbEdAttendance = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.dgLAttendance = New System.Windows.Forms.DataGridView()
        Me.dgcTerm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.tpPerformance = New System.Windows.Forms.TabPage()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.tb9LBelow = New System.Windows.Forms.TextBox()
        Me.tb6LBelow = New System.Windows.Forms.TextBox()
        Me.tb3LBelow = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.tb9LAbove = New System.Windows.Forms.TextBox()
        Me.tb6LAbove = New System.Windows.Forms.TextBox()
        Me.tb3LAbove = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.tb9LAvgS = New System.Windows.Forms.TextBox()
        Me.tb6LAvgS = New System.Windows.Forms.TextBox()
        Me.tb3LAvgS = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.tb9LAvg = New System.Windows.Forms.TextBox()
        Me.tb6LAvg = New System.Windows.Forms.TextBox()
        Me.tb3LAvg = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.tb9NBelow = New System.Windows.Forms.TextBox()
        Me.tb6NBelow = New System.Windows.Forms.TextBox()
        Me.tb3NBelow = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.tb9NAbove = New System.Windows.Forms.TextBox()
        Me.tb6NAbove = New System.Windows.Forms.TextBox()
        Me.tb3NAbove = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.tb9NAvgS = New System.Windows.Forms.TextBox()
        Me.tb6NAvgS = New System.Windows.Forms.TextBox()
        Me.tb3NAvgS = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.tb9NAvg = New System.Windows.Forms.TextBox()
        Me.tb6NAvg = New System.Windows.Forms.TextBox()
        Me.tb3NAvg = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.tpGETFGood = New System.Windows.Forms.TabPage()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.dgFGood = New System.Windows.Forms.DataGridView()
        Me.GradeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpGETFPoor = New System.Windows.Forms.TabPage()
        Me.dgFPoor = New System.Windows.Forms.DataGridView()
        Me.dgcHeader = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcS1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcS2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcS3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.avail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.tpFPAchievement = New System.Windows.Forms.TabPage()
        Me.dgFAchievement = New System.Windows.Forms.DataGridView()
        Me.dgcFSubject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.tpGETIGood = New System.Windows.Forms.TabPage()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.dgIGood = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpGETIPoor = New System.Windows.Forms.TabPage()
        Me.dgIPoor = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.tpIAchievement = New System.Windows.Forms.TabPage()
        Me.dgIAchievement = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.tpGETSGood = New System.Windows.Forms.TabPage()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.dgSGood = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpGETSPoor = New System.Windows.Forms.TabPage()
        Me.dgSPoor = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.tpSAchievement = New System.Windows.Forms.TabPage()
        Me.dgSAchievement = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.tpFETGood = New System.Windows.Forms.TabPage()
        Me.dgFETGood = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubjectCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.tpFETPoor = New System.Windows.Forms.TabPage()
        Me.dgFETPoor = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.tpFETAchievement = New System.Windows.Forms.TabPage()
        Me.dgFETAchievement = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.tpNSCAchievement = New System.Windows.Forms.TabPage()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.tb3PGAchieve = New System.Windows.Forms.TextBox()
        Me.tb2PGAchieve = New System.Windows.Forms.TextBox()
        Me.tb1PGAchieve = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.tb3PGAveS = New System.Windows.Forms.TextBox()
        Me.tb2PGAveS = New System.Windows.Forms.TextBox()
        Me.tb1PGAveS = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.tb3PGAve = New System.Windows.Forms.TextBox()
        Me.tb2PGAve = New System.Windows.Forms.TextBox()
        Me.tb1PGAve = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.tb3PAchieve = New System.Windows.Forms.TextBox()
        Me.tb2PAchieve = New System.Windows.Forms.TextBox()
        Me.tb1PAchieve = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.tb3PAveS = New System.Windows.Forms.TextBox()
        Me.tb2PAveS = New System.Windows.Forms.TextBox()
        Me.tb1PAveS = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.tb3PAve = New System.Windows.Forms.TextBox()
        Me.tb2PAve = New System.Windows.Forms.TextBox()
        Me.tb1PAve = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.tpLTSM = New System.Windows.Forms.TabPage()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgTBshortages = New System.Windows.Forms.DataGridView()
        Me.dgcTBGrade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTBSubject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcTBNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgcSubjectCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.gbLearnerTB = New System.Windows.Forms.GroupBox()
        Me.rbNoTB = New System.Windows.Forms.RadioButton()
        Me.rbYesTB = New System.Windows.Forms.RadioButton()
        Me.tbLTSMRetrieved = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.gbRetrievalpolicy = New System.Windows.Forms.GroupBox()
        Me.rbNoPolicy = New System.Windows.Forms.RadioButton()
        Me.rbYesPolicy = New System.Windows.Forms.RadioButton()
        Me.gbRetrievalSystem = New System.Windows.Forms.GroupBox()
        Me.rbNoSystem = New System.Windows.Forms.RadioButton()
        Me.rbYesSystem = New System.Windows.Forms.RadioButton()
        Me.tpFurniture_ICT = New System.Windows.Forms.TabPage()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.radSupportN = New System.Windows.Forms.RadioButton()
        Me.radSupportY = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.radLaboratoryN = New System.Windows.Forms.RadioButton()
        Me.radLaboratoryY = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.radClassN = New System.Windows.Forms.RadioButton()
        Me.radClassY = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.radLibraryN = New System.Windows.Forms.RadioButton()
        Me.radLibraryY = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.radPersonnelN = New System.Windows.Forms.RadioButton()
        Me.radPersonnelY = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.radManagementN = New System.Windows.Forms.RadioButton()
        Me.radManagementY = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radTeacherN = New System.Windows.Forms.RadioButton()
        Me.radTeacherY = New System.Windows.Forms.RadioButton()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.tbShortDesks = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.tbShortTables = New System.Windows.Forms.TextBox()
        Me.tbShortChairs = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.tbBrknDesks = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.tbBrknTables = New System.Windows.Forms.TextBox()
        Me.tbBrknChairs = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.rbChairNo = New System.Windows.Forms.RadioButton()
        Me.rbChairYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rbRepairNo = New System.Windows.Forms.RadioButton()
        Me.rbRepairYes = New System.Windows.Forms.RadioButton()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.ErrP1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PrintD = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MyPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.TcMain.SuspendLayout()
        Me.tpGeneral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbFees.SuspendLayout()
        Me.gbLocation.SuspendLayout()
        Me.gbSection.SuspendLayout()
        Me.tbForeword.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tpLearnerInfo.SuspendLayout()
        Me.gbHomework.SuspendLayout()
        Me.gbAGM.SuspendLayout()
        Me.gbSIM.SuspendLayout()
        Me.gbPI.SuspendLayout()
        Me.gbCI.SuspendLayout()
        Me.gbEP.SuspendLayout()
        Me.gbMR.SuspendLayout()
        CType(Me.dgLearners, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbStaffInfo.SuspendLayout()
        CType(Me.dgvExtraCurricula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSubjectQualifications.SuspendLayout()
        CType(Me.dgNotQualified, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpDevelopment_Attendance.SuspendLayout()
        CType(Me.dgQualifications, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCourses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAttendances.SuspendLayout()
        CType(Me.dgLAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPerformance.SuspendLayout()
        Me.tpGETFGood.SuspendLayout()
        CType(Me.dgFGood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGETFPoor.SuspendLayout()
        CType(Me.dgFPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFPAchievement.SuspendLayout()
        CType(Me.dgFAchievement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGETIGood.SuspendLayout()
        CType(Me.dgIGood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGETIPoor.SuspendLayout()
        CType(Me.dgIPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpIAchievement.SuspendLayout()
        CType(Me.dgIAchievement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGETSGood.SuspendLayout()
        CType(Me.dgSGood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGETSPoor.SuspendLayout()
        CType(Me.dgSPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSAchievement.SuspendLayout()
        CType(Me.dgSAchievement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFETGood.SuspendLayout()
        CType(Me.dgFETGood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFETPoor.SuspendLayout()
        CType(Me.dgFETPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFETAchievement.SuspendLayout()
        CType(Me.dgFETAchievement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpNSCAchievement.SuspendLayout()
        Me.tpLTSM.SuspendLayout()
        CType(Me.dgTBshortages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbLearnerTB.SuspendLayout()
        Me.gbRetrievalpolicy.SuspendLayout()
        Me.gbRetrievalSystem.SuspendLayout()
        Me.tpFurniture_ICT.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ErrP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'bClose
        Me.bClose.Location = New System.Drawing.Point(767, 575)
        Me.bClose.Margin = New System.Windows.Forms.Padding(2)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(88, 24)
        Me.bClose.TabIndex = 29
        Me.bClose.Text = "Close"
        Me.bClose.UseVisualStyleBackColor = True
        'lProgressYear
        Me.lProgressYear.AutoSize = True
        Me.lProgressYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProgressYear.Location = New System.Drawing.Point(709, 16)
        Me.lProgressYear.Name = "lProgressYear"
        Me.lProgressYear.Size = New System.Drawing.Size(55, 16)
        Me.lProgressYear.TabIndex = 28
        Me.lProgressYear.Text = "Label10"
        Me.lProgressYear.Visible = False
        'Button2
        Me.Button2.Location = New System.Drawing.Point(775, 346)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 45)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "For testing only"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        'Button1
        Me.Button1.Location = New System.Drawing.Point(775, 265)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 42)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "For testing only"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        'lFilename
        Me.lFilename.AutoSize = True
        Me.lFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFilename.Location = New System.Drawing.Point(338, 13)
        Me.lFilename.Name = "lFilename"
        Me.lFilename.Size = New System.Drawing.Size(66, 16)
        Me.lFilename.TabIndex = 25
        Me.lFilename.Text = "lFilename"
        Me.lFilename.Visible = False
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.Control
        Me.Label27.Location = New System.Drawing.Point(8, 3)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(772, 25)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "                                                                                                                                                       ."
        'bPrevious
        Me.bPrevious.Enabled = False
        Me.bPrevious.Location = New System.Drawing.Point(767, 163)
        Me.bPrevious.Margin = New System.Windows.Forms.Padding(2)
        Me.bPrevious.Name = "bPrevious"
        Me.bPrevious.Size = New System.Drawing.Size(88, 24)
        Me.bPrevious.TabIndex = 23
        Me.bPrevious.Text = "Previous Page"
        Me.bPrevious.UseVisualStyleBackColor = True
        'bNext
        Me.bNext.Location = New System.Drawing.Point(767, 122)
        Me.bNext.Margin = New System.Windows.Forms.Padding(2)
        Me.bNext.Name = "bNext"
        Me.bNext.Size = New System.Drawing.Size(88, 24)
        Me.bNext.TabIndex = 22
        Me.bNext.Text = "Next Page"
        Me.bNext.UseVisualStyleBackColor = True
        'bSave
        Me.bSave.Location = New System.Drawing.Point(767, 80)
        Me.bSave.Margin = New System.Windows.Forms.Padding(2)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(88, 24)
        Me.bSave.TabIndex = 21
        Me.bSave.Text = "Save"
        Me.bSave.UseVisualStyleBackColor = True
        'TcMain
        Me.TcMain.Controls.Add(Me.tpGeneral)
        Me.TcMain.Controls.Add(Me.tbForeword)
        Me.TcMain.Controls.Add(Me.tpLearnerInfo)
        Me.TcMain.Controls.Add(Me.tbStaffInfo)
        Me.TcMain.Controls.Add(Me.tpSubjectQualifications)
        Me.TcMain.Controls.Add(Me.tpDevelopment_Attendance)
        Me.TcMain.Controls.Add(Me.tbAttendances)
        Me.TcMain.Controls.Add(Me.tpPerformance)
        Me.TcMain.Controls.Add(Me.tpGETFGood)
        Me.TcMain.Controls.Add(Me.tpGETFPoor)
        Me.TcMain.Controls.Add(Me.tpFPAchievement)
        Me.TcMain.Controls.Add(Me.tpGETIGood)
        Me.TcMain.Controls.Add(Me.tpGETIPoor)
        Me.TcMain.Controls.Add(Me.tpIAchievement)
        Me.TcMain.Controls.Add(Me.tpGETSGood)
        Me.TcMain.Controls.Add(Me.tpGETSPoor)
        Me.TcMain.Controls.Add(Me.tpSAchievement)
        Me.TcMain.Controls.Add(Me.tpFETGood)
        Me.TcMain.Controls.Add(Me.tpFETPoor)
        Me.TcMain.Controls.Add(Me.tpFETAchievement)
        Me.TcMain.Controls.Add(Me.tpNSCAchievement)
        Me.TcMain.Controls.Add(Me.tpLTSM)
        Me.TcMain.Controls.Add(Me.tpFurniture_ICT)
        Me.TcMain.Location = New System.Drawing.Point(12, 31)
        Me.TcMain.Margin = New System.Windows.Forms.Padding(2)
        Me.TcMain.Name = "TcMain"
        Me.TcMain.SelectedIndex = 0
        Me.TcMain.Size = New System.Drawing.Size(748, 593)
        Me.TcMain.TabIndex = 20
        'tpGeneral
        Me.tpGeneral.Controls.Add(Me.Label25)
        Me.tpGeneral.Controls.Add(Me.Panel1)
        Me.tpGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tpGeneral.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGeneral.Name = "tpGeneral"
        Me.tpGeneral.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGeneral.Size = New System.Drawing.Size(740, 567)
        Me.tpGeneral.TabIndex = 0
        Me.tpGeneral.Text = "tpGeneral"
        Me.tpGeneral.UseVisualStyleBackColor = True
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 1)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(190, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "1. General Information"
        'Panel1
        Me.Panel1.Controls.Add(Me.gbFees)
        Me.Panel1.Controls.Add(Me.txtGPS)
        Me.Panel1.Controls.Add(Me.lblGPS)
        Me.Panel1.Controls.Add(Me.txtEMIS)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.tbLevel)
        Me.Panel1.Controls.Add(Me.tbLOLT)
        Me.Panel1.Controls.Add(Me.tbQuintile)
        Me.Panel1.Controls.Add(Me.tbEmail)
        Me.Panel1.Controls.Add(Me.txtCircuit)
        Me.Panel1.Controls.Add(Me.tbRegion)
        Me.Panel1.Controls.Add(Me.tbMunic)
        Me.Panel1.Controls.Add(Me.tbDistrict)
        Me.Panel1.Controls.Add(Me.tbProvince)
        Me.Panel1.Controls.Add(Me.tbPostCode2)
        Me.Panel1.Controls.Add(Me.tbTown)
        Me.Panel1.Controls.Add(Me.tbStreet)
        Me.Panel1.Controls.Add(Me.tbBuilding)
        Me.Panel1.Controls.Add(Me.tbPostcode)
        Me.Panel1.Controls.Add(Me.tbPostOffice)
        Me.Panel1.Controls.Add(Me.tbPrivatebag)
        Me.Panel1.Controls.Add(Me.tbPobox)
        Me.Panel1.Controls.Add(Me.tbSapo)
        Me.Panel1.Controls.Add(Me.tbSchoolName)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.lblFees)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.gbLocation)
        Me.Panel1.Controls.Add(Me.gbSection)
        Me.Panel1.Location = New System.Drawing.Point(18, 23)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(720, 520)
        Me.Panel1.TabIndex = 0
        'gbFees
        Me.gbFees.BackColor = System.Drawing.Color.Yellow
        Me.gbFees.Controls.Add(Me.radFeesNo)
        Me.gbFees.Controls.Add(Me.radFeesYes)
        Me.gbFees.Location = New System.Drawing.Point(173, 394)
        Me.gbFees.Margin = New System.Windows.Forms.Padding(2)
        Me.gbFees.Name = "gbFees"
        Me.gbFees.Padding = New System.Windows.Forms.Padding(2)
        Me.gbFees.Size = New System.Drawing.Size(230, 22)
        Me.gbFees.TabIndex = 5
        Me.gbFees.TabStop = False
        'radFeesNo
        Me.radFeesNo.AutoSize = True
        Me.radFeesNo.Location = New System.Drawing.Point(81, 7)
        Me.radFeesNo.Margin = New System.Windows.Forms.Padding(2)
        Me.radFeesNo.Name = "radFeesNo"
        Me.radFeesNo.Size = New System.Drawing.Size(39, 17)
        Me.radFeesNo.TabIndex = 1
        Me.radFeesNo.TabStop = True
        Me.radFeesNo.Text = "No"
        Me.radFeesNo.UseVisualStyleBackColor = True
        'radFeesYes
        Me.radFeesYes.AutoSize = True
        Me.radFeesYes.Location = New System.Drawing.Point(4, 7)
        Me.radFeesYes.Margin = New System.Windows.Forms.Padding(2)
        Me.radFeesYes.Name = "radFeesYes"
        Me.radFeesYes.Size = New System.Drawing.Size(43, 17)
        Me.radFeesYes.TabIndex = 0
        Me.radFeesYes.TabStop = True
        Me.radFeesYes.Text = "Yes"
        Me.radFeesYes.UseVisualStyleBackColor = True
        'txtGPS
        Me.txtGPS.Location = New System.Drawing.Point(173, 414)
        Me.txtGPS.Margin = New System.Windows.Forms.Padding(2)
        Me.txtGPS.Multiline = True
        Me.txtGPS.Name = "txtGPS"
        Me.txtGPS.ReadOnly = True
        Me.txtGPS.Size = New System.Drawing.Size(536, 17)
        Me.txtGPS.TabIndex = 109
        'lblGPS
        Me.lblGPS.AutoSize = True
        Me.lblGPS.Location = New System.Drawing.Point(28, 417)
        Me.lblGPS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGPS.Name = "lblGPS"
        Me.lblGPS.Size = New System.Drawing.Size(29, 13)
        Me.lblGPS.TabIndex = 108
        Me.lblGPS.Text = "GPS"
        'txtEMIS
        Me.txtEMIS.Location = New System.Drawing.Point(171, 13)
        Me.txtEMIS.Margin = New System.Windows.Forms.Padding(2)
        Me.txtEMIS.Multiline = True
        Me.txtEMIS.Name = "txtEMIS"
        Me.txtEMIS.ReadOnly = True
        Me.txtEMIS.Size = New System.Drawing.Size(536, 17)
        Me.txtEMIS.TabIndex = 106
        Me.txtEMIS.Text = "EMIS"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "EMIS No."
        'Panel5
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(166, 194)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 90)
        Me.Panel5.TabIndex = 104
        'Panel4
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(166, 83)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 98)
        Me.Panel4.TabIndex = 103
        'tbLevel
        Me.tbLevel.Location = New System.Drawing.Point(568, 286)
        Me.tbLevel.Margin = New System.Windows.Forms.Padding(2)
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.ReadOnly = True
        Me.tbLevel.Size = New System.Drawing.Size(38, 20)
        Me.tbLevel.TabIndex = 102
        Me.tbLevel.Text = "2"
        Me.tbLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tbLOLT
        Me.tbLOLT.Location = New System.Drawing.Point(173, 451)
        Me.tbLOLT.Margin = New System.Windows.Forms.Padding(2)
        Me.tbLOLT.Name = "tbLOLT"
        Me.tbLOLT.ReadOnly = True
        Me.tbLOLT.Size = New System.Drawing.Size(536, 20)
        Me.tbLOLT.TabIndex = 93
        Me.tbLOLT.Text = "Afrikaans,English"
        'tbQuintile
        Me.tbQuintile.BackColor = System.Drawing.SystemColors.Control
        Me.tbQuintile.Location = New System.Drawing.Point(173, 430)
        Me.tbQuintile.Margin = New System.Windows.Forms.Padding(2)
        Me.tbQuintile.MaxLength = 0
        Me.tbQuintile.Name = "tbQuintile"
        Me.tbQuintile.Size = New System.Drawing.Size(52, 20)
        Me.tbQuintile.TabIndex = 2
        Me.tbQuintile.Tag = ""
        Me.tbQuintile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tbEmail
        Me.tbEmail.Location = New System.Drawing.Point(173, 376)
        Me.tbEmail.Margin = New System.Windows.Forms.Padding(2)
        Me.tbEmail.Name = "tbEmail"
        Me.tbEmail.ReadOnly = True
        Me.tbEmail.Size = New System.Drawing.Size(536, 20)
        Me.tbEmail.TabIndex = 90
        Me.tbEmail.Text = "sampleschool@school.example"
        'txtCircuit
        Me.txtCircuit.BackColor = System.Drawing.SystemColors.Control
        Me.txtCircuit.Location = New System.Drawing.Point(173, 358)
        Me.txtCircuit.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCircuit.Name = "txtCircuit"
        Me.txtCircuit.Size = New System.Drawing.Size(536, 20)
        Me.txtCircuit.TabIndex = 1
        'tbRegion
        Me.tbRegion.Location = New System.Drawing.Point(173, 340)
        Me.tbRegion.Margin = New System.Windows.Forms.Padding(2)
        Me.tbRegion.Name = "tbRegion"
        Me.tbRegion.ReadOnly = True
        Me.tbRegion.Size = New System.Drawing.Size(536, 20)
        Me.tbRegion.TabIndex = 88
        'tbMunic
        Me.tbMunic.Location = New System.Drawing.Point(173, 320)
        Me.tbMunic.Margin = New System.Windows.Forms.Padding(2)
        Me.tbMunic.Multiline = True
        Me.tbMunic.Name = "tbMunic"
        Me.tbMunic.ReadOnly = True
        Me.tbMunic.Size = New System.Drawing.Size(536, 17)
        Me.tbMunic.TabIndex = 87
        Me.tbMunic.Text = "Bloemfontein"
        'tbDistrict
        Me.tbDistrict.Location = New System.Drawing.Point(173, 305)
        Me.tbDistrict.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDistrict.Multiline = True
        Me.tbDistrict.Name = "tbDistrict"
        Me.tbDistrict.ReadOnly = True
        Me.tbDistrict.Size = New System.Drawing.Size(536, 17)
        Me.tbDistrict.TabIndex = 86
        Me.tbDistrict.Text = "Motheo"
        'tbProvince
        Me.tbProvince.Location = New System.Drawing.Point(173, 267)
        Me.tbProvince.Margin = New System.Windows.Forms.Padding(2)
        Me.tbProvince.Name = "tbProvince"
        Me.tbProvince.ReadOnly = True
        Me.tbProvince.Size = New System.Drawing.Size(536, 20)
        Me.tbProvince.TabIndex = 85
        Me.tbProvince.Text = "Free State"
        'tbPostCode2
        Me.tbPostCode2.Location = New System.Drawing.Point(173, 249)
        Me.tbPostCode2.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostCode2.Multiline = True
        Me.tbPostCode2.Name = "tbPostCode2"
        Me.tbPostCode2.ReadOnly = True
        Me.tbPostCode2.Size = New System.Drawing.Size(536, 17)
        Me.tbPostCode2.TabIndex = 84
        'tbTown
        Me.tbTown.Location = New System.Drawing.Point(173, 228)
        Me.tbTown.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTown.Name = "tbTown"
        Me.tbTown.ReadOnly = True
        Me.tbTown.Size = New System.Drawing.Size(536, 20)
        Me.tbTown.TabIndex = 83
        'tbStreet
        Me.tbStreet.Location = New System.Drawing.Point(173, 210)
        Me.tbStreet.Margin = New System.Windows.Forms.Padding(2)
        Me.tbStreet.Name = "tbStreet"
        Me.tbStreet.ReadOnly = True
        Me.tbStreet.Size = New System.Drawing.Size(536, 20)
        Me.tbStreet.TabIndex = 82
        'tbBuilding
        Me.tbBuilding.Location = New System.Drawing.Point(173, 192)
        Me.tbBuilding.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBuilding.Name = "tbBuilding"
        Me.tbBuilding.ReadOnly = True
        Me.tbBuilding.Size = New System.Drawing.Size(536, 20)
        Me.tbBuilding.TabIndex = 81
        'tbPostcode
        Me.tbPostcode.Location = New System.Drawing.Point(173, 162)
        Me.tbPostcode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostcode.Name = "tbPostcode"
        Me.tbPostcode.ReadOnly = True
        Me.tbPostcode.Size = New System.Drawing.Size(536, 20)
        Me.tbPostcode.TabIndex = 80
        'tbPostOffice
        Me.tbPostOffice.Location = New System.Drawing.Point(173, 140)
        Me.tbPostOffice.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostOffice.Name = "tbPostOffice"
        Me.tbPostOffice.ReadOnly = True
        Me.tbPostOffice.Size = New System.Drawing.Size(536, 20)
        Me.tbPostOffice.TabIndex = 79
        'tbPrivatebag
        Me.tbPrivatebag.Location = New System.Drawing.Point(173, 120)
        Me.tbPrivatebag.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPrivatebag.Name = "tbPrivatebag"
        Me.tbPrivatebag.ReadOnly = True
        Me.tbPrivatebag.Size = New System.Drawing.Size(536, 20)
        Me.tbPrivatebag.TabIndex = 78
        'tbPobox
        Me.tbPobox.Location = New System.Drawing.Point(173, 101)
        Me.tbPobox.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPobox.Multiline = True
        Me.tbPobox.Name = "tbPobox"
        Me.tbPobox.ReadOnly = True
        Me.tbPobox.Size = New System.Drawing.Size(536, 17)
        Me.tbPobox.TabIndex = 77
        'tbSapo
        Me.tbSapo.Location = New System.Drawing.Point(173, 83)
        Me.tbSapo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSapo.Multiline = True
        Me.tbSapo.Name = "tbSapo"
        Me.tbSapo.ReadOnly = True
        Me.tbSapo.Size = New System.Drawing.Size(536, 17)
        Me.tbSapo.TabIndex = 76
        'tbSchoolName
        Me.tbSchoolName.Location = New System.Drawing.Point(172, 28)
        Me.tbSchoolName.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSchoolName.Multiline = True
        Me.tbSchoolName.Name = "tbSchoolName"
        Me.tbSchoolName.ReadOnly = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
