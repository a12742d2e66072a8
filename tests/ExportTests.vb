Namespace Tests

    ''' <summary>
    ''' The start screen's jobs, run on a SA-SAMS data set of one school made here: Export copies
    ''' the year's figures into C:\ExportData\AAPR\2026AAPR500100200.mdb and opens the menu;
    ''' Continue opens the menu on an existing export and refuses before one.
    ''' </summary>
    Public Class ExportTests
        ''' <summary>
        ''' Statements appended to the schema and run as one batch by MakeSams; the expected numbers
        ''' below are traced from these rows. For example, only learners 1 to 3 have a 2026
        ''' LearnerProgression row, which matches the expected enrolment of 3, with 2 female and 1
        ''' male.
        ''' </summary>
        Public Const SamsData As String =
            "INSERT INTO General_Info VALUES ('500100200','Test School','Gauteng','Box','PO Box 1','Town','0001','1 Main Rd','Town','0002','a@b.c','R1','D1','C1','2');" &
            "INSERT INTO SchoolGrades VALUES (12,'Yes');" &
            "INSERT INTO ReportLanguages VALUES (1,'English');" &
            "INSERT INTO Learner_Info VALUES (1,'Male',12,'C',1,3,1,9),(2,'Female',12,'C',1,0,0,0),(3,'Female',3,'C',1,0,0,0),(4,'Male',6,'L',1,0,0,0),(5,'Male',9,'L',1,0,0,0);" &
            "INSERT INTO LearnerProgression VALUES (1,2026),(2,2026),(3,2026);" &
            "INSERT INTO Subjects VALUES (1,'MAT03','Mathematics Grade 3',3),(2,'ENGHL12','English Home Language',12),(3,'PHS12','Physical Sciences',12),(4,'ENGHL06','English Home Language',6),(5,'NSC09','Natural Sciences',9);" &
            "INSERT INTO ReportCycles VALUES (4,2026,4,-1),(1,2026,1,0);" &
            "INSERT INTO ReportMarks VALUES (3,1,4,2026,70,5),(1,2,4,2026,50,4),(2,2,4,2026,50,4),(1,3,4,2026,49,3),(2,3,4,2026,50,4),(1,3,1,2026,10,1),(4,4,4,2026,60,5),(5,5,4,2026,60,5);" &
            "INSERT INTO SchoolTerms VALUES (2026,1,'2026-01-10 00:00:00','2026-03-20 00:00:00');" &
            "INSERT INTO AbsenteeStatistics VALUES ('2026-02-02 00:00:00',3,200,300),('2026-02-02 00:00:00',12,95,100),('2026-06-01 00:00:00',12,1,100);" &
            "INSERT INTO StaffAbsenteeStatistics VALUES ('2026-05-04 00:00:00','E',1900,2000),('2026-05-04 00:00:00','N',99,100);" &
            "INSERT INTO TrainingAttended VALUES ('Maths workshop','District','2026-04-01 00:00:00','Educator');" &
            "INSERT INTO Educators VALUES (1,'A','Smith','REQV 14','C','Paid by State'),(2,'B','Jones','REQV 12','C','Paid by SGB');" &
            "INSERT INTO StaffMembers VALUES ('C','Paid by SGB');" &
            "INSERT INTO SubjectSpecialisation VALUES (1,2);" &
            "INSERT INTO EducatorSubjectsTaught VALUES (1,2,2026),(2,3,2026);" &
            "INSERT INTO Promotions VALUES (2026,3,18,1,1),(2025,3,10,0,0);" &
            "INSERT INTO DisciplinaryRecords VALUES ('Demerit',2026,'Suspended'),('Demerit',2026,NULL);"
        ''' <summary>
        ''' The report database the export should write, named from the year 2026, AAPR and the
        ''' school number in General_Info. It lies outside the per-test working folder, so it is
        ''' reached by this fixed path.
        ''' </summary>
        Public Const ReportFile As String = "C:/ExportData/AAPR/2026AAPR500100200.mdb"

        ''' <summary>Shows the start screen on the test's data and answers the menu by closing it.</summary>
        Public Shared Sub StartOnSams()
            ' The watch timer must run before the form is shown, so that a message box raised
            ' while the screen loads is answered and recorded.
            Modal.Start()
            MakeSams(SamsData)
            ' By default the menu closes as soon as it is shown, so an export click returns. Tests
            ' that read the menu set their own handler after this call.
            Modal.OnModal = Sub(f) If TypeOf f Is fMenu Then f.Close()
            fExportScreen.Show()
            ' Show is not modal, so messages are pumped until the screen is up. WaitFor gives up
            ' after 20 seconds, and its result is not checked.
            Modal.WaitFor(Function() fExportScreen.Visible)
        End Sub

        ''' <summary>Starts the start screen anew, as the program's next start would.</summary>
        Public Shared Sub Restart()
            fExportScreen.Close()
            ' Clearing the default instance makes the next reference build a new form, so its
            ' startup logic runs again.
            My.Forms.fExportScreen = Nothing
            fExportScreen.Show()
            Modal.WaitFor(Function() fExportScreen.Visible)
        End Sub

        ''' <summary>
        ''' Runs a complete export, answering OK or Yes to each box, for tests that start from a
        ''' finished report file.
        ''' </summary>
        Public Shared Sub Export()
            StartOnSams()
            fExportScreen.bExport.PerformClick()
        End Sub

        Public Sub TestExportWritesEachSectionAndOpensTheMenu()
            Dim sMenuFile As String = Nothing
            StartOnSams()
            Modal.OnModal = Sub(f)
                                ' The file name is read from the menu's label before the menu is
                                ' closed.
                                If TypeOf f Is fMenu Then sMenuFile = CType(f, fMenu).lFileName.Text : f.Close()
                            End Sub
            fExportScreen.bExport.PerformClick()
            CheckEqual("", String.Join(" / ", Modal.Boxes), "message boxes")
            CheckEqual("2026AAPR500100200.mdb", sMenuFile, "menu's file")
            For Each sTable In {"tbl_GeneralInfo", "tbl_Enrolment", "tbl_Discipline", "tbl_StaffComposition", "tbl_StaffUtilization",
                                "tbl_EducatorWorkshops", "tbl_StaffAttendance", "tbl_LearnerAttendance", "tbl_LearnerPerformance",
                                "tbl_AcademicPerformance", "tbl_GoodSubjects", "tbl_BadSubjects", "tbl_SubjectAchievements", "tbl_SubjectsOffered"}
                ' Each section table must hold at least one row tagged with the exported year.
                Check(Query(ReportFile, "SELECT * FROM " & sTable & " WHERE DataYear = 2026").Rows.Count > 0, sTable & " has rows")
            Next
            Dim gen As DataRow = Query(ReportFile, "SELECT * FROM tbl_GeneralInfo").Rows(0)
            CheckEqual("500100200|7|Test School| |PO Box 1|Town|English", gen("NatEmis") & "|" & gen("ProvinceCd") & "|" & gen("SchoolName") & "|" & gen("SAPOVillage") & "|" & gen("PostalBox") & "|" & gen("PostOffice") & "|" & gen("LOLT"), "general info")
            Dim enr As DataRow = Query(ReportFile, "SELECT * FROM tbl_Enrolment").Rows(0)
            CheckEqual("3|2|1|1|1|1", enr("TotalEnrolment") & "|" & enr("FEnrolment") & "|" & enr("MEnrolment") & "|" & enr("OEnrolment") & "|" & enr("NutrionalProgramNr") & "|" & enr("TransportNr"), "enrolment")
            Dim dis As DataRow = Query(ReportFile, "SELECT * FROM tbl_Discipline").Rows(0)
            ' The two Demerit records give 2 incidents. Only one of them has an action, Suspended,
            ' so actions and suspensions are each 1.
            CheckEqual("2|1|1", dis("IncidentsNr") & "|" & dis("ActionsNr") & "|" & dis("SuspensionsNr"), "discipline")
            CheckEqual("1|1|0|1", String.Join("|", Query(ReportFile, "SELECT Nr FROM tbl_StaffComposition ORDER BY StaffTypeCD, EmploymentCD").Rows.Cast(Of DataRow).Select(Function(r) r(0))), "staff composition")
            Dim utl As DataRow = Query(ReportFile, "SELECT * FROM tbl_StaffUtilization").Rows(0)
            CheckEqual("1|1|1|1", utl("QualifiedTeachers") & "|" & utl("NotQualifiedTeachers") & "|" & utl("TeachersTeachingQualified") & "|" & utl("TeachersTeachingNotQualified"), "staff utilisation")
            ' Educator 1 teaches subject 2 and specialises in it. Educator 2 teaches subject 3,
            ' PHS12, with no specialisation row, so only educator 2 is listed as not qualified.
            CheckEqual("B Jones|PHS12", String.Join("|", Query(ReportFile, "SELECT TeacherName, SubjectCD FROM tbl_EducatorSubjectQualification WHERE Qualified = 0").Rows(0).ItemArray), "educator teaching without specialisation")
            ' The 2026 grade 3 promotion row gives 18 passed and 2 failed, and 18 of 20 is 90
            ' percent.
            CheckEqual("18|2|90", String.Join("|", Query(ReportFile, "SELECT No_Passed, No_Failed, PassPercentage FROM tbl_LearnerPerformance WHERE DataYear = 2026 AND Grade = 3").Rows(0).ItemArray), "learner performance")
            ' The 2025 promotions row is exported too, as exactly one row for that year.
            CheckEqual(1, Query(ReportFile, "SELECT * FROM tbl_LearnerPerformance WHERE DataYear = 2025").Rows.Count, "earlier year's performance")
        End Sub

        Public Sub TestExportRulesGoodSubjectsAttendanceAndPerformance()
            Export()
            ' GoodGr12 is 50: an average of exactly 50 is good, 49.5 is not; the term 1 mark of
            ' 10 is in no final-promotion cycle.
            CheckEqual("ENGHL06,ENGHL12,MAT03,NSC09", String.Join(",", Query(ReportFile, "SELECT SubjectCode FROM tbl_GoodSubjects ORDER BY SubjectCode").Rows.Cast(Of DataRow).Select(Function(r) r(0))), "good subjects")
            ' PHS12 averages its two cycle 4 marks, 49 and 50, to 49.5, which is below 50, so it
            ' is the only bad subject.
            CheckEqual("PHS12", String.Join(",", Query(ReportFile, "SELECT SubjectCode FROM tbl_BadSubjects ORDER BY SubjectCode").Rows.Cast(Of DataRow).Select(Function(r) r(0))), "bad subjects")
            ' Mark 49 falls in the 40 to 50 band and mark 50 in the 50 to 60 band, so a band's
            ' lower bound is inclusive.
            CheckEqual("49.5|1|1", String.Join("|", Query(ReportFile, "SELECT Performance, c40_50, c50_60 FROM tbl_SubjectAchievements WHERE SubjectCode = 'PHS12'").Rows(0).ItemArray), "subject achievement bands")
            ' Attendance is a percentage to two decimals, per grade over the term's weeks only.
            CheckEqual("66.67", Query(ReportFile, "SELECT Attendance FROM tbl_LearnerAttendance WHERE GradeID = 3").Rows(0)(0), "grade 3 attendance")
            ' Grade 12's February row, 95 of 100, lies in term 1. The June row, 1 of 100, lies
            ' outside it and is left out; otherwise the figure would be 96 of 200.
            CheckEqual("95", Query(ReportFile, "SELECT Attendance FROM tbl_LearnerAttendance WHERE GradeID = 12").Rows(0)(0), "grade 12 attendance")
            ' For educators, 1900 of 2000 gives 95; for other staff, 99 of 100 gives 99.
            CheckEqual("95|99", String.Join("|", Query(ReportFile, "SELECT EducatorAttendance, StaffAttendance FROM tbl_StaffAttendance").Rows(0).ItemArray), "staff attendance")
            ' Grade 3 mathematics: the learner's OBEKey 5 is above 3, so 100 % above.
            CheckEqual("1|70|100|0", String.Join("|", Query(ReportFile, "SELECT CategorySubjectID, Score, LearnersAbove, LearnersBelow FROM tbl_AcademicPerformance WHERE GradeID = 3").Rows(0).ItemArray), "academic performance")
        End Sub

        ''' <summary>
        ''' An empty province must still produce the general info row, with province code 0.
        ''' </summary>
        Public Sub TestExportOfAnUnknownProvinceKeepsTheGeneralInfo()
            StartOnSams()
            ' The relative path resolves against the test's working folder, where MakeSams wrote
            ' the database that the registry names.
            RunSql("SASAMS.mdb", "UPDATE General_Info SET ProvincialDep = ''")
            fExportScreen.bExport.PerformClick()
            CheckEqual("", String.Join(" / ", Modal.Boxes), "message boxes")
            CheckEqual("0|2026|Test School", String.Join("|", Query(ReportFile, "SELECT ProvinceCd, DataYear, SchoolName FROM tbl_GeneralInfo").Rows(0).ItemArray), "general info")
        End Sub

        ''' <summary>
        ''' Button2 is the Continue button. Before any export it must be off, and clicking it must
        ''' open no form and create no report folder.
        ''' </summary>
        Public Sub TestContinueBeforeExportRefuses()
            Dim bMenu As Boolean = False
            StartOnSams()
            ' Any modal form sets the flag. Message boxes go to AnswerBox instead, so they do not
            ' set it.
            Modal.OnModal = Sub(f) bMenu = True
            Check(Not fExportScreen.Button2.Enabled, "Continue is off before an export")
            fExportScreen.Button2.PerformClick()
            Check(Not bMenu, "no menu")
            Check(Not IO.Directory.Exists("C:/ExportData/AAPR"), "no report file")
        End Sub

        Public Sub TestExportThatCannotOpenSamsEndsInTheRefusal()
            Dim bMenu As Boolean = False
            StartOnSams()
            Modal.OnModal = Sub(f) bMenu = True
            ' The registry still names the database, but the file is gone, so the export cannot
            ' read its source. It must end in the refusal text without opening the menu.
            My.Computer.FileSystem.DeleteFile(IO.Path.GetFullPath("SASAMS.mdb"))
            fExportScreen.bExport.PerformClick()
            Check(Modal.Boxes.Any(Function(s) s.Contains("You have not exported your data")), "refusal: " & String.Join(" / ", Modal.Boxes))
            Check(Not bMenu, "no menu")
        End Sub

        Public Sub TestContinueAfterExportOpensTheMenuAndExportAgainAsks()
            Export()
            ' Boxes from the first export are dropped, so the overwrite check sees only the second
            ' export's boxes.
            Modal.Boxes.Clear()
            Dim sMenuFile As String = Nothing
            ' The report file outlives the restart, so the new screen should find it and enable
            ' Continue.
            Restart()
            Modal.OnModal = Sub(f)
                                If TypeOf f Is fMenu Then sMenuFile = CType(f, fMenu).lFileName.Text : f.Close()
                            End Sub
            Check(fExportScreen.Button2.Enabled, "Continue is on after an export")
            fExportScreen.Button2.PerformClick()
            CheckEqual("2026AAPR500100200.mdb", sMenuFile, "menu's file")
            ' Exporting the year again asks before overwriting; No leaves the file as it was.
            RunSql(ReportFile, "UPDATE tbl_Enrolment SET TotalEnrolment = 99")
            ' Only the first box gets No; any later box falls back to OK or Yes.
            Modal.Answers.Enqueue(DialogResult.No)
            fExportScreen.bExport.PerformClick()
            Check(Modal.Boxes.Any(Function(s) s.Contains("Do you want to overwrite the Existing Database?")), "overwrite question: " & String.Join(" / ", Modal.Boxes))
            CheckEqual(99, Query(ReportFile, "SELECT TotalEnrolment FROM tbl_Enrolment").Rows(0)(0), "kept enrolment")
        End Sub

        Public Sub TestExportOfAnotherYearAsksFirst()
            StartOnSams()
            ' 2025 is put at the top of the year list and selected, so the export is for a year
            ' other than the one the screen chose.
            fExportScreen.cbxYear.Items.Insert(0, 2025)
            fExportScreen.cbxYear.SelectedIndex = 0
            Modal.Answers.Enqueue(DialogResult.No)
            fExportScreen.bExport.PerformClick()
            ' The whole box list must equal the warning alone, so no other box appears after No.
            CheckEqual("Exporting Difference Year Data: WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "You are about to EXPORT 2025 data, are you SURE? ", String.Join(" / ", Modal.Boxes), "question, and nothing after No")
            Check(Not IO.Directory.Exists("C:/ExportData/AAPR"), "no export")
        End Sub
    End Class

End Namespace
