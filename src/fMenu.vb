''' <summary>
''' A launcher menu that opens pages of the main data-entry form fMain and the report form. Most
''' buttons call ShowForm, which turns the file name in lFileName into a Jet OLE DB connection
''' string and hands it to fMain through its lFilename label. ShowForm then selects the requested
''' tab and shows fMain modally, so the menu waits until fMain closes. Some buttons only reveal a
''' page of the menu's own TabControl1 holding further buttons. The print path cycles fMain before
''' opening frmReport.
''' </summary>
Public Class fMenu
    ''' <summary>
    ''' Reads keys from the application configuration's appSettings section; the form reads only the
    ''' version string from it.
    ''' </summary>
    Dim configurationAppSettings As New System.Configuration.AppSettingsReader

    ''' <summary>
    ''' GetValue throws if the configuration has no "Version" key, so the form needs that key to
    ''' load.
    ''' </summary>
    Private Sub fMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tcMenu.Visible = False
        lVersion.Text = configurationAppSettings.GetValue("Version", GetType(System.String))
    End Sub
    ''' <summary>
    ''' The database is always a file in the fixed folder C:\ExportData\AAPR, so lFileName must hold
    ''' only a file name: "a.mdb" becomes Data Source=C:\ExportData\AAPR\a.mdb. fMain reads the
    ''' connection string from its own label, so the label is set before the form is shown.
    ''' </summary>
    Private Sub ShowForm(ByVal tp As TabPage)
        Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ExportData\AAPR\" + lFileName.Text + ";Jet OLEDB:Database Password=<database-password>;"
        fMain.lFilename.Text = conString
        ' A phase's good-subjects page taken out of TcMain for having no subjects opens on its
        ' poor-subjects page instead.
        If tp.Parent Is Nothing Then tp = fMain.TcMain.TabPages(tp.Name.Replace("Good", "Poor"))
        ' The swap goes by page name, so "tpGETFGood" becomes "tpGETFPoor"; it works only while
        ' that poor-subjects page is still in TcMain. The tab is selected before showing, so fMain
        ' opens on it.
        fMain.TcMain.SelectedTab = tp
        ' ShowDialog blocks here until fMain closes, and then control returns to the menu.
        fMain.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both exit buttons share this handler. Application.Exit closes every open form; under Mono
    ''' it ends only the menu's own dialog loop, so End ends the program.
    ''' </summary>
    Private Sub bExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bExit.Click, Button14.Click
        Application.Exit()
        End
    End Sub

    Private Sub bForeword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bForeword.Click
        tcMenu.Visible = False
        ShowForm(fMain.tbForeword)
    End Sub

    ''' <summary>
    ''' Shows a page of buttons inside the menu instead of opening fMain.
    ''' </summary>
    Private Sub bInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchoolInfo.Click
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgSchoolInfo
    End Sub

    Private Sub bPerformance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLearnerPerform.Click
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgAcademic
    End Sub

    ''' <summary>
    ''' TabControl1 is reset to TabPage4 and hidden first, so no sub-menu is still open when the
    ''' menu returns.
    ''' </summary>
    Private Sub bGenInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGenInfo.Click
        TabControl1.SelectedTab = TabPage4
        TabControl1.Visible = False
        ShowForm(fMain.tpGeneral)
    End Sub

    Private Sub bResources_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bResources.Click
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgResources
    End Sub

    ''' <summary>
    ''' fMain is closed, given the new connection string, then shown and closed again, so it loads
    ''' once against the chosen file before frmReport opens modally.
    ''' </summary>
    Private Sub bPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPrint.Click, Button1.Click
        tcMenu.Visible = False
        fMain.Close()
        Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ExportData\AAPR\" + lFileName.Text + ";Jet OLEDB:Database Password=<database-password>;"
        fMain.lFilename.Text = conString
        fMain.Show()
        fMain.Close()
        frmReport.ShowDialog()

    End Sub

    ''' <summary>
    ''' Both learner buttons open the same fMain page.
    ''' </summary>
    Private Sub bLearner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLearner.Click, btnLearnerInfo.Click
        ShowForm(fMain.tpLearnerInfo)
    End Sub

    Private Sub bStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStaffProfile.Click
        ShowForm(fMain.tbStaffInfo)
    End Sub

    Private Sub bAttendance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAttendance.Click, btnAttendance.Click
        ShowForm(fMain.tbAttendances)
    End Sub

    Private Sub bANA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.Visible = True
        TabControl1.SelectedTab = tpgAcademic
    End Sub

    Private Sub txt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.Click
    End Sub

    Private Sub txt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2.Click

    End Sub

    Private Sub txt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3.Click
    End Sub

    Private Sub txt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt4.Click

    End Sub

    Private Sub txtFinances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txtAssessment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAssessment.Click

    End Sub

    Private Sub btnPerformance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerformance.Click
    End Sub

    ''' <summary>
    ''' Button7 and Button3 both lead to the subject qualifications page.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click, Button3.Click
        ShowForm(fMain.tpSubjectQualifications)
    End Sub

    Private Sub btnLTSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLTSM.Click, bLTSM.Click
        ShowForm(fMain.tpLTSM)
    End Sub

    ''' <summary>
    ''' The finances button and the ICT button both lead to the furniture and ICT page.
    ''' </summary>
    Private Sub txtFinances_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFinances.Click, btnICT.Click
        ShowForm(fMain.tpFurniture_ICT)
    End Sub

    Private Sub btnStaffDevelop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStaffDevelop.Click

        ShowForm(fMain.tpDevelopment_Attendance)
    End Sub

    Private Sub btnLPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLPerform.Click
        ShowForm(fMain.tpPerformance)
    End Sub

    ''' <summary>
    ''' Each phase button asks for its good-subjects page; ShowForm opens the matching poor-subjects
    ''' page when that page has been taken out of TcMain.
    ''' </summary>
    Private Sub btnFoundationPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFoundationPhase.Click
        ShowForm(fMain.tpGETFGood)
    End Sub

    Private Sub btnInterPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInterPhase.Click
        ShowForm(fMain.tpGETIGood)
    End Sub

    Private Sub btnSeniorPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeniorPhase.Click
        ShowForm(fMain.tpGETSGood)
    End Sub

    Private Sub btnFET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFET.Click
        ShowForm(fMain.tpFETGood)
    End Sub

    ''' <summary>
    ''' Opens the NSC achievement page through the same connection-string and modal path as the
    ''' other buttons.
    ''' </summary>
    Private Sub btnGr12Achieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGr12Achieve.Click
        ShowForm(fMain.tpNSCAchievement)
    End Sub
End Class
