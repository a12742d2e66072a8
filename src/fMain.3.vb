' Loads a school's report data for one chosen year from a database into this form, and writes
' edited sections back. On load, the year comes from the export screen and a connection is opened
' from the path in lFilename. The Load routines then fill dsTo table by table and copy values to
' controls or bind them to grids. LoadGeneral must run before the others because it sets sEmis and
' sPK (emis|year), the key that later loads filter by and most Save routines write with. Save
' routines pair a pipe-separated column list with a pipe-separated value list in the same order
' and pass both to DoUpdate, DoInsert or DoDeleteAll.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub fGenInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The year picked on the export screen drives every query and label below, so that
        ' screen's combo must already have a selection when this form loads.
        iDataYear = fExportScreen.cbxYear.SelectedItem
        lProgressYear.Text = iDataYear
        tbDisciplineYear.Text = "School Discipline in " + lProgressYear.Text
        tbNrDevelopment.Text = "Number of teaching staff involved in professional development activities in " + lProgressYear.Text

        iGAna = configurationAppSettings.GetValue("GoodAna", GetType(System.String))
        iGgr12 = configurationAppSettings.GetValue("GoodGr12", GetType(System.String))

        ' The three earlier years are counted back from the data year, so a data year of N shows
        ' N-1, N-2 and N-3 in both the primary and the high-school boxes.
        txtPrevYear1Pri.Text = iDataYear - 1
        txtPrevYear2Pri.Text = iDataYear - 2
        txtPrevYear3Pri.Text = iDataYear - 3

        txtPrevYear1High.Text = iDataYear - 1
        txtPrevYear2High.Text = iDataYear - 2
        txtPrevYear3High.Text = iDataYear - 3

        lblPrincForeYearData.Text = "School Progress towards its goals in year of reporting (e.g. " + CStr(iDataYear) + " APIP/SIP)"
        lblPrincForeYearFuture.Text = "Future Outlook (e.g. " + CStr(iDataYear + 1) + " Targets)"

        ' Only the exact text "No" locks the three Grade 12 mark boxes, greys them and hides the
        ' capture label; any other value leaves them editable.
        If isGr12 = "No" Then
            txtYear3Gr12Mark.BackColor = System.Drawing.SystemColors.Control
            txtYear2Gr12Mark.BackColor = System.Drawing.SystemColors.Control
            txtYear1Gr12Mark.BackColor = System.Drawing.SystemColors.Control
            txtYear3Gr12Mark.ReadOnly = True
            txtYear2Gr12Mark.ReadOnly = True
            txtYear1Gr12Mark.ReadOnly = True

            lblCapture.Visible = False
        End If

        ' Any error while opening is ignored, and loading goes on with whatever state the
        ' connection is in.
        Try
            cnnTo.ConnectionString = lFilename.Text
            cnnTo.Open()
            cmdTo.Connection = cnnTo
        Catch ex As Exception

        End Try

        ' Clearing first means each loader below fills fresh tables by name, rather than adding to
        ' tables left from an earlier load.
        dsTo.Tables.Clear()

        'Read the generalinfo and put into form
        LoadGeneral()
        LoadForeword()

        LoadEnrolment()
        LoadDiscipline()
        LoadSocial()
        LoadExtraMural()
        LoadStaffProfile()
        LoadStaffUtilization()
        LoadEducatorSubjects()
        LoadEducatorWorkshops()

        LoadEducatorFormal()
        LoadStaffAttendance()
        LoadNonAttendance()
        LoadLearnerAttendance()

        LoadLearnerPerformance()
        LoadGr12Achievement()

        LoadResources()
        LoadShortages()

        LoadAcademicPerformance()
        LoadRepPerformance()
        ' One three-value array is rewritten in place between phases, so the loaders are called
        ' with 1-3, 4-6, 7-9 and 10-12 alongside phase numbers 1 to 4.
        Dim iGTunit As Int16() = New Int16(2) {1, 2, 3}

        LoadGoodSubjects(dgFGood, iGTunit, 1)
        LoadBadSubjects(dgFPoor, iGTunit, 1)
        LoadSubjectAchievements(dgFAchievement, iGTunit, 1)

        iGTunit(0) = 4
        iGTunit(1) = 5
        iGTunit(2) = 6

        LoadGoodSubjects(dgIGood, iGTunit, 2)
        LoadBadSubjects(dgIPoor, iGTunit, 2)
        LoadSubjectAchievements(dgIAchievement, iGTunit, 2)

        iGTunit(0) = 7
        iGTunit(1) = 8
        iGTunit(2) = 9

        LoadGoodSubjects(dgSGood, iGTunit, 3)
        LoadBadSubjects(dgSPoor, iGTunit, 3)
        LoadSubjectAchievements(dgSAchievement, iGTunit, 3)

        iGTunit(0) = 10
        iGTunit(1) = 11
        iGTunit(2) = 12

        LoadGoodSubjects(dgFETGood, iGTunit, 4)
        LoadBadSubjects(dgFETPoor, iGTunit, 4)
        LoadSubjectAchievements(dgFETAchievement, iGTunit, 4)

        ' Errors while closing are ignored, so a connection that never opened does not stop the
        ' load.
        Try
            cnnTo.Close()
        Catch ex As Exception
        End Try

        ' Mono shows a tab chosen while the window was closed over the one open before, and does not
        ' show the page that takes the place of a removed selected page, so only the selected page
        ' is made visible.
        For Each tp As TabPage In TcMain.TabPages
            If tp Is TcMain.SelectedTab Then tp.Show() Else tp.Hide()
        Next
    End Sub
    Private Sub LoadGeneral()
        Dim drTo As DataRow

        ' Needs at least one row for the year: Rows(0) below raises an exception on an empty
        ' table.
        LoadTable(dsTo, "tbl_GeneralInfo", iDataYear)

        drTo = dsTo.Tables("tbl_GeneralInfo").Rows(0) 'pick the first record
        sEmis = drTo("NatEmis")
        txtEMIS.Text = sEmis
        ' For example, emis E and year Y give the key "E|Y", which is matched against the pair of
        ' columns "NatEmis|DataYear" in the later loads.
        sPK = sEmis + "|" + CStr(iDataYear)
        tbSchoolName.Text = dbVal(drTo("SchoolName"))

        tbSapo.Text = dbVal(drTo("SAPOVillage"))
        tbPobox.Text = dbVal(drTo("PostalBox"))
        tbPrivatebag.Text = dbVal(drTo("PrivateBag"))
        tbPostOffice.Text = dbVal(drTo("PostOffice"))

        tbPostcode.Text = dbVal(drTo("PostCode"))
        tbBuilding.Text = dbVal(drTo("Building"))
        tbStreet.Text = dbVal(drTo("streetaddress"))
        tbTown.Text = dbVal(drTo("Town"))
        tbPostCode2.Text = dbVal(drTo("PhysicalCode"))
        tbProvince.Text = dbVal(drTo("ProvinceCd"))

        tbLevel.Text = dbVal(drTo("levelCD"))
        tbDistrict.Text = dbVal(drTo("EducDist"))
        tbRegion.Text = dbVal(drTo("EducReg"))
        txtCircuit.Text = dbVal(drTo("EducCirc"))

        tbEmail.Text = dbVal(drTo("Email"))
        tbQuintile.Text = dbVal(drTo("Quintile"))
        tbLOLT.Text = dbVal(drTo("LOLT"))
        ' This second write replaces the district circuit value set above, so the box ends up
        ' showing CircuitManager, the column that SaveGeneral writes back.
        txtCircuit.Text = dbVal(drTo("CircuitManager"))

        'Location
        If dbVal(drTo("LocationCD")) = 1 Then
            rbUrban.Select()
        ElseIf dbVal(drTo("LocationCD")) = 2 Then
            rbRural.Select()
        ElseIf dbVal(drTo("LocationCD")) = 3 Then
            rbSemiRural.Select()
        End If

        'Fees
        If dbVal(drTo("Fees")) = True Then
            radFeesYes.Select()
        ElseIf dbVal(drTo("Fees")) = False Then
            radFeesNo.Select()
        End If

        tbMunic.Text = dbVal(drTo("Municipality"))
        txtGPS.Text = dbVal(drTo("GPS"))
    End Sub
    Private Sub SaveGeneral()
        Dim sSql, sWhere As Object
        'Pick up the fields from the fields and write them back
        sSql = "Municipality|CircuitManager|Quintile|LocationCD|Fees|GPS"
        ' Values follow the column order above, so with municipality M, circuit C, quintile 3,
        ' rural, fees yes and GPS G the string becomes "M|C|3|2|1|G".
        sWhere = tbMunic.Text + "|" + txtCircuit.Text + "|" + tbQuintile.Text + "|"
        If rbUrban.Checked = True Then
            sWhere &= "1|"
        ElseIf rbRural.Checked = True Then
            sWhere &= "2|"
        ElseIf rbSemiRural.Checked = True Then
            sWhere &= "3|"
        Else
            ' With no location button checked, 0 is written, a code that LoadGeneral matches to no
            ' button.
            sWhere &= "0|"
        End If
        If radFeesYes.Checked = True Then
            sWhere = sWhere & 1 & "|"
        Else
            ' With neither button chosen, 0 (No) is written, the column's default.
            sWhere = sWhere & 0 & "|"
        End If
        sWhere &= txtGPS.Text

        ' Only the row whose NatEmis equals sEmis is updated, without a year condition.
        DoUpdate("tbl_GeneralInfo", sSql, sWhere, "NatEmis", sEmis)
    End Sub
    Private Sub LoadForeword()
        Dim drTo As DataRow

        LoadTableCond(dsTo, "tbl_Foreword", "NatEmis|DataYear", sPK)
        ' With no foreword row for the key, Rows(0) raises an exception that is caught here, so
        ' the three boxes keep their earlier text.
        Try

            drTo = dsTo.Tables("tbl_Foreword").Rows(0) 'pick the first record
            txtForeIntro.Text = dbVal(drTo("Introduction"))
            txtForeProgress.Text = dbVal(drTo("Progress"))
            txtForeFuture.Text = dbVal(drTo("Outlook"))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub SaveForeword()
        ' The year's rows are deleted first, so the insert below leaves a single foreword row for
        ' the year.
        DoDeleteAll("tbl_Foreword", iDataYear)

        Dim sSQL, sWhere As Object
        'Pick up the fields from the fields and write them back
        sSQL = "NatEMIS|DataYear|Introduction|Progress|Outlook"
        sWhere = sEmis + "|" + CStr(iDataYear) + "|" + txtForeIntro.Text + "|" + txtForeProgress.Text + "|" + txtForeFuture.Text
        DoInsert("tbl_Foreword", sSQL, sWhere)

    End Sub
    Private Sub LoadEnrolment()
        'Nothing to transfer from the source database
        LoadTableCond(dsTo, "tbl_Enrolment", "NatEmis|DataYear", sPK)
        ' With auto-generation off, only the grid's designed columns show, matched to table
        ' columns by their data property names.
        dgLearners.AutoGenerateColumns = False
        dgLearners.DataSource = dsTo.Tables("tbl_Enrolment")
    End Sub
    Private Sub SaveEnrolment()
        'Should already be in the datagrid so just update
        Dim sSql, sWhere As Object
        'Pick up the fields from the fields and write them back
        sSql = "FeeExemptNr"
        ' Only the fee-exempt count in the first grid row is saved; other enrolment columns are
        ' not written back.
        sWhere = dgLearners.Rows(0).Cells("dgcFeeExemptNr").Value
        DoUpdate("tbl_Enrolment", sSql, sWhere, "NatEmis|DataYear", sPK)
    End Sub
    'Discipline
    Private Sub LoadDiscipline()
        'Nothing to transfer from the source database
        Dim drTo As DataRow

        LoadTableCond(dsTo, "tbl_Discipline", "NatEmis|DataYear", sPK)
        ' With no row for the key, the discipline boxes keep their earlier contents.
        If dsTo.Tables("tbl_Discipline").Rows.Count = 0 Then Return

        drTo = dsTo.Tables("tbl_Discipline").Rows(0) 'pick the first record
        tbIncidentsNr.Text = dbVal(drTo("IncidentsNr"))
        tbActionsNr.Text = dbVal(drTo("ActionsNr"))
        tbHearingsNr.Text = dbVal(drTo("HearingsNr"))
        tbSuspensionsNr.Text = dbVal(drTo("SuspensionsNr"))
        tbExpulsionsRecNr.Text = dbVal(drTo("ExpulsionsRecNr"))
        tbExpulsionsConNr.Text = dbVal(drTo("ExpulsionsConNr"))
    End Sub
    Private Sub SaveDiscipline()
        Dim sSql, sWhere As Object

        ' Of the six discipline numbers shown, only the hearings count is written back.
        sSql = "HearingsNr"
        sWhere = tbHearingsNr.Text

        DoUpdate("tbl_Discipline", sSql, sWhere, "NatEmis|DataYear", sPK)
    End Sub
    Private Sub LoadSocial()
        Dim drTo As DataRow

        LoadTableCond(dsTo, "tbl_Social_ParentContext", "NatEmis|DataYear", sPK)

        'If there is no record for this year, then do nothing
        If dsTo.Tables("tbl_Social_ParentContext").Rows.Count > 0 Then
            drTo = dsTo.Tables("tbl_Social_ParentContext").Rows(0) 'pick the first record
            SelectRadioFromVal(gbCI, dbVal(drTo("CommunityInterest")))
            SelectRadioFromVal(gbEP, dbVal(drTo("EmploymentProfile")))
            SelectRadioFromVal(gbMR, dbVal(drTo("MortalityRate")))
            SelectRadioFromVal(gbHomework, dbVal(drTo("Homework")))
            SelectRadioFromVal(gbAGM, dbVal(drTo("GeneralMeetings")))
            SelectRadioFromVal(gbSIM, dbVal(drTo("SubjectMeetings")))
            SelectRadioFromVal(gbPI, dbVal(drTo("ParentDays")))
        End If
    End Sub
    ''' <summary>
    ''' The stored value is a 1-based position among the group box's controls: a stored 3 selects
    ''' Controls(2), and 0 or a negative value selects nothing.
    ''' </summary>
    Private Sub SelectRadioFromVal(ByRef gb1 As GroupBox, ByVal iIndex As Short)
        If iIndex > 0 Then
            Try
                gb1.Controls(iIndex - 1).Select()
            Catch ex As Exception
                ' A value beyond the number of controls raises an exception, reported here in a
                ' message box without stopping the load.
                MessageBox.Show("Error assigning radio button values", "Error", MessageBoxButtons.OK)
            End Try
        End If
    End Sub
    Private Sub SaveSocial()
        Dim sSql, sWhere As Object

        sSql = "CommunityInterest|EmploymentProfile|MortalityRate|Homework|GeneralMeetings|SubjectMeetings|ParentDays"
        ' Adding 1 to each index pairs with the subtraction of 1 in SelectRadioFromVal, so saved
        ' codes load back onto the same buttons.
        sWhere = SelectedRBIndex(gbCI) + 1 & "|" & _
                    SelectedRBIndex(gbEP) + 1 & "|" & _
                    SelectedRBIndex(gbMR) + 1 & "|" & _
                    SelectedRBIndex(gbHomework) + 1 & "|" & _
                    SelectedRBIndex(gbAGM) + 1 & "|" & _
                    SelectedRBIndex(gbSIM) + 1 & "|" & _
                    SelectedRBIndex(gbPI) + 1

        ' When the update changes no rows, the key is prefixed to both lists and a new row is
        ' inserted, so a year without a record gets one.
        If (DoUpdate("tbl_Social_ParentContext", sSql, sWhere, "NatEmis|DataYear", sPK) = 0) Then
            DoInsert("tbl_Social_ParentContext", "NatEmis|DataYear|" & sSql, sPK & "|" & sWhere)
        End If
    End Sub
    Private Sub LoadExtraMural()
        Dim sTable As String
        Dim objComboActivity As DataGridViewComboBoxColumn
        Dim objComboPar As DataGridViewComboBoxColumn

        sTable = "tbl_ExtraMural INNER JOIN lst_ExtraMural On tbl_ExtraMural.ActivityCD = lst_ExtraMural.ActivityCD"

        ' The dataset table keeps the name tbl_ExtraMural while it holds joined rows, so the grid
        ' columns can read the activity code, its name and the participation code.
        LoadTableCond(dsTo, "tbl_ExtraMural", sTable, "NatEmis|DataYear", sPK, "tbl_ExtraMural.ActivityCD,Activity,ParticipationCD", "")
        LoadTable2(dsTo, "lst_Participation")
        LoadTable2(dsTo, "lst_ExtraMural")

        dgvExtraCurricula.AutoGenerateColumns = False

        objComboActivity = dgvExtraCurricula.Columns("dgcActivity")
        ' Each combo column shows the lookup table's text while storing and binding its code, so
        ' cells hold ActivityCD and ParticipationCD values.
        objComboActivity.DataSource = dsTo.Tables("lst_ExtraMural")
        objComboActivity.ValueMember = "ActivityCD"
        objComboActivity.DisplayMember = "Activity"
        objComboActivity.DataPropertyName = "ActivityCD"

        objComboPar = dgvExtraCurricula.Columns("dgcParticipation")
        objComboPar.DataSource = dsTo.Tables("lst_Participation")
        objComboPar.ValueMember = "LevelCD"
        objComboPar.DisplayMember = "Level"
        objComboPar.DataPropertyName = "ParticipationCD"

        ' DataSet table lookups ignore case when only one table matches, so this name reaches the
        ' same table loaded above.
        dgvExtraCurricula.DataSource = dsTo.Tables("Tbl_ExtraMural")
    End Sub
    Private Sub SaveExtraMural()
        ' All of the year's extra-mural rows are deleted, then each grid row is inserted again.
        DoDeleteAll("tbl_ExtraMural", iDataYear)

        Dim sSql, sWhere As Object
        Dim objCombo As DataGridViewComboBoxCell
        Dim objComboPar As DataGridViewComboBoxCell

        Dim iRow As Int16
        'Pick up the fields from the fields and write them back
        sSql = "ActivityCD|ParticipationCD"
        ' The last grid row is left out; in a grid that allows adding rows this is the blank row
        ' for new entries.
        For iRow = 0 To dgvExtraCurricula.Rows.Count - 2
            objCombo = dgvExtraCurricula.Rows(iRow).Cells("dgcActivity")
            objComboPar = dgvExtraCurricula.Rows(iRow).Cells("dgcParticipation")

            sWhere = objCombo.Value & "|" & objComboPar.Value
            ' For key "E|Y", activity 4 and participation 2, the values sent are "E|Y|4|2".
            DoInsert("tbl_ExtraMural", "NatEmis|DataYear|" & sSql, sPK & "|" & sWhere)
        Next

    End Sub

    ''' <summary>
    ''' Left empty, so when attached to a grid's DataError event, cell value errors are dropped
    ''' instead of showing the grid's default error dialog.
    ''' </summary>
    Public Sub Datagrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
    End Sub
    'Teacher Composition
    Public Sub LoadStaffProfile()
        Dim drTo As DataRow
        Dim i As Int32

        LoadTableCond(dsTo, "tbl_StaffComposition", "NatEmis|DataYear", sPK)

        For i = 0 To dsTo.Tables("tbl_StaffComposition").Rows.Count - 1
            drTo = dsTo.Tables("tbl_StaffComposition").Rows(i)
            ' StaffTypeCD 1 fills the E boxes and 2 the NE boxes; within each, EmploymentCD 1 with
            ' NumberTypeCD 2 gives actual and with NumberTypeCD 1 gives expected, while
            ' EmploymentCD 2 gives the S actual. Other codes are skipped, and a later row with the
            ' same codes overwrites an earlier one.
            Select Case drTo("StaffTypeCD")
                Case 1
                    If drTo("EmploymentCD") = 1 Then
                        If drTo("NumberTypeCD") = 2 Then
                            tbDActualE.Text = drTo("Nr")
                        ElseIf drTo("NumberTypeCD") = 1 Then
                            tbDExpectedE.Text = drTo("Nr")
                        End If
                    ElseIf drTo("EmploymentCD") = 2 Then
                        tbSActualE.Text = drTo("Nr")
                    End If
                Case 2
                    If drTo("EmploymentCD") = 1 Then
                        If drTo("NumberTypeCD") = 2 Then
                            tbDActualNE.Text = drTo("Nr")
                        ElseIf drTo("NumberTypeCD") = 1 Then
                            tbDExpectedNE.Text = drTo("Nr")
                        End If
                    ElseIf drTo("EmploymentCD") = 2 Then
                        tbSActualNE.Text = drTo("Nr")
                    End If
            End Select
        Next

        ' Totals are worked out from the box texts after the loop, so boxes that no row filled are
        ' included with their earlier contents.
        WorkOutTotal(tbDATotal, tbDActualE.Text, tbDActualNE.Text)
        WorkOutTotal(tbSTotal, tbSActualE.Text, tbSActualNE.Text)
        WorkOutTotal(tbDETotal, tbDExpectedE.Text, tbDExpectedNE.Text)

    End Sub

End Class
