' Loads and saves the staff, educator, attendance and academic performance pages of the form
' against database tables. Each Load method fills the shared DataSet dsTo through LoadTableCond,
' then copies the first row into text boxes or binds a table to a grid. Each Save method writes
' back through DoUpdate, DoInsert or DoDeleteAll, passing field names and values as pipe-separated
' lists whose positions pair up. sPK supplies the values for the "NatEmis|DataYear" key fields.
' Single-row pages update first and insert only when DoUpdate returns 0, while grid pages either
' delete the year's rows and reinsert every grid row or update each grid row in place.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the two expected counts into tbl_StaffComposition. The first uses key values
    ''' StaffTypeCD 1 and the second StaffTypeCD 2, with EmploymentCD and NumberTypeCD both 1. The
    ''' five key fields line up with sPK's two values followed by "1|1|1" or "2|1|1".
    ''' </summary>
    Public Sub SaveStaffProfile()
        Dim sField As Object = "Nr"
        Dim sValue As Object = tbDExpectedE.Text
        ' If no existing row was updated (DoUpdate returned 0), a new row is inserted with the
        ' same key values plus Nr, so the row exists after one save either way.
        If DoUpdate("tbl_StaffComposition", sField, sValue, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|1|1|1") = 0 _
          Then DoInsert("tbl_StaffComposition", "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|" & sField, sPK & "|1|1|1|" & sValue)
        sValue = tbDExpectedNE.Text
        If DoUpdate("tbl_StaffComposition", sField, sValue, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|2|1|1") = 0 _
          Then DoInsert("tbl_StaffComposition", "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|" & sField, sPK & "|2|1|1|" & sValue)

    End Sub
    Public Sub LoadStaffUtilization()
        LoadTableCond(dsTo, "tbl_StaffUtilization", "NatEmis|DataYear", sPK)
        ' Only the first matching row is read; an empty result leaves the text boxes as they were.
        If dsTo.Tables("tbl_StaffUtilization").Rows.Count > 0 Then
            Try
                With dsTo.Tables("tbl_StaffUtilization").Rows(0)
                    tbTQ.Text = dbVal(.Item("QualifiedTeachers"))
                    tbTNQ.Text = dbVal(.Item("NotQualifiedTeachers"))
                    tbTTSQ.Text = dbVal(.Item("TeachersTeachingQualified"))
                    tbTTSNQ.Text = dbVal(.Item("TeachersTeachingNotQualified"))

                End With
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds der_Educ, which has one grid row per qualified/not-qualified subject pair of each
    ''' educator. dgNotQualified shows it and SaveEducatorSubjects reads it back.
    ''' </summary>
    Public Sub LoadEducatorSubjects()
        Try
            Dim dt As New DataTable
            dt.Columns.Add("TeacherName", GetType(System.String))
            dt.Columns.Add("QualifiedSubjName", GetType(System.String))
            dt.Columns.Add("nQualifiedSubjName", GetType(System.String))
            dt.Columns.Add("Duration", GetType(System.Int32))
            dt.Columns.Add("EDID", GetType(System.Int32))
            dt.Columns.Add("QualifiedSubjCode", GetType(System.String))
            dt.Columns.Add("nQualifiedSubjCode", GetType(System.String))
            dt.TableName = "der_Educ"
            Dim sTable As String = "lst_Subjects INNER JOIN tbl_EducatorSubjectQualification On lst_Subjects.SubjectCD = tbl_EducatorSubjectQualification.SubjectCD"
            Dim sSelect As String = "TeacherName, Qualified, SubjectName, Duration," &
                "lst_Subjects.SubjectCD,EDID "
            ' Qualified is matched as 0 for the not-qualified list and -1, the stored true value,
            ' for the qualified list; both are ordered by TeacherName.
            LoadTableCond(dsTo, "temp_EdNotQual", sTable, "NatEmis|DataYear|Qualified", sPK & "|0", sSelect, "TeacherName")
            LoadTableCond(dsTo, "temp_EdQual", sTable, "NatEmis|DataYear|Qualified", sPK & "|-1", sSelect, "TeacherName")

            ' The distinct EdIDs of both lists together drive the loop. Each list is matched to
            ' each teacher by EDID.
            Dim dtEd As DataTable = dsTo.Tables("temp_EdNotQual").DefaultView.ToTable(True, "EdID")
            ' The merge can hold an EdID twice when an educator appears in both lists, so the next
            ' line takes the distinct values again.
            dtEd.Merge(dsTo.Tables("temp_EdQual").DefaultView.ToTable(True, "EdID"))
            dtEd = dtEd.DefaultView.ToTable(True, "EdID")

            For i As Int16 = 0 To dtEd.Rows.Count - 1
                Dim iEdID As Int16 = dtEd.Rows(i).Item("EdID")
                Dim MasterRow() As DataRow = dsTo.Tables("temp_EdQual").Select("EDID =" & iEdID)
                Dim LesserRows() As DataRow = dsTo.Tables("temp_EdNotQual").Select("EDID =" & iEdID)
                ' The longer list goes first, so CreateEdTable adds one row per entry and the
                ' shorter list fills those rows in order. On equal lengths the not-qualified list
                ' goes first.
                If MasterRow.Length > LesserRows.Length Then
                    CreateEdTable(dt, MasterRow, LesserRows)
                Else
                    CreateEdTable(dt, LesserRows, MasterRow)
                End If

            Next
            dgNotQualified.AutoGenerateColumns = False
            dgNotQualified.DataSource = dt
            dsTo.Tables.Add(dt)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' iRow records where this educator's rows start, so the second loop fills the rows just added
    ''' rather than earlier ones. For example, 3 qualified and 1 not-qualified subject add 3 rows,
    ''' and the not-qualified subject lands in the first of them.
    ''' </summary>
    Private Sub CreateEdTable(ByRef tbl As DataTable, ByVal mRows() As DataRow, ByVal lRows() As DataRow)
        Dim dr As DataRow
        Dim iRow As Int16 = tbl.Rows.Count

        For Each dr In mRows
            If dr("Qualified") = True Then
                ' A qualified entry from the longer list gets Duration "0", which the Int32 column
                ' converts; the not-qualified columns stay empty until the second loop.
                tbl.Rows.Add(dr("TeacherName"), dr("SubjectName"), "", "0", dr("EDID"), dr("SubjectCD"), "")
            Else
                tbl.Rows.Add(dr("TeacherName"), "", dr("SubjectName"), dr("Duration"), dr("EDID"), "", dr("SubjectCD"))
            End If
        Next
        ' Because mRows is never shorter than lRows, iRow stays within the rows added above. The
        ' two lists come from opposite Qualified values, so the second loop fills only the side
        ' the first loop left empty.
        For Each dr In lRows
            If dr("Qualified") = True Then
                tbl.Rows(iRow)("QualifiedSubjName") = dr("SubjectName")
                tbl.Rows(iRow)("QualifiedSubjCode") = dr("SubjectCD")
            Else
                tbl.Rows(iRow)("nQualifiedSubjName") = dr("SubjectName")
                tbl.Rows(iRow)("nQualifiedSubjCode") = dr("SubjectCD")
                tbl.Rows(iRow)("Duration") = dr("Duration")
            End If
            iRow += 1
        Next
    End Sub
    ''' <summary>
    ''' Only rows with a not-qualified subject code longer than one character are saved, which skips
    ''' the "" codes that CreateEdTable gives qualified-only rows. Only Duration is written, matched
    ''' on EDID, the subject code and Qualified 0.
    ''' </summary>
    Public Sub SaveEducatorSubjects()
        Dim sUpdate As String
        For Each dgrow As DataGridViewRow In dgNotQualified.Rows
            If (Convert.ToString(dgrow.Cells("nQualifiedSubjCode").Value).Length > 1) Then
                sUpdate = sPK & "|" & (dgrow.Cells("EDID").Value & "|" & dgrow.Cells("nQualifiedSubjCode").Value & "|0")
                DoUpdate("tbl_EducatorSubjectQualification", "Duration", dgrow.Cells("Duration").Value, "NatEmis|DataYear|EDID|SubjectCD|Qualified", sUpdate)
            End If
        Next
    End Sub
    Private Sub LoadEducatorWorkshops()
        LoadTableCond(dsTo, "tbl_EducatorWorkshops", "NatEmis|DataYear", sPK)
        LoadTable2(dsTo, "lst_TrainingQuality")
        ' Turning off auto-generation before binding keeps the grid to its designer columns, which
        ' the lines below map to table fields.
        dgCourses.AutoGenerateColumns = False

        ' The combo column shows Quality from the lookup list but stores and binds
        ' TrainingQualityCD.
        With CType(dgCourses.Columns("dgcQuality"), DataGridViewComboBoxColumn)
            .DataSource = dsTo.Tables("lst_TrainingQuality")
            .ValueMember = "TrainingQualityCD"
            .DisplayMember = "Quality"
            .DataPropertyName = "TrainingQualityCD"
        End With
        CType(dgCourses.Columns("dgcTrainingCourse"), DataGridViewTextBoxColumn).DataPropertyName = "Workshop"
        CType(dgCourses.Columns("dgcTrainingAttended"), DataGridViewTextBoxColumn).DataPropertyName = "NrAttended"
        CType(dgCourses.Columns("dgcProvider"), DataGridViewTextBoxColumn).DataPropertyName = "Provider"
        dgCourses.DataSource = dsTo.Tables("tbl_EducatorWorkshops")
        LoadTableCond(dsTo, "tbl_Development", "NatEmis|DataYear", sPK)
        If dsTo.Tables("tbl_Development").Rows.Count > 0 Then
            With dsTo.Tables("tbl_Development").Rows(0)
                tbNrDeveloments.Text = dbVal(.Item("NRInvolved"))
            End With
        End If
    End Sub
    ''' <summary>
    ''' Replaces all of the year's workshops with the current grid contents, then upserts the single
    ''' NRInvolved value into tbl_Development.
    ''' </summary>
    Private Sub SaveEducatorWorkshops()
        DoDeleteAll("tbl_EducatorWorkshops", iDataYear)
        'save the workshops
        Dim sField As String = "Workshop|NrAttended|TrainingQualityCD|Provider"
        Dim sValue As String
        ' Count - 2 stops before the last grid row, which is the grid's blank entry row when
        ' adding rows is allowed.
        For i As Int16 = 0 To dgCourses.Rows.Count - 2

            Dim cWork As DataGridViewTextBoxCell = CType(dgCourses.Rows(i).Cells("dgcTrainingCourse"), DataGridViewTextBoxCell)
            Dim cAttended As DataGridViewTextBoxCell = CType(dgCourses.Rows(i).Cells("dgcTrainingAttended"), DataGridViewTextBoxCell)
            Dim cQual As DataGridViewComboBoxCell = CType(dgCourses.Rows(i).Cells("dgcQuality"), DataGridViewComboBoxCell)
            Dim cProvider As DataGridViewTextBoxCell = CType(dgCourses.Rows(i).Cells("dgcProvider"), DataGridViewTextBoxCell)
            sValue = dbVal(cWork.Value) & "|" & dbVal(cAttended.Value) & "|" & dbVal(cQual.Value) _
                & "|" & dbVal(cProvider.Value)
            ' Every grid row is inserted, including rows whose cells are all empty, because no
            ' emptiness check is made here.
            DoInsert("tbl_EducatorWorkshops", "NatEmis|DataYear|" & sField, sPK & "|" & sValue)
        Next
        sField = "NRInvolved"
        sValue = tbNrDeveloments.Text
        If DoUpdate("tbl_Development", sField, sValue, "NatEmis|DataYear", sPK) = 0 _
            Then DoInsert("tbl_Development", "NatEmis|DataYear|" & sField, sPK & "|" & sValue)
    End Sub
    Private Sub LoadEducatorFormal()
        LoadTableCond(dsTo, "tbl_EducatorFormalQualification", "NatEmis|DataYear", sPK)

        dgQualifications.AutoGenerateColumns = False
        dgQualifications.DataSource = dsTo.Tables("tbl_EducatorFormalQualification")
    End Sub
    ''' <summary>
    ''' Deletes the year's formal qualifications and reinserts each grid row that has both a
    ''' qualification and a staff count.
    ''' </summary>
    Private Sub SaveEducatorFormal()
        Try
            DoDeleteAll("tbl_EducatorFormalQualification", iDataYear)
            Dim sField As String, sValue As String, sNStaff As String
            For iRow As Int16 = 0 To dgQualifications.Rows.Count - 1
                ' The blank entry row at the bottom of the grid is skipped by IsNewRow.
                If Not dgQualifications.Rows(iRow).IsNewRow Then
                    sField = "NrAttained"
                    sNStaff = dbVal(dgQualifications.Rows(iRow).Cells("dgcNrStaff").Value)
                    sValue = dbVal(dgQualifications.Rows(iRow).Cells("dgcFormal").Value)
                    ' Both values must be non-empty after dbVal; a row missing either one is
                    ' silently dropped.
                    If sNStaff.Length >= 1 And sValue.Length >= 1 Then
                        sField = "NatEmis|DataYear|FormalQualification|" & sField
                        sValue = sPK & "|" & sValue & "|" & sNStaff
                        DoInsert("tbl_EducatorFormalQualification", sField, sValue)
                    End If
                End If
            Next
        Catch ex As Exception
            ' Rows inserted before a duplicate stay saved, because the delete above has already
            ' run. The duplicate error shows its own message.
            If ex.Message.Contains("duplicate values") Then
                System.Windows.Forms.MessageBox.Show("Unable To save this Page due To duplicate qualifications. Please remove the duplicate row And add the Number Of staff together.", "Duplicates detected", MessageBoxButtons.OK)
            Else
                System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
            End If
        End Try
    End Sub
    Private Sub LoadStaffAttendance()
        LoadTableCond(dsTo, "tbl_StaffAttendance", "NatEmis|DataYear", sPK)
        ' With no saved row the text boxes keep their current text.
        If dsTo.Tables("tbl_StaffAttendance").Rows.Count = 0 Then Return
        With dsTo.Tables("tbl_StaffAttendance").Rows(0)
            tbEdAttendance.Text = dbVal(.Item("EducatorAttendance"))
            tbNEDAttendance.Text = dbVal(.Item("StaffAttendance"))
            tbEdTurnover.Text = dbVal(.Item("EducatorTurnoverReason"))
            tbNEdTurnover.Text = dbVal(.Item("StaffTurnoverReason"))
        End With
    End Sub
    ''' <summary>
    ''' Only the two turnover reasons are written, and only into an existing row; nothing is
    ''' inserted when DoUpdate matches no row.
    ''' </summary>
    Private Sub SaveStaffAttendance()
        Dim sField As Object = "EducatorTurnoverReason|StaffTurnoverReason"
        Dim sValue As Object = tbEdTurnover.Text & "|" & tbNEdTurnover.Text
        DoUpdate("tbl_StaffAttendance", sField, sValue, "NatEmis|DataYear", sPK)
    End Sub
    ''' <summary>
    ''' Pivots tbl_LearnerAttendance into a grid with one row per term and one column per grade.
    ''' </summary>
    Private Sub LoadLearnerAttendance()
        Try
            LoadTableCond(dsTo, "tbl_LearnerAttendance", "NatEmis|DataYear", sPK)
            Dim dtAtt As New DataTable
            dtAtt.Columns.Add("Term", GetType(System.String))

            ' One "Gr" column is added per distinct GradeID, for example Gr3 for GradeID 3.
            For Each dr As DataRow In dsTo.Tables("tbl_LearnerAttendance").DefaultView.ToTable(True, "GradeID").Rows
                dtAtt.Columns.Add("Gr" & dr("GradeID"), GetType(System.String))
            Next

            For i As Int16 = 1 To 4
                dtAtt.Rows.Add("Term " & i)
            Next

            For Each dr As DataRow In dsTo.Tables("tbl_LearnerAttendance").Rows
                ' The value is placed by term and grade, so Term 2, GradeID 5, Attendance 90 sets
                ' row index 1, column Gr5 to 90. A Term outside 1 to 4 throws and reaches the
                ' catch below.
                dtAtt.Rows(dr("Term") - 1)("Gr" & dr("GradeID")) = dr("Attendance")
            Next
            dgLAttendance.DataSource = dtAtt
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
        End Try

    End Sub
    Private Sub LoadNonAttendance()
        LoadTableCond(dsTo, "tbl_ManagementOfAttendance", "NatEmis|DataYear", sPK)
        Try
            ' Rows(0) throws when no row was loaded; the empty catch then leaves txtNonAttendance
            ' unchanged.
            With dsTo.Tables("tbl_ManagementOfAttendance").Rows(0)
                txtNonAttendance.Text = dbVal(.Item("Answer"))
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the year's answer and inserts the current text. The key comes from sEmis and
    ''' iDataYear rather than from sPK.
    ''' </summary>
    Private Sub SaveNonAttendance()
        DoDeleteAll("tbl_ManagementOfAttendance", iDataYear)
        Dim sField As Object = "NatEMIS|DataYear|Answer"
        Dim sValue As Object = sEmis & "|" & iDataYear & "|" & txtNonAttendance.Text
        DoInsert("tbl_ManagementOfAttendance", sField, sValue)
    End Sub
    ''' <summary>
    ''' Fills the performance page by building control names from each row. GradeID 3 with
    ''' CategorySubjectID 1 targets tb3NAvg, tb3NAvgS, tb3NAbove and tb3NBelow; any other category
    ''' uses L.
    ''' </summary>
    Private Sub LoadAcademicPerformance()
        LoadTableCond(dsTo, "tbl_AcademicPerformance", "NatEmis|DataYear", sPK)
        Dim sField As String
        For Each dr As DataRow In dsTo.Tables("tbl_AcademicPerformance").Rows
            If dr("CategorySubjectID") = 1 Then sField = "N" Else sField = "L"
            Dim sGrade As String = dr("GradeID")
            For Each c As Control In tpPerformance.Controls
                Select Case c.Name
                    Case "tb" & sGrade & sField & "Avg"
                        c.Text = dr("Target")
                        Dim t As TextBox = CType(c, TextBox)
                        ' A zero target is highlighted, and every target box loaded here is made
                        ' editable.
                        If dr("Target") = 0 Then
                            t.BackColor = Color.Yellow
                        End If
                        t.ReadOnly = False
                    Case "tb" & sGrade & sField & "AvgS"
                        c.Text = dr("Score")

                    Case "tb" & sGrade & sField & "Above"
                        c.Text = dr("LearnersAbove")
                    Case "tb" & sGrade & sField & "Below"
                        c.Text = dr("LearnersBelow")
                End Select

            Next
        Next
    End Sub
    Private Sub LoadRepPerformance()
        Dim sRepTable As String = "rep_Performance"
        Dim sTable As String = "  lst_PerformanceCategory INNER JOIN tbl_AcademicPerformance On lst_PerformanceCategory.CategorySubjectID = tbl_AcademicPerformance.CategorySubjectID "
        ' The selected columns are renamed for the report: GradeID becomes text such as "Gr 3",
        ' and CategorySubjectID carries the category name from lst_PerformanceCategory.
        Dim sSelect As String = " 'Gr ' & GradeID as GradeID,CategorySubject as CategorySubjectID,Target,Score,LearnersAbove,LearnersBelow "

        LoadTableCond(dsTo, sRepTable, sTable, "NatEmis|DataYear", sPK, sSelect, "")
    End Sub
    ''' <summary>
    ''' Saves only the targets of grades 3, 6 and 9, skipping empty boxes and "0". N boxes map to
    ''' CategorySubjectID 1 and L boxes to 2, matching LoadAcademicPerformance.
    ''' </summary>
    Private Sub SavePerformance()
        If tb3LAvg.Text.Length >= 1 And tb3LAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb3LAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|3|2")
        End If
        If tb6LAvg.Text.Length >= 1 And tb6LAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb6LAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|6|2")
        End If
        If tb9LAvg.Text.Length >= 1 And tb9LAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb9LAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|9|2")
        End If
        If tb3NAvg.Text.Length >= 1 And tb3NAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb3NAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|3|1")
        End If
        If tb6NAvg.Text.Length >= 1 And tb6NAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb6NAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|6|1")
        End If
        If tb9NAvg.Text.Length >= 1 And tb9NAvg.Text <> "0" Then
            DoUpdate("tbl_AcademicPerformance", "Target", tb9NAvg.Text, "NatEmis|DataYear|GradeID|CategorySubjectID", sPK & "|9|1")
        End If
    End Sub
    Private Sub LoadGoodSubjects(ByRef dg As DataGridView, ByVal iGrades() As Int16, ByVal sNr As String)
        Dim sTbl As String = "tbl_GoodSubjects" & sNr
        Dim sTable As String = " lst_Subjects INNER JOIN tbl_GoodSubjects ON lst_Subjects.SubjectCD = tbl_GoodSubjects.SubjectCode"
        Dim sSelect As String = " GradeID, SubjectName, Reason,SubjectCode "
        Dim sField As String = ""
        Dim sValue As String = ""
        ' Grades {4, 5} give sField "GradeID|GradeID|" and sValue "4|5|"; the next two lines trim
        ' the trailing pipe. An empty array makes LastIndexOf return -1 and Substring throw.
        For i As Int16 = 0 To iGrades.Length - 1
            sField &= "GradeID|"
            sValue &= iGrades(i) & "|"
        Next
        sField = sField.Substring(0, sField.LastIndexOf("|"))
        sValue = sValue.Substring(0, sValue.LastIndexOf("|"))
        LoadTableCondOR(dsTo, sTbl, sTable, "NatEmis|DataYear", sPK, sField, sValue, sSelect, "GradeID,SubjectName")
        dg.DataSource = dsTo.Tables(sTbl)
        ' When no good subjects exist for these grades, the grid's parent control is removed from
        ' TcMain.
        If dg.Rows.Count = 0 Then
            TcMain.Controls.Remove(dg.Parent)
        End If
    End Sub
    Private Sub SaveGoodSubjects(ByRef dg As DataGridView)
        Dim sWhere As String
        For Each dr As DataGridViewRow In dg.Rows
            ' Cell indexes follow the selected column order (GradeID, SubjectName, Reason,
            ' SubjectCode), so index 0 is the grade, 2 the reason and 3 the subject code. Only
            ' Reason is written back.
            sWhere = sPK & "|" & dr.Cells(0).Value & "|" & dr.Cells(3).Value
            DoUpdate("tbl_GoodSubjects", "Reason", dbVal(dr.Cells(2).Value), "NatEmis|DataYear|GradeID|SubjectCode", sWhere)
        Next
    End Sub

End Class
