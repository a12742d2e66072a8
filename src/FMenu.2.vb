' A start-up menu form that shows the application version and sends each button click one of two
' ways. Buttons either reveal a page of the form's own TabControl1 sub-menu, or open the shared
' Main form modally on a chosen tab. Before Main opens, ShowForm builds an ACE OLE DB connection
' string from the file name in lFileName and hands it to Main through Main.lFilename. The print
' path reuses that string, cycles Main open and shut, then shows Report modally.
Imports System.Configuration

Public Class FMenu
    ''' <summary>
    ''' Reads keys from the application's appSettings configuration section.
    ''' </summary>
    Private configurationAppSettings As AppSettingsReader = New AppSettingsReader()

    Private Sub Menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tcMenu.Visible = False
        ' GetValue throws if the Version key is absent, so the form cannot load without it.
        lVersion.Text = CStr(configurationAppSettings.GetValue("Version", GetType(String)))
    End Sub

    Private Sub ShowForm(tp As TabPage)
        ' The workbook name in lFileName is appended to a fixed export folder, so the label must
        ' hold a file name, not a path.
        Dim cn As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\ExportData\AAPR\" & lFileName.Text & ";Persist Security Info=False;"
        ' Main takes the connection string from its label's Text, so that label must be set before
        ' Main is shown.
        Main.lFilename.Text = cn
        ' The tab is picked before ShowDialog so Main opens on it; ShowDialog then blocks this
        ' menu until Main is closed.
        Main.TcMain.SelectedTab = tp
        Main.ShowDialog()
        Return
    End Sub
    Private Sub bExit_Click(sender As Object, e As EventArgs) Handles Button14.Click, bExit.Click
        Application.Exit()
    End Sub
    Private Sub bForeword_Click(sender As Object, e As EventArgs) Handles bForeword.Click
        tcMenu.Visible = False
        ShowForm(Main.tbForeword)
    End Sub
    Private Sub bInfo_Click(sender As Object, e As EventArgs) Handles btnSchoolInfo.Click
        ' Sub-menu buttons like this one only switch the local TabControl1 page and open nothing.
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgSchoolInfo
    End Sub

    Private Sub bPerformance_Click(sender As Object, e As EventArgs) Handles btnLearnerPerform.Click
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgAcademic
    End Sub

    Private Sub bGenInfo_Click(sender As Object, e As EventArgs) Handles bGenInfo.Click
        ' The page is reset to TabPage4 and then hidden, so the sub-menu is collapsed while Main
        ' is open.
        TabControl1.SelectedTab = TabPage4
        TabControl1.Visible = False
        ShowForm(Main.tpGeneral)
    End Sub

    Private Sub bResources_Click(sender As Object, e As EventArgs) Handles bResources.Click
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgResources
    End Sub

    Private Sub bPrint_Click(sender As Object, e As EventArgs) Handles Button1.Click, bPrint.Click
        ' This is the same connection string ShowForm builds, so both paths point Main at the same
        ' file.
        Dim cn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\ExportData\AAPR\" & lFileName.Text & ";Persist Security Info=False;"

        tcMenu.Visible = False
        ' Main is closed before the new file name is set and closed again after Show. Any work
        ' Main does when it opens therefore runs with the new file before Report opens modally.
        Main.Close()
        Main.lFilename.Text = cn
        Main.Show()
        Main.Close()
        Report.ShowDialog()
        Return
    End Sub

    Private Sub bLearner_Click(sender As Object, e As EventArgs) Handles btnLearnerInfo.Click, bLearner.Click
        ShowForm(Main.tpLearnerInfo)
    End Sub

    Private Sub bStaff_Click(sender As Object, e As EventArgs) Handles btnStaffProfile.Click
        ShowForm(Main.tbStaffInfo)
    End Sub

    Private Sub bAttendance_Click(sender As Object, e As EventArgs) Handles btnAttendance.Click, bAttendance.Click
        ShowForm(Main.tbAttendances)
    End Sub

    Private Sub bANA_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtSchool_Click(sender As Object, e As EventArgs)
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgAcademic

    End Sub

    Private Sub txt1_Click(sender As Object, e As EventArgs) Handles txt1.Click
    End Sub

    Private Sub txt2_Click(sender As Object, e As EventArgs) Handles txt2.Click
    End Sub

    Private Sub txt3_Click(sender As Object, e As EventArgs) Handles txt3.Click
    End Sub

    Private Sub txt4_Click(sender As Object, e As EventArgs) Handles txt4.Click
    End Sub

    Private Sub txtFinances_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtAssessment_Click(sender As Object, e As EventArgs) Handles txtAssessment.Click
    End Sub

    Private Sub btnPerformance_Click(sender As Object, e As EventArgs) Handles btnPerformance.Click
    End Sub

    ''' <summary>
    ''' Button3 and Button7 both lead to the subject-qualifications tab.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button3.Click, Button7.Click
        ShowForm(Main.tpSubjectQualifications)
    End Sub

    Private Sub btnLTSM_Click(sender As Object, e As EventArgs) Handles btnLTSM.Click, bLTSM.Click
        ShowForm(Main.tpLTSM)
    End Sub

    ''' <summary>
    ''' The txtFinances and btnICT clicks both open the furniture and ICT tab.
    ''' </summary>
    Private Sub txtFinances_Click_1(sender As Object, e As EventArgs) Handles txtFinances.Click, btnICT.Click
        ShowForm(Main.tpFurniture_ICT)
    End Sub

    Private Sub btnStaffDevelop_Click(sender As Object, e As EventArgs) Handles btnStaffDevelop.Click
        ShowForm(Main.tpDevelopment_Attendance)
    End Sub

    Private Sub btnLPerform_Click(sender As Object, e As EventArgs) Handles btnLPerform.Click
        ShowForm(Main.tpPerformance)
    End Sub

    ''' <summary>
    ''' Each phase button maps to its own tab of Main, from Foundation through FET and Grade 12.
    ''' </summary>
    Private Sub btnFoundationPhase_Click(sender As Object, e As EventArgs) Handles btnFoundationPhase.Click
        ShowForm(Main.tpGETFGood)
    End Sub

    Private Sub btnInterPhase_Click(sender As Object, e As EventArgs) Handles btnInterPhase.Click
        ShowForm(Main.tpGETIGood)
    End Sub

    Private Sub btnSeniorPhase_Click(sender As Object, e As EventArgs) Handles btnSeniorPhase.Click
        ShowForm(Main.tpGETSGood)
    End Sub

    Private Sub btnFET_Click(sender As Object, e As EventArgs) Handles btnFET.Click
        ShowForm(Main.tpFETGood)
    End Sub

    Private Sub btnGr12Achieve_Click(sender As Object, e As EventArgs) Handles btnGr12Achieve.Click
        ShowForm(Main.tpNSCAchievement)
    End Sub

End Class
