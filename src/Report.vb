' Builds the survey report when the form loads and hands it to the crViewer control. The main
' report and every subreport get their table pointed at an Access file named from sEmis, then
' bound to a table of the shared DataSet dsTo. The code also builds section-number and band-label
' parameters for the viewer and sets a title from iDataYear. When the form closes, the viewer is
' detached and the report document is released. sEmis, dsTo and iDataYear must be set before the
' form loads, and dsTo must hold every table named below.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class Report

  ''' <summary>
  ''' Report document shared by the methods of this form: created in Load, used by
  ''' SetConnectionInfo, and released in FormClosed, so SetConnectionInfo only works after Load has
  ''' assigned it.
  ''' </summary>
  Private rptSurvey As crMain

  ''' <summary>
  ''' Points one table of one subreport at this run's Access file, then applies the log-on info. The
  ''' subreport name must match a subreport in crMain exactly, and the table name must match a table
  ''' inside that subreport.
  ''' </summary>
  Private Sub SetConnectionInfo(crRpt As String, tbl As String)
    Dim crTableLogOnInfo As New TableLogOnInfo()
    ' Takes the table's current log-on info, replacing the fresh instance created on the line
    ' above, so that the later apply call reuses the table's own settings.
    crTableLogOnInfo = rptSurvey.Subreports(crRpt).Database.Tables(tbl).LogOnInfo
    Dim crConnectionInfo As New ConnectionInfo()

    ' The server name is a file path, for example sEmis "123" gives
    ' C:\ExportData\AAPR\AAPR123.mdb, so each value of sEmis selects a different database file.
    rptSurvey.Subreports(crRpt).Database.Tables(tbl).LogOnInfo.ConnectionInfo.ServerName = "C:\ExportData\AAPR\AAPR" & sEmis & ".mdb"
    ' Applies the captured log-on info back to the table after the server name has been set.
    rptSurvey.Subreports(crRpt).Database.Tables(tbl).ApplyLogOnInfo(crTableLogOnInfo)
  End Sub

  ''' <summary>
  ''' Wires the whole report in a fixed order. The main report is wired first, then each subreport
  ''' gets its connection followed by its data source. The parameters are built next, and the
  ''' document is handed to the viewer last, after its parameters and title are set.
  ''' </summary>
  Private Sub frmReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' A new document on every load, so nothing from an earlier load carries over. FormClosed
    ' disposes it.
    rptSurvey = New crMain

    Dim crTableLogOnInfo As New TableLogOnInfo()
    crTableLogOnInfo = rptSurvey.Database.Tables("tbl_GeneralInfo").LogOnInfo
    Dim crConnectionInfo As New ConnectionInfo()

    ' Repeats the SetConnectionInfo steps for the main report's own table, because that helper
    ' only reaches subreports.
    rptSurvey.Database.Tables("tbl_GeneralInfo").LogOnInfo.ConnectionInfo.ServerName = "C:\ExportData\AAPR\AAPR" & sEmis & ".mdb"
    rptSurvey.Database.Tables("tbl_GeneralInfo").ApplyLogOnInfo(crTableLogOnInfo)
    ' The main report reads tbl_GeneralInfo from dsTo. Every subreport below is bound separately,
    ' because this call covers only the main report.
    rptSurvey.SetDataSource(dsTo.Tables("tbl_GeneralInfo"))

    ' Each pair of lines calls SetConnectionInfo and then SetDataSource on the same subreport
    ' name. Both strings must be identical, or the second lookup targets a different or missing
    ' subreport.
    SetConnectionInfo("crForeword.rpt", "tbl_Foreword")
    rptSurvey.Subreports("crForeword.rpt").SetDataSource(dsTo.Tables("tbl_Foreword"))

    SetConnectionInfo("crLearnerInfo.rpt", "tbl_Enrolment")
    rptSurvey.Subreports("crLearnerInfo.rpt").SetDataSource(dsTo.Tables("tbl_Enrolment"))

    SetConnectionInfo("crDiscipline.rpt", "tbl_Discipline")
    rptSurvey.Subreports("crDiscipline.rpt").SetDataSource(dsTo.Tables("tbl_Discipline"))

    SetConnectionInfo("crSocialContext.rpt", "tbl_Social_ParentContext")
    rptSurvey.Subreports("crSocialContext.rpt").SetDataSource(dsTo.Tables("tbl_Social_ParentContext"))

    ' The same DataTable feeds both social context subreports, so they show the same rows.
    SetConnectionInfo("crSocialContext2.rpt", "tbl_Social_ParentContext")
    rptSurvey.Subreports("crSocialContext2.rpt").SetDataSource(dsTo.Tables("tbl_Social_ParentContext"))

    SetConnectionInfo("crExtraMural.rpt", "tbl_ExtraMural")
    rptSurvey.Subreports("crExtraMural.rpt").SetDataSource(dsTo.Tables("tbl_ExtraMural"))

    'Staff
    SetConnectionInfo("crStaffProfile.rpt", "tbl_StaffComposition")
    rptSurvey.Subreports("crStaffProfile.rpt").SetDataSource(dsTo.Tables("tbl_StaffComposition"))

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

    'Learners
    SetConnectionInfo("crLearnerAttendance.rpt", "tbl_LearnerAttendance")
    rptSurvey.Subreports("crLearnerAttendance.rpt").SetDataSource(dsTo.Tables("tbl_LearnerAttendance"))

    SetConnectionInfo("crManageAttendance.rpt", "tbl_ManagementOfAttendance")
    rptSurvey.Subreports("crManageAttendance.rpt").SetDataSource(dsTo.Tables("tbl_ManagementOfAttendance"))

    ' dsTo must contain a table literally named Command_4, matching the table name inside this
    ' subreport.
    SetConnectionInfo("crAcademicPerformance2.rpt", "Command_4")
    rptSurvey.Subreports("crAcademicPerformance2.rpt").SetDataSource(dsTo.Tables("Command_4"))

    'Parameters
    Dim crParameterFields As ParameterFields = New ParameterFields
    Dim crParameterField As ParameterField = New ParameterField
    Dim crParameterDiscreteValue As ParameterDiscreteValue = New ParameterDiscreteValue

    ' Section numbers follow one pattern per band: x for good, x.2 for bad, x.3 for achievement.
    ' Foundation uses 4.2, Intermediate 4.3, Senior 4.4 and FET 4.5. For example, Intermediate
    ' gets 4.3, 4.3.2 and 4.3.3.
    crParameterField.ParameterFieldName = "FoundationGoodSectionNr"
    crParameterDiscreteValue.Value = "4.2"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    ' Each parameter gets a fresh field and a fresh discrete value, so no two entries in the
    ' collection share one instance.
    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FoundationGoodSectionDesc"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "GET Band: Foundation Phase:"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FoundationBadSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.2.2"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FoundationAchievement"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.2.3"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "IntermediateGoodSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.3"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "IntermediateGoodSectionDesc"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "GET Band: Intermediate Phase:"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "IntermediateBadSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.3.2"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "IntermediateAchievement"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.3.3"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "SeniorGoodSeniorNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.4"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "SeniorGoodSectionDesc"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "GET Band: Senior Phase:"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "SeniorBadSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.4.2"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "SeniorAchievement"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.4.3"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    ' The FET band is the fourth and last group, and its label has no phase part, unlike the three
    ' GET labels.
    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FETGoodSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.5"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FETGoodSectionDesc"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "FET Band:"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FETBadSectionNr"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.5.2"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    crParameterField = New ParameterField
    crParameterField.ParameterFieldName = "FETAchievement"
    crParameterDiscreteValue = New ParameterDiscreteValue
    crParameterDiscreteValue.Value = "4.5.3"
    crParameterField.CurrentValues.Add(crParameterDiscreteValue)
    crParameterFields.Add(crParameterField)

    ' Three tables feed four named copies of each subject subreport: no suffix, then "- 01", "-
    ' 02" and "- 03". Every copy must be wired on its own, because binding one copy does not bind
    ' the others.
    SetConnectionInfo("crGoodSubjects.rpt", "tbl_GoodSubjects")
    rptSurvey.Subreports("crGoodSubjects.rpt").SetDataSource(dsTo.Tables("tbl_GoodSubjects"))

    SetConnectionInfo("crBadSubjects.rpt", "tbl_BadSubjects")
    rptSurvey.Subreports("crBadSubjects.rpt").SetDataSource(dsTo.Tables("tbl_BadSubjects"))

    SetConnectionInfo("crSubjAchievement.rpt", "tbl_SubjectAchievements")
    rptSurvey.Subreports("crSubjAchievement.rpt").SetDataSource(dsTo.Tables("tbl_SubjectAchievements"))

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

    ' As with Command_4, dsTo must hold a table named Command_3.
    SetConnectionInfo("crGr12NSC.rpt", "Command_3")
    rptSurvey.Subreports("crGr12NSC.rpt").SetDataSource(dsTo.Tables("Command_3"))

    SetConnectionInfo("crBookShortages.rpt", "tbl_TextbookShortages")
    rptSurvey.Subreports("crBookShortages.rpt").SetDataSource(dsTo.Tables("tbl_TextbookShortages"))

    ' tbl_Resources feeds both the LTSM and the furniture subreports, so both read the same rows.
    SetConnectionInfo("crLTSM.rpt", "tbl_Resources")
    rptSurvey.Subreports("crLTSM.rpt").SetDataSource(dsTo.Tables("tbl_Resources"))

    SetConnectionInfo("crFurniture.rpt", "tbl_Resources")
    rptSurvey.Subreports("crFurniture.rpt").SetDataSource(dsTo.Tables("tbl_Resources"))

    SetConnectionInfo("crICT.rpt", "tbl_ICT")
    rptSurvey.Subreports("crICT.rpt").SetDataSource(dsTo.Tables("tbl_ICT"))

    ' Assigned before ReportSource, so the parameter values are already in place when the viewer
    ' receives the report.
    crViewer.ParameterFieldInfo = crParameterFields

    ' The title is the fixed text followed by iDataYear converted to a string.
    rptSurvey.SummaryInfo.ReportTitle = "Annual Academic Performance Report " & iDataYear.ToString

    ' Done last, so the viewer gets a document whose tables, data sources, parameters and title
    ' are all already set.
    crViewer.ReportSource = rptSurvey

  End Sub

  ''' <summary>
  ''' Releases the report document and its engine job when the form closes.
  ''' </summary>
  Private Sub frmReport_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
    ' Skips cleanup if Load never created the document or cleanup has already run.
    If rptSurvey IsNot Nothing Then
      ' The viewer is detached first so it no longer holds the document that is about to be
      ' closed.
      crViewer.ReportSource = Nothing
      ' Close runs before Dispose, and the field is then cleared so that the guard above skips a
      ' second pass.
      rptSurvey.Close()
      rptSurvey.Dispose()
      rptSurvey = Nothing
    End If
  End Sub
End Class
