' Moves one school's annual report data between the shared DataSet dsTo and the form's grids and
' text boxes, and writes edits back to the database. Each Load method fills a table in dsTo
' through LoadTableCond or LoadTableCondOR, filtered by sPK against NatEmis and DataYear, then
' binds it to a grid or copies values into named controls. Each Save method rebuilds
' pipe-delimited field and value lists from those controls and calls DoUpdate, usually followed by
' DoInsert when DoUpdate returns 0. A section's grid must be loaded before it is saved, because
' the grid saves read cells by the column order the load selected. Learner performance is keyed by
' sEmis alone, with years counted back from iDataYear.
Imports AnnualAcademicReport.modProc

Partial Public Class fMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the bad-subjects rows for the given grades into a grid; sNr gives each grid its own
    ''' table name in dsTo, so several grids can be loaded without overwriting each other's data.
    ''' </summary>
    Private Sub LoadBadSubjects(ByRef dg As DataGridView, iGrades() As Int16, sNr As String)

        Dim sTable As String = "tbl_BadSubjects" & sNr
        Const sTables As String = "  lst_Subjects INNER JOIN tbl_BadSubjects ON lst_Subjects.SubjectCD = tbl_BadSubjects.SubjectCode "
        Const sFields As String = " GradeID, SubjectName, Challenges, Reasons,Resources,Utilization,SubjectCode "
        Dim sGrades As String = ""
        Dim sGradeCrit As String = ""

        ' Builds one OR alternative per grade: for iGrades {10, 11, 12} the lists become
        ' "GradeID|GradeID|GradeID" and "10|11|12" once the trailing pipe is cut off.
        For i As Int16 = 0 To iGrades.Length - 1
            sGrades &= "GradeID|"
            sGradeCrit &= iGrades(i) & "|"
        Next
        ' iGrades must hold at least one grade; with none the string stays empty, LastIndexOf
        ' returns -1 and Substring throws.
        sGrades = sGrades.Substring(0, sGrades.LastIndexOf("|"))
        sGradeCrit = sGradeCrit.Substring(0, sGradeCrit.LastIndexOf("|"))

        ' The last argument orders the rows by grade and then subject name.
        Call LoadTableCondOR(dsTo, sTable, sTables, "NatEmis|DataYear", sPK, sGrades, sGradeCrit, sFields, "GradeID,SubjectName")
        ' Designer columns are kept and bind by their data property names, so SaveBadSubjects can
        ' read cells by position.
        dg.AutoGenerateColumns = False
        dg.DataSource = dsTo.Tables(sTable)

        ' A grid with no rows has its parent container removed from TcMain, so an empty section is
        ' not shown.
        If dg.Rows.Count = 0 Then TcMain.Controls.Remove(dg.Parent)

    End Sub


    ''' <summary>
    ''' Writes the four text columns back, one update per grid row; cell indexes follow the order of
    ''' sFields in LoadBadSubjects (0 GradeID, 2 to 5 the texts, 6 SubjectCode).
    ''' </summary>
    Private Sub SaveBadSubjects(ByRef dg As DataGridView)

        Dim sFieldVals As String
        Dim sCrit As String
        For Each dr As DataGridViewRow In dg.Rows
            ' sPK supplies the NatEmis and DataYear values, followed by the row's grade and
            ' subject code.
            sCrit = sPK & "|" & dr.Cells(0).Value & "|" & dr.Cells(6).Value
            sFieldVals = dr.Cells(2).Value & "|" & dr.Cells(3).Value & "|" & dr.Cells(4).Value & "|" & dr.Cells(5).Value
            ' Update only: each row came from the joined table, so its record is expected to
            ' exist.
            DoUpdate("tbl_BadSubjects", "Challenges|Reasons|Resources|Utilization", sFieldVals, "NatEmis|DataYear|GradeID|SubjectCode", sCrit)
        Next

    End Sub


    ''' <summary>
    ''' Same load pattern as LoadBadSubjects, but the grade column here is called Grade and the
    ''' table carries mark-band columns.
    ''' </summary>
    Private Sub LoadSubjectAchievements(ByRef dg As DataGridView, iGrades() As Int16, sNr As String)

        Dim sTable As String = "tbl_SubjectAchievements" & sNr
        Const sTables As String = "  lst_Subjects INNER JOIN tbl_SubjectAchievements ON lst_Subjects.SubjectCD = tbl_SubjectAchievements.SubjectCode "
        ' Column positions matter: SaveSubjectAchievements reads Target from index 1 and
        ' SubjectCode from index 11 of this list.
        Const sFields As String = " lst_Subjects.SubjectName As SubjectName, Target, c0_30, c30_40, c40_50, c50_60, c60_70, c70_80, c80_90, c90_100, Performance, SubjectCode, Grade"
        Dim sGrades As String = ""
        Dim sGradeCrit As String = ""

        For i As Int16 = 0 To iGrades.Length - 1
            sGrades &= "Grade|"
            sGradeCrit &= iGrades(i) & "|"
        Next
        sGrades = sGrades.Substring(0, sGrades.LastIndexOf("|"))
        sGradeCrit = sGradeCrit.Substring(0, sGradeCrit.LastIndexOf("|"))

        Call LoadTableCondOR(dsTo, sTable, sTables, "NatEmis|DataYear", sPK, sGrades, sGradeCrit, sFields, "Grade,SubjectName")
        dg.AutoGenerateColumns = False
        dg.DataSource = dsTo.Tables(sTable)

        If dg.Rows.Count = 0 Then TcMain.Controls.Remove(dg.Parent)

    End Sub


    ''' <summary>
    ''' Saves only the Target column of each grid row; the mark-band columns shown in the grid are
    ''' not written back.
    ''' </summary>
    Private Sub SaveSubjectAchievements(ByRef dg As DataGridView)

        Dim sCrit As String
        Dim sField As String
        Dim sFieldVal As String

        For Each dr As DataGridViewRow In dg.Rows
            sCrit = sPK & "|" & dr.Cells(11).Value
            sField = "Target"
            sFieldVal = dr.Cells(1).Value
            DoUpdate("tbl_SubjectAchievements", sField, sFieldVal, "NatEmis|DataYear|SubjectCode", sCrit)
        Next

    End Sub


    ''' <summary>
    ''' Copies Grade 12 achievement rows into text boxes found by name: "tb" + QualificationCD +
    ''' prefix + suffix. For QualificationCD 2 and CategorySubjectID 4 the target box is "tb2PGAve";
    ''' a category other than 3 or 4 leaves the prefix empty, giving names such as "tb2Ave".
    ''' </summary>
    Private Sub LoadGr12Achievement()

        LoadTableCond(dsTo, "tbl_Gr12LearnerAchievements", "NatEmis|DataYear", sPK)
        For Each dr As DataRow In dsTo.Tables("tbl_Gr12LearnerAchievements").Rows
            Dim sPrefix As Object = ""
            If dr.Item("CategorySubjectID") = 3 Then
                sPrefix = "P"
            ElseIf dr.Item("CategorySubjectID") = 4 Then
                sPrefix = "PG"
            End If
            Dim sQual As String = dr.Item("QualificationCD")
            ' Only direct children of tpNSCAchievement are searched, and a matching control must
            ' be a TextBox or DirectCast throws.
            For Each ctl As Control In tpNSCAchievement.Controls
                Dim sCtl As String = ctl.Name
                If sCtl = "tb" & sQual & sPrefix & "Ave" Then
                    ctl.Text = dr.Item("Target")
                    Dim tb As TextBox = DirectCast(ctl, TextBox)
                    ' A zero value is highlighted in yellow; only the Target box is made editable,
                    ' while the score and learner boxes keep their designer setting.
                    If dr.Item("Target") = 0 Then tb.BackColor = Color.Yellow
                    tb.ReadOnly = False
                ElseIf sCtl = "tb" & sQual & sPrefix & "AveS" Then
                    ctl.Text = dr.Item("Score")
                    Dim tb As TextBox = DirectCast(ctl, TextBox)
                    If dr.Item("Score") = 0 Then tb.BackColor = Color.Yellow
                ElseIf sCtl = "tb" & sQual & sPrefix & "Achieve" Then
                    ctl.Text = dr.Item("NrLearners")
                    Dim tb As TextBox = DirectCast(ctl, TextBox)
                    If dr.Item("NrLearners") = 0 Then tb.BackColor = Color.Yellow
                End If
            Next
        Next
    End Sub


    ''' <summary>
    ''' Saves the six fixed combinations of QualificationCD 1 to 3 with CategorySubjectID 3 (the "P"
    ''' boxes) and 4 (the "PG" boxes), matching the names used by LoadGr12Achievement.
    ''' </summary>
    Private Sub SaveGr12Achievement()

        Dim sFields As Object = "Target|Score|NrLearners"
        Dim sFieldVals As Object = tb1PAve.Text & "|" & tb1PAveS.Text & "|" & tb1PAchieve.Text
        ' When DoUpdate returns 0 the row is inserted instead; key fields go first in both lists
        ' so names and values stay aligned, e.g. sPK, 1, 3, then Target, Score, NrLearners.
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|1|3") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|1|3|" & sFieldVals)
        End If

        sFieldVals = tb2PAve.Text & "|" & tb2PAveS.Text & "|" & tb2PAchieve.Text
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|2|3") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|2|3|" & sFieldVals)
        End If

        sFieldVals = tb3PAve.Text & "|" & tb3PAveS.Text & "|" & tb3PAchieve.Text
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|3|3") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|3|3|" & sFieldVals)
        End If

        sFieldVals = tb1PGAve.Text & "|" & tb1PGAveS.Text & "|" & tb1PGAchieve.Text
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|1|4") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|1|4|" & sFieldVals)
        End If

        sFieldVals = tb2PGAve.Text & "|" & tb2PGAveS.Text & "|" & tb2PGAchieve.Text
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|2|4") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|2|4|" & sFieldVals)
        End If

        sFieldVals = tb3PGAve.Text & "|" & tb3PGAveS.Text & "|" & tb3PGAchieve.Text
        If DoUpdate("tbl_Gr12LearnerAchievements", sFields, sFieldVals, "NatEmis|DataYear|QualificationCD|CategorySubjectID", sPK & "|3|4") = 0 Then
            DoInsert("tbl_Gr12LearnerAchievements", "NatEmis|DataYear|QualificationCD|CategorySubjectID|" & sFields, sPK & "|3|4|" & sFieldVals)
        End If

    End Sub


    ''' <summary>
    ''' Only the first row of each table is used; with no row the controls keep whatever they
    ''' already showed.
    ''' </summary>
    Private Sub LoadResources()

        LoadTableCond(dsTo, "tbl_Resources", "NatEmis|DataYear", sPK)
        If dsTo.Tables("tbl_Resources").Rows.Count > 0 Then
            Dim dr As DataRow = dsTo.Tables("tbl_Resources").Rows(0)
            ' SetRBvals sets a yes/no radio pair from one stored value, the counterpart of
            ' GetRBvals used when saving.
            SetRBvals(rbYesTB, rbNoTB, dr.Item("LearnerTextbook"))
            SetRBvals(rbYesPolicy, rbNoPolicy, dr.Item("TextbookPolicy"))
            SetRBvals(rbYesSystem, rbNoSystem, dr.Item("TextbookSystem"))
            tbLTSMRetrieved.Text = dbVal(dr.Item("NrRetrieved"))
            SetRBvals(rbChairYes, rbChairNo, dr.Item("LearnerFurniture"))
            SetRBvals(rbRepairYes, rbRepairNo, dr.Item("RepairSystem"))
            tbShortChairs.Text = dbVal(dr.Item("ShortageChairs"))
            tbShortTables.Text = dbVal(dr.Item("ShortageTables"))
            tbShortDesks.Text = dbVal(dr.Item("ShortageDesks"))
            tbBrknChairs.Text = dbVal(dr.Item("BrokenChairs"))
            tbBrknTables.Text = dbVal(dr.Item("BrokenTables"))
            tbBrknDesks.Text = dbVal(dr.Item("BrokenDesks"))
        End If

        ' ICT answers live in their own table but are shown on the same form as the resource
        ' answers.
        LoadTableCond(dsTo, "tbl_ICT", "NatEmis|DataYear", sPK)
        If dsTo.Tables("tbl_ICT").Rows.Count > 0 Then
            Dim dr As DataRow = dsTo.Tables("tbl_ICT").Rows(0)
            SetRBvals(radSupportY, radSupportN, dr.Item("ICTSupportLT"))
            SetRBvals(radLaboratoryY, radLaboratoryN, dr.Item("Laboratories"))
            SetRBvals(radClassY, radClassN, dr.Item("ClassroomPC"))
            SetRBvals(radLibraryY, radLibraryN, dr.Item("LibraryPC"))
            SetRBvals(radPersonnelY, radPersonnelN, dr.Item("OfficePC"))
            SetRBvals(radManagementY, radManagementN, dr.Item("ManagementPC"))
            SetRBvals(radTeacherY, radTeacherN, dr.Item("TeacherPC"))
        End If

    End Sub


    ''' <summary>
    ''' Writes the textbook columns of tbl_Resources; SaveFuniture writes other columns of the same
    ''' row, so on a new key whichever runs first inserts the row and the other updates it.
    ''' </summary>
    Private Sub SaveResources()

        Dim sFields As Object = "LearnerTextbook|TextbookPolicy|TextbookSystem|NrRetrieved"
        Dim sFieldVals As Object = GetRBvals(rbYesTB, rbNoTB) & "|" & GetRBvals(rbYesPolicy, rbNoPolicy) & "|" & GetRBvals(rbYesSystem, rbNoSystem) & "|" & tbLTSMRetrieved.Text
        If DoUpdate("tbl_Resources", sFields, sFieldVals, "NatEmis|DataYear", sPK) = 0 Then
            DoInsert("tbl_Resources", "NatEmis|DataYear|" & sFields, sPK & "|" & sFieldVals)
        End If

    End Sub


    ''' <summary>
    ''' Saves the furniture columns of tbl_Resources and then the ICT answers, each as
    ''' update-or-insert on NatEmis and DataYear.
    ''' </summary>
    Private Sub SaveFuniture()

        Dim sFields As Object = "LearnerFurniture|BrokenChairs|BrokenTables|BrokenDesks|RepairSystem|ShortageChairs|ShortageTables|ShortageDesks"
        Dim sFieldVals As Object = GetRBvals(rbChairYes, rbChairNo) & "|" & tbBrknChairs.Text & "|" & tbBrknTables.Text & "|" & tbBrknDesks.Text & "|" & GetRBvals(rbRepairYes, rbRepairNo) & "|" &
            tbShortChairs.Text & "|" & tbShortTables.Text & "|" & tbShortDesks.Text
        If DoUpdate("tbl_Resources", sFields, sFieldVals, "NatEmis|DataYear", sPK) = 0 Then
            DoInsert("tbl_Resources", "NatEmis|DataYear|" & sFields, sPK & "|" & sFieldVals)
        End If

        ' sFields and sFieldVals are reused for the ICT table; both lists are replaced together so
        ' they stay the same length.
        sFields = "ICTSupportLT|Laboratories|ClassroomPC|LibraryPC|OfficePC|ManagementPC|TeacherPC"
        sFieldVals = GetRBvals(radSupportY, radSupportN) & "|" &
            GetRBvals(radLaboratoryY, radLaboratoryN) & "|" &
            GetRBvals(radClassY, radClassN) & "|" &
            GetRBvals(radLibraryY, radLibraryN) & "|" &
            GetRBvals(radPersonnelY, radPersonnelN) & "|" &
            GetRBvals(radManagementY, radManagementN) & "|" &
            GetRBvals(radTeacherY, radTeacherN)
        If DoUpdate("tbl_ICT", sFields, sFieldVals, "NatEmis|DataYear", sPK) = 0 Then
            DoInsert("tbl_ICT", "NatEmis|DataYear|" & sFields, sPK & "|" & sFieldVals)
        End If

    End Sub


    ''' <summary>
    ''' The left join lists every subject offered by the school, with NrBooks empty where no
    ''' shortage row exists; sorting by NrBooks descending puts subjects with a count first.
    ''' </summary>
    Private Sub LoadShortages()

        Const sTable As String = "tbl_TextbookShortages"
        Const sTables As String = " lst_Subjects INNER JOIN (tbl_SubjectsOffered LEFT JOIN tbl_TextbookShortages ON (tbl_SubjectsOffered.SubjectCode = tbl_TextbookShortages.SubjectCode) AND " _
            & "(tbl_SubjectsOffered.DataYear = tbl_TextbookShortages.DataYear) AND (tbl_SubjectsOffered.NatEMIS = tbl_TextbookShortages.NatEmis)) ON lst_Subjects.SubjectCD = tbl_SubjectsOffered.SubjectCode "
        Const sFields As String = "  Grade,SubjectName,NrBooks,tbl_SubjectsOffered.SubjectCode "
        LoadTableCond(dsTo, sTable, sTables, "tbl_SubjectsOffered.NatEmis|tbl_SubjectsOffered.DataYear", sPK, sFields, "NrBooks desc, SubjectName")
        ' Finds the first row without a positive count and, if rows with counts come before it,
        ' inserts a blank row there as a divider. With counts on every row, or on none (i = 0), no
        ' divider is added.
        For i As Int16 = 0 To dsTo.Tables(sTable).Rows.Count - 1
            Dim iTBnrs As Int16
            ' A blank or unparsable value leaves iTBnrs at 0.
            Int16.TryParse(dbVal(dsTo.Tables(sTable).Rows(i).Item("NrBooks")), iTBnrs)
            If iTBnrs = 0 Then
                If i > 0 Then
                    dsTo.Tables(sTable).Rows.InsertAt(dsTo.Tables(sTable).NewRow, i)
                End If
                Exit For
            End If
        Next
        ' Designer columns are used, and SaveShortages reads them by name.
        dgTBshortages.AutoGenerateColumns = False
        dgTBshortages.DataSource = dsTo.Tables(sTable)
    End Sub


    ''' <summary>
    ''' Saves each grid row that has a book count and a subject code, as update-or-insert keyed by
    ''' school, year, grade and subject.
    ''' </summary>
    Private Sub SaveShortages()

        Dim sCrit As String
        Dim sFieldVal As String

        For Each dr As DataGridViewRow In dgTBshortages.Rows
            Dim iTBnrs As Int16
            Int16.TryParse(dbVal(dr.Cells("dgcTBNumber").Value), iTBnrs)
            ' The length test skips the blank divider row added by LoadShortages, whose subject
            ' code is empty.
            If iTBnrs > 0 And dr.Cells("dgcSubjectCode").Value.ToString.Length > 1 Then
                sCrit = sPK & "|" & dr.Cells("dgcTBGrade").Value & "|" & dr.Cells("dgcSubjectCode").Value
                sFieldVal = dr.Cells("dgcTBNumber").Value
                If DoUpdate("tbl_TextbookShortages", "NRBooks", sFieldVal, "NatEmis|DataYear|GradeID|SubjectCode", sCrit) = 0 Then
                    DoInsert("tbl_TextbookShortages", "NatEmis|DataYear|GradeID|SubjectCode|NRBooks", sCrit & "|" & sFieldVal)
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' Shows pass percentages for the three years before iDataYear: with iDataYear 2019, a grade 12
    ''' row for 2017 has prefix "Year2" and fills txtYear2Gr12Mark.
    ''' </summary>
    Private Sub LoadLearnerPerformance()
        Try
            ' Get data for the previous three years
            Dim prevYear As Integer = iDataYear - 3
            Dim lastYear As Integer = iDataYear - 1

            ' Load the learner performance rows for the school's emis number
            LoadTableCond(dsTo, "tbl_LearnerPerformance", "NatEmis", sEmis)
            ' The table holds every year for the school; rows outside the three-year window are
            ' filtered by GetYearPrefix below.
            Dim dtLearnerPerformance As DataTable = dsTo.Tables("tbl_LearnerPerformance")

            ' Check if the table has rows
            If dtLearnerPerformance.Rows.Count > 0 Then
                ' Loop through each row of the tbl_LearnerPerformance table
                For Each drr As DataRow In dtLearnerPerformance.Rows
                    ' Get the values from the row
                    Dim dataYear As Integer = CInt(drr("DataYear"))
                    Dim grade As Integer = CInt(drr("Grade"))

                    ' Calculate the year prefix based on the current year and data year
                    Dim yearPrefix As String = GetYearPrefix(dataYear, iDataYear)

                    ' Skip the row if the year prefix is empty
                    If yearPrefix = "" Then Continue For

                    ' Build the name of the textbox for the current year and grade
                    Dim textBoxName As String = $"txt{yearPrefix}Gr{grade}Mark"

                    ' Find the textbox using the name
                    Dim foundControls() As Control = Me.Controls.Find(textBoxName, True)


                    ' Update the text of the textbox with the PassPercentage value
                    If foundControls.Length > 0 AndAlso TypeOf foundControls(0) Is TextBox Then
                        ' Controls.Find with True searches nested containers, so the box can sit
                        ' inside tab pages or panels.
                        DirectCast(foundControls(0), TextBox).Text = drr("PassPercentage").ToString()
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure is only reported; rows after the failing one are not loaded.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Updates existing rows only; unlike the other saves there is no DoInsert, so a year without a
    ''' stored grade 12 row is not written.
    ''' </summary>
    Sub SavePrevGr12LearnerPerformance()
        ' Save the Learner Performance of the previous years' grade 12 marks.
        ' txtYear3Gr12Mark, txtYear2Gr12Mark, txtYear1Gr12Mark reference the 3 years before the current data year, e.g. if the year is 2019 then target years will be 2016-2018.

        Dim sFields As Object = "PassPercentage"
        Dim sFieldVals As Object = txtYear3Gr12Mark.Text
        DoUpdate("tbl_LearnerPerformance", sFields, sFieldVals, "NatEmis|DataYear|Grade", sEmis & "|" & (iDataYear - 3) & "|" & "12")

        sFieldVals = txtYear2Gr12Mark.Text
        DoUpdate("tbl_LearnerPerformance", sFields, sFieldVals, "NatEmis|DataYear|Grade", sEmis & "|" & (iDataYear - 2) & "|" & "12")

        sFieldVals = txtYear1Gr12Mark.Text
        DoUpdate("tbl_LearnerPerformance", sFields, sFieldVals, "NatEmis|DataYear|Grade", sEmis & "|" & (iDataYear - 1) & "|" & "12")

    End Sub

    ' Function to calculate the year prefix based on the current year and data year
    Private Function GetYearPrefix(ByVal dataYear As Integer, ByVal currentYear As Integer) As String
        ' For currentYear 2019 and dataYear 2016 diff is 3, giving "Year3"; the same year (0) or a
        ' later year (negative) gives an empty prefix.
        Dim diff As Integer = currentYear - dataYear

        ' If the difference is between 1 and 3, then return the corresponding prefix
        If diff >= 1 AndAlso diff <= 3 Then
            Return "Year" & diff
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Writes the sum of two text values into tb: "12" and "" gives "12".
    ''' </summary>
    Private Sub WorkOutTotal(ByRef tb As TextBox, sVal1 As String, sVal2 As String)

        Dim iVal1, iVal2 As Integer
        Integer.TryParse(sVal1, iVal1)
        Integer.TryParse(sVal2, iVal2)
        ' Blank or non-numeric text counts as 0. Both values and their sum are Integer, so
        ' a sum past the Integer range raises an overflow.
        tb.Text = (iVal1 + iVal2).ToString

    End Sub

End Class
