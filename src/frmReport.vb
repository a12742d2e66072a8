' Loads the annual report into the viewer when the form opens and releases it when the form
' closes. On load, a new crMain has its main table and each named subreport pointed at an Access
' file path built from iDataYear and sEmis, and each is then bound to a DataTable of dsTo.
' SetConnectionInfo does the connection half of that for every subreport. The handler then
' collects sixteen discrete values that number and label the band sections, raises iDataYear for
' the title, and hands the parameters and then the report to crViewer. The close handler is the
' only code that disposes rptSurvey.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
''' <summary>
''' Builds crMain, binds its main table and every subreport to the year's data, sets the band
''' section parameters and shows the result in the docked viewer.
''' </summary>
Public Class frmReport
    ''' <summary>
    ''' Created fresh in the load handler and held by this form until the close handler disposes it.
    ''' SetConnectionInfo reads it, so it must be assigned before that method is called.
    ''' </summary>
    Private rptSurvey As crMain

    ''' <summary>
    ''' Points one table of one subreport at this year's exported Access file for the school. crRpt
    ''' must match a subreport name inside crMain exactly, including suffixes such as " - 01". tbl
    ''' must match a table name used by that subreport.
    ''' </summary>
    Private Sub SetConnectionInfo(ByVal crRpt As String, ByVal tbl As String)
        Dim tliTableLogonInfo As TableLogOnInfo = New TableLogOnInfo
        ' The table's logon info is read first and applied again after the server name is changed
        ' below.
        tliTableLogonInfo = rptSurvey.Subreports(crRpt).Database.Tables(tbl).LogOnInfo
        Dim connInfoEmis As ConnectionInfo = New ConnectionInfo
        ' ServerName is given the full path of an .mdb file. With iDataYear 2015 the path is
        ' C:\ExportData\AAPR\2015AAPR followed by sEmis and .mdb. The year is read before the load
        ' handler raises it.
        rptSurvey.Subreports(crRpt).Database.Tables(tbl).LogOnInfo().ConnectionInfo.ServerName = "C:\ExportData\AAPR\" & iDataYear & "AAPR" & sEmis & ".mdb"
        ' ApplyLogOnInfo commits logon settings to the table, so it comes after ServerName is set.
        rptSurvey.Subreports(crRpt).Database.Tables(tbl).ApplyLogOnInfo(tliTableLogonInfo)
    End Sub

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new report instance on every load, so bindings from an earlier load never carry over.
        rptSurvey = New crMain

        ' --Organise the database connections
        Dim tliTableLogonInfo As TableLogOnInfo = New TableLogOnInfo
        ' Same three steps as SetConnectionInfo, done here for the main report's own table, which
        ' that method cannot reach because it only looks inside Subreports.
        tliTableLogonInfo = rptSurvey.Database.Tables("tbl_GeneralInfo").LogOnInfo
        Dim connInfoEmis As ConnectionInfo = New ConnectionInfo
        rptSurvey.Database.Tables("tbl_GeneralInfo").LogOnInfo().ConnectionInfo.ServerName = "C:\ExportData\AAPR\" & iDataYear & "AAPR" & sEmis & ".mdb"
        rptSurvey.Database.Tables("tbl_GeneralInfo").ApplyLogOnInfo(tliTableLogonInfo)

        ' The main report is bound to a single DataTable rather than the whole dataset.
        rptSurvey.SetDataSource(dsTo.Tables("tbl_GeneralInfo"))

        SetConnectionInfo("crForeword.rpt", "tbl_Foreword")
        ' This subreport receives the whole dsTo dataset, unlike crForeword2 below, which gets
        ' only tbl_Foreword.
        rptSurvey.Subreports("crForeword.rpt").SetDataSource(dsTo)

        SetConnectionInfo("crForeword2.rpt", "tbl_Foreword")
        rptSurvey.Subreports("crForeword2.rpt").SetDataSource(dsTo.Tables("tbl_Foreword"))

        SetConnectionInfo("crLearnerInfo.rpt", "tbl_Enrolment")
        rptSurvey.Subreports("crLearnerInfo.rpt").SetDataSource(dsTo.Tables("tbl_Enrolment"))

        SetConnectionInfo("crDiscipline.rpt", "tbl_Discipline")
        rptSurvey.Subreports("crDiscipline.rpt").SetDataSource(dsTo.Tables("tbl_Discipline"))

        SetConnectionInfo("crSocialContext.rpt", "tbl_Social_ParentContext")
        rptSurvey.Subreports("crSocialContext.rpt").SetDataSource(dsTo.Tables("tbl_Social_ParentContext"))

        ' A second subreport bound to the same DataTable as crSocialContext, so both read the same
        ' rows.
        SetConnectionInfo("crSocialContext2.rpt", "tbl_Social_ParentContext")
        rptSurvey.Subreports("crSocialContext2.rpt").SetDataSource(dsTo.Tables("tbl_Social_ParentContext"))

        SetConnectionInfo("crExtraMural.rpt", "tbl_ExtraMural")
        rptSurvey.Subreports("crExtraMural.rpt").SetDataSource(dsTo.Tables("tbl_ExtraMural"))

        ' The table is named Command, and crBookShortages further down is bound to the same dsTo
        ' table.
        SetConnectionInfo("crStaffProfile.rpt", "Command")
        rptSurvey.Subreports("crStaffProfile.rpt").SetDataSource(dsTo.Tables("Command"))

        SetConnectionInfo("crStaffUtilasation.rpt", "tbl_StaffUtilization")
        rptSurvey.Subreports("crStaffUtilasation.rpt").SetDataSource(dsTo.Tables("tbl_StaffUtilization"))

        SetConnectionInfo("crStaffNotQualified.rpt", "tbl_EducatorSubjectQualification")
        rptSurvey.Subreports("crStaffNotQualified.rpt").SetDataSource(dsTo.Tables("tbl_EducatorSubjectQualification"))

        SetConnectionInfo("crWorkshops.rpt", "tbl_EducatorWorkshops")
        rptSurvey.Subreports("crWorkshops.rpt").SetDataSource(dsTo.Tables("tbl_EducatorWorkshops"))

        SetConnectionInfo("crQualifications.rpt", "tbl_EducatorFormalQualification")
        rptSurvey.Subreports("crQualifications.rpt").SetDataSource(dsTo.Tables("tbl_EducatorFormalQualification"))

        SetConnectionInfo("crStaffAttendance.rpt", "tbl_StaffAttendance")
        rptSurvey.Subreports("crStaffAttendance.rpt").SetDataSource(dsTo.Tables("tbl_StaffAttendance"))

        SetConnectionInfo("crLearnerAttendance.rpt", "tbl_LearnerAttendance")
        rptSurvey.Subreports("crLearnerAttendance.rpt").SetDataSource(dsTo.Tables("tbl_LearnerAttendance"))

        SetConnectionInfo("crManageAttendance.rpt", "tbl_ManagementOfAttendance")
        rptSurvey.Subreports("crManageAttendance.rpt").SetDataSource(dsTo.Tables("tbl_ManagementOfAttendance"))

        SetConnectionInfo("crAcademicPerformance2.rpt", "Command_4")
        rptSurvey.Subreports("crAcademicPerformance2.rpt").SetDataSource(dsTo.Tables("Command_4"))

        ' One collection gathers all sixteen entries. Each pairs a parameter name, matched as a
        ' string against crMain's parameters, with one discrete value.
        Dim ParameterFields As New ParameterFields
        Dim ParameterField As New ParameterField
        Dim p1 As New ParameterDiscreteValue

        ' Each band follows one numbering pattern: the good section number is the band heading,
        ' the bad section number appends .2 and the achievement number appends .3. Foundation
        ' gives 4.2, 4.2.2 and 4.2.3, and FET gives 4.5, 4.5.2 and 4.5.3.
        ParameterField.ParameterFieldName = "FoundationGoodSectionNr"
        p1.Value = "4.2"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ' A fresh ParameterField and ParameterDiscreteValue are created for every entry after the
        ' first. Reusing the previous objects would add the same instance to the collection again
        ' and overwrite the name and value already added.
        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FoundationGoodSectionDesc"
        p1 = New ParameterDiscreteValue
        p1.Value = "GET Band: Foundation Phase:"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FoundationBadSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.2.2"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FoundationAchievement"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.2.3"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "IntermediateGoodSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.3"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "IntermediateGoodSectionDesc"
        p1 = New ParameterDiscreteValue
        p1.Value = "GET Band: Intermediate Phase:"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "IntermediateBadSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.3.2"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "IntermediateAchievement"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.3.3"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "SeniorGoodSeniorNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.4"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "SeniorGoodSectionDesc"
        p1 = New ParameterDiscreteValue
        p1.Value = "GET Band: Senior Phase:"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "SeniorBadSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.4.2"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "SeniorAchievement"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.4.3"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FETGoodSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.5"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FETGoodSectionDesc"
        p1 = New ParameterDiscreteValue
        p1.Value = "FET Band:"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FETBadSectionNr"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.5.2"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ParameterField = New ParameterField
        ParameterField.ParameterFieldName = "FETAchievement"
        p1 = New ParameterDiscreteValue
        p1.Value = "4.5.3"
        ParameterField.CurrentValues.Add(p1)
        ParameterFields.Add(ParameterField)

        ' The good subjects, bad subjects and achievement subreports appear four times in crMain:
        ' once without a suffix and once each with " - 01", " - 02" and " - 03". Every copy must
        ' be bound, and all copies share the same three tables.
        SetConnectionInfo("crGoodSubjects.rpt", "tbl_GoodSubjects")
        rptSurvey.Subreports("crGoodSubjects.rpt").SetDataSource(dsTo.Tables("tbl_GoodSubjects"))

        SetConnectionInfo("crBadSubjects.rpt", "tbl_BadSubjects")
        rptSurvey.Subreports("crBadSubjects.rpt").SetDataSource(dsTo.Tables("tbl_BadSubjects"))

        SetConnectionInfo("crSubjAchievement.rpt", "tbl_SubjectAchievements")
        rptSurvey.Subreports("crSubjAchievement.rpt").SetDataSource(dsTo.Tables("tbl_SubjectAchievements"))

        ' The suffixed copies use the same calls as the unsuffixed ones. Only the name passed to
        ' Subreports differs, and that name picks out a separate subreport instance.
        SetConnectionInfo("crGoodSubjects.rpt - 01", "tbl_GoodSubjects")
        rptSurvey.Subreports("crGoodSubjects.rpt - 01").SetDataSource(dsTo.Tables("tbl_GoodSubjects"))

        SetConnectionInfo("crBadSubjects.rpt - 01", "tbl_BadSubjects")
        rptSurvey.Subreports("crBadSubjects.rpt - 01").SetDataSource(dsTo.Tables("tbl_BadSubjects"))

        SetConnectionInfo("crSubjAchievement.rpt - 01", "tbl_SubjectAchievements")
        rptSurvey.Subreports("crSubjAchievement.rpt - 01").SetDataSource(dsTo.Tables("tbl_SubjectAchievements"))

        SetConnectionInfo("crGoodSubjects.rpt - 02", "tbl_GoodSubjects")
        rptSurvey.Subreports("crGoodSubjects.rpt - 02").SetDataSource(dsTo.Tables("tbl_GoodSubjects"))

        SetConnectionInfo("crBadSubjects.rpt - 02", "tbl_BadSubjects")
        rptSurvey.Subreports("crBadSubjects.rpt - 02").SetDataSource(dsTo.Tables("tbl_BadSubjects"))

        SetConnectionInfo("crSubjAchievement.rpt - 02", "tbl_SubjectAchievements")
        rptSurvey.Subreports("crSubjAchievement.rpt - 02").SetDataSource(dsTo.Tables("tbl_SubjectAchievements"))

        SetConnectionInfo("crGoodSubjects.rpt - 03", "tbl_GoodSubjects")
        rptSurvey.Subreports("crGoodSubjects.rpt - 03").SetDataSource(dsTo.Tables("tbl_GoodSubjects"))

        SetConnectionInfo("crBadSubjects.rpt - 03", "tbl_BadSubjects")
        rptSurvey.Subreports("crBadSubjects.rpt - 03").SetDataSource(dsTo.Tables("tbl_BadSubjects"))

        SetConnectionInfo("crSubjAchievement.rpt - 03", "tbl_SubjectAchievements")
        rptSurvey.Subreports("crSubjAchievement.rpt - 03").SetDataSource(dsTo.Tables("tbl_SubjectAchievements"))

        SetConnectionInfo("crGr12NSC.rpt", "Command_3")
        rptSurvey.Subreports("crGr12NSC.rpt").SetDataSource(dsTo.Tables("Command_3"))

        ' Same Command table that crStaffProfile is bound to.
        SetConnectionInfo("crBookShortages.rpt", "Command")
        rptSurvey.Subreports("crBookShortages.rpt").SetDataSource(dsTo.Tables("Command"))

        SetConnectionInfo("crLTSM.rpt", "tbl_Resources")
        rptSurvey.Subreports("crLTSM.rpt").SetDataSource(dsTo.Tables("tbl_Resources"))

        ' LTSM and Furniture both read tbl_Resources.
        SetConnectionInfo("crFurniture.rpt", "tbl_Resources")
        rptSurvey.Subreports("crFurniture.rpt").SetDataSource(dsTo.Tables("tbl_Resources"))

        SetConnectionInfo("crICT.rpt", "tbl_ICT")
        rptSurvey.Subreports("crICT.rpt").SetDataSource(dsTo.Tables("tbl_ICT"))

        ' Parameter values are handed to the viewer, not to the report object, and are set before
        ' ReportSource is assigned.
        crViewer.ParameterFieldInfo = ParameterFields

        ' The year is raised only after every connection path has been built, so the paths use the
        ' data year and the title uses the next year. With iDataYear 2015, the 2015AAPR files are
        ' opened and the report is titled ANNUAL ACADEMIC PERFORMANCE REPORT 2016. The assignment
        ' changes iDataYear itself, so anything that reads it later sees the raised value.
        iDataYear = iDataYear + 1
        rptSurvey.SummaryInfo.ReportTitle = "ANNUAL ACADEMIC PERFORMANCE REPORT " & iDataYear.ToString
        ' The source is assigned last, so the viewer receives a report whose connections, data
        ' sources, parameters and title are already set.
        crViewer.ReportSource = rptSurvey
    End Sub

    Private Sub frmReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The viewer is detached first, so it no longer holds the report while the report is
        ' closed and disposed.
        crViewer.ReportSource = Nothing
        ' Skips the cleanup when rptSurvey was never assigned or was already cleared. Setting it
        ' to Nothing afterwards makes a repeat run of this handler skip the block.
        If rptSurvey IsNot Nothing Then
            rptSurvey.Close()
            rptSurvey.Dispose()
            rptSurvey = Nothing
        End If
    End Sub

End Class
