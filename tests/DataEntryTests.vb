Namespace Tests

    ''' <summary>
    ''' The menu and the data-entry window on an exported year: each section button opens fMain on
    ''' its tab with the year's data, Save and Next write the tab back, and number boxes refuse
    ''' bad numbers.
    ''' </summary>
    Public Class DataEntryTests

        ''' <summary>
        ''' Exports the test's SA-SAMS data, changed first by sSamsSql if given, then in the menu that
        ''' opens clicks each given button (a section's sub-menu button after its section button) and
        ''' runs onMain on each window that opens.
        ''' </summary>
        Private Shared Sub UseMenu(ByVal buttons As String(), ByVal onMain As Action(Of fMain), Optional ByVal sSamsSql As String = Nothing)
            ExportTests.StartOnSams()
            ' The SA-SAMS change runs after StartOnSams and before the export click at the end, so
            ' the export reads the changed data.
            If sSamsSql IsNot Nothing Then RunSql("SASAMS.mdb", sSamsSql)
            ' The handler is set before the export click because the menu and the windows open
            ' during that click. Each form is closed once it is handled. The buttons are clicked
            ' in array order, so a sub-menu button must follow its section button in the array.
            Modal.OnModal = Sub(f)
                                If TypeOf f Is fMenu Then
                                    For Each sButton In buttons
                                        ' Find searches all nested controls and returns an empty
                                        ' array for an unknown name, so a misspelt button name
                                        ' throws here at once instead of being skipped.
                                        CType(f.Controls.Find(sButton, True)(0), Button).PerformClick()
                                    Next
                                    f.Close()
                                ElseIf TypeOf f Is fMain Then
                                    onMain(CType(f, fMain))
                                    f.Close()
                                End If
                            End Sub
            fExportScreen.bExport.PerformClick()
        End Sub

        Public Sub TestEachMenuButtonOpensItsTab()
            Dim opened As New List(Of String)
            ' Eighteen clicks give fifteen tabs: three of the clicks open no window and add
            ' nothing. The rest must open their tabs in the same order as the expected list.
            UseMenu({"bGenInfo", "bForeword", "btnSchoolInfo", "btnLearnerInfo", "btnStaffProfile", "Button3", "btnStaffDevelop", "btnAttendance",
                     "btnLearnerPerform", "btnLPerform", "btnFoundationPhase", "btnInterPhase", "btnSeniorPhase", "btnFET", "btnGr12Achieve",
                     "bResources", "bLTSM", "btnICT"},
                    Sub(m) opened.Add(m.TcMain.SelectedTab.Name))
            CheckEqual("tpGeneral,tbForeword,tpLearnerInfo,tbStaffInfo,tpSubjectQualifications,tpDevelopment_Attendance,tbAttendances," &
                       "tpPerformance,tpGETFGood,tpGETIGood,tpGETSGood,tpFETGood,tpNSCAchievement,tpLTSM,tpFurniture_ICT", String.Join(",", opened), "tabs opened")
        End Sub

        Public Sub TestWindowLoadsTheExportedYearInEveryTab()
            Dim shown As New List(Of String)
            UseMenu({"bGenInfo"}, Sub(m)
                                      shown.Add(m.txtEMIS.Text & "|" & m.tbSchoolName.Text & "|" & m.tbLOLT.Text)
                                      shown.Add(CStr(m.dgLearners.Rows(0).Cells("dgcTotal").Value) & "|" & m.tbIncidentsNr.Text & "|" & m.tbSuspensionsNr.Text)
                                      shown.Add(m.tbDActualE.Text & "|" & m.tbSActualE.Text & "|" & m.tbEdAttendance.Text)
                                      ' Counting only rows that are not IsNewRow leaves out the
                                      ' blank row a grid keeps for adding. Each count is then the
                                      ' number of data rows loaded for FET good and poor subjects.
                                      shown.Add(m.dgFETGood.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow) & "|" & m.dgFETPoor.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                                  End Sub)
            CheckEqual("500100200|Test School|English", shown(0), "general information")
            CheckEqual("3|2|1", shown(1), "learner info")
            CheckEqual("1|1|95", shown(2), "staff profile and attendance")
            CheckEqual("1|1", shown(3), "FET good and poor subjects")
            ' Comparing the joined list with empty text checks that no box was recorded while the
            ' window loaded.
            CheckEqual("", String.Join(" / ", Modal.Boxes), "message boxes")
        End Sub

        Public Sub TestSaveAndNextWriteTheTabBack()
            Dim sTabAfterNext As String = Nothing, sNoFees As String = Nothing
            UseMenu({"bForeword"}, Sub(m)
                                       m.txtForeIntro.Text = "Our year"
                                       m.txtForeProgress.Text = "Goals met"
                                       m.bSave.PerformClick()
                                       ' Save writes the selected tab, so the foreword is saved on
                                       ' its own tab before switching. The general tab is then
                                       ' saved twice: first with neither fees button checked, then
                                       ' with Yes.
                                       m.TcMain.SelectedTab = m.tpGeneral
                                       ' With neither fees button checked, the GPS still goes to GPS.
                                       m.radFeesNo.Checked = False
                                       m.txtGPS.Text = "-23.9 29.4"
                                       m.bSave.PerformClick()
                                       ' This is read between the two saves of the general tab.
                                       ' Fees <> 0 gives 1 for a stored yes (-1) and 0 for no, so
                                       ' the expected text starts with 0 here and with 1 after the
                                       ' second save.
                                       sNoFees = String.Join("|", Query(ExportTests.ReportFile, "SELECT Fees <> 0, GPS FROM tbl_GeneralInfo").Rows(0).ItemArray)
                                       m.tbMunic.Text = "Capricorn"
                                       m.radFeesYes.Checked = True
                                       m.bSave.PerformClick()
                                       m.TcMain.SelectedTab = m.tpLearnerInfo
                                       m.tbHearingsNr.Text = "4"
                                       ' No Save is clicked after HearingsNr changes. The checks
                                       ' below expect Next alone to write 4 and to move from
                                       ' tpLearnerInfo to tbStaffInfo.
                                       m.bNext.PerformClick()
                                       sTabAfterNext = m.TcMain.SelectedTab.Name
                                   End Sub)
            CheckEqual("Our year|Goals met", String.Join("|", Query(ExportTests.ReportFile, "SELECT Introduction, Progress FROM tbl_Foreword WHERE DataYear = 2026").Rows(0).ItemArray), "foreword")
            CheckEqual("0|-23.9 29.4", sNoFees, "general information without fees")
            CheckEqual("Capricorn|1", String.Join("|", Query(ExportTests.ReportFile, "SELECT Municipality, Fees <> 0 FROM tbl_GeneralInfo").Rows(0).ItemArray), "general information")
            CheckEqual("4", Query(ExportTests.ReportFile, "SELECT HearingsNr FROM tbl_Discipline").Rows(0)(0), "hearings, saved by Next")
            CheckEqual("tbStaffInfo", sTabAfterNext, "tab after Next")
            CheckEqual("", String.Join(" / ", Modal.Boxes), "message boxes")
            ' The window opened anew reads the saved foreword back.
            Dim sIntro As String = Nothing
            ' Clearing the default instance makes the next access build a new fMain. The text
            ' checked below must therefore come from the saved file, not from the old window's
            ' text boxes.
            My.Forms.fMain = Nothing
            Modal.OnModal = Sub(f)
                                If TypeOf f Is fMenu Then
                                    CType(f, fMenu).bForeword.PerformClick()
                                    f.Close()
                                ElseIf TypeOf f Is fMain Then
                                    sIntro = CType(f, fMain).txtForeIntro.Text
                                    f.Close()
                                End If
                            End Sub
            ExportTests.Restart()
            ' sIntro stays Nothing if no fMain opens on this run, so the check then fails instead
            ' of passing on text from the earlier window.
            fExportScreen.Button2.PerformClick()
            CheckEqual("Our year", sIntro, "foreword shown again")
        End Sub

        Public Sub TestPhaseWithoutGoodSubjectsOpensOnItsPoorSubjects()
            Dim opened As New List(Of String)
            ' Grade 6 English at 20 leaves the intermediate phase with no good subject; 4.3 is opened twice.
            UseMenu({"btnLearnerPerform", "btnInterPhase", "btnInterPhase"},
                    Sub(m)
                        ' The guard stops a tab control with no selected tab from throwing. The
                        ' expected text wants tpGETIPoor selected and visible, with one row, on
                        ' both openings.
                        opened.Add(If(m.TcMain.SelectedTab Is Nothing, "", m.TcMain.SelectedTab.Name) & "|" & m.tpGETIPoor.Visible & "|" & m.dgIPoor.Rows.Count)
                        ' opened already holds this opening's entry, so the cell gets Reading1 the
                        ' first time and Reading2 the second. The check expects Reading2 for grade
                        ' 6, the text of the later save.
                        If m.dgIPoor.Rows.Count > 0 Then m.dgIPoor.Rows(0).Cells(2).Value = "Reading" & opened.Count
                        m.bSave.PerformClick()
                    End Sub, "UPDATE ReportMarks SET Mark = 20 WHERE SubjectId = 4")
            CheckEqual("tpGETIPoor|True|1,tpGETIPoor|True|1", String.Join(",", opened), "pages opened, twice")
            CheckEqual("Reading2", Query(ExportTests.ReportFile, "SELECT Challenges FROM tbl_BadSubjects WHERE GradeID = 6").Rows(0)(0), "saved poor subject")
            CheckEqual("", String.Join(" / ", Modal.Boxes), "message boxes")
        End Sub

        Public Sub TestSectionThatFailsLeavesTheRestOfExportAndWindow()
            Dim iFETGood As Integer = -1
            ' Dropping both tables makes the discipline and staff attendance sections fail, while
            ' the export and the window go on.
            UseMenu({"bGenInfo"}, Sub(m) iFETGood = m.dgFETGood.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow),
                    "DROP TABLE DisciplinaryRecords; DROP TABLE StaffAbsenteeStatistics")
            ' Each box's text is cut at its first colon to give the section name. A box with no
            ' colon makes IndexOf return -1, and Substring then throws. The expected order is
            ' discipline first, then staff attendance.
            CheckEqual("School Discipline|Staff Attendance", String.Join("|", Modal.Boxes.Select(Function(s) s.Substring(0, s.IndexOf(":")))), "a box for each failed section")
            Check(Query(ExportTests.ReportFile, "SELECT * FROM tbl_SubjectsOffered").Rows.Count > 0, "the last section ran")
            ' iFETGood starts at -1, so a window that never opens fails this check instead of
            ' leaving a real count.
            CheckEqual(1, iFETGood, "FET good subjects, loaded after discipline and staff attendance")
        End Sub

        Public Sub TestNumberBoxesRefuseBadNumbers()
            Dim results As New List(Of String)
            UseMenu({"bForeword"}, Sub(m)
                                       ' Letters in a whole-number box, then a mark past the Tag's range.
                                       For Each entry In {Tuple.Create(m.tpLearnerInfo, m.tbHearingsNr, "abc"), Tuple.Create(m.tbForeword, m.txtYear1Gr12Mark, "101"), Tuple.Create(m.tbForeword, m.txtYear1Gr12Mark, "55")}
                                           ' Each entry selects the box's tab, puts focus in the
                                           ' box and types. It then moves focus to bSave, so the
                                           ' box is left and its check runs.
                                           m.TcMain.SelectedTab = entry.Item1
                                           entry.Item2.Focus()
                                           entry.Item2.Text = entry.Item3
                                           m.bSave.Focus()
                                           ' As the expected results show, a refused value keeps
                                           ' focus in the box with an error set in ErrP1. An
                                           ' accepted value lets focus move on with no error.
                                           results.Add(entry.Item2.Focused & "|" & m.ErrP1.GetError(entry.Item2))
                                           ' Typing 1 and leaving again clears the refused state.
                                           ' This matters because the last two entries use the
                                           ' same box, and the 55 entry must start from an
                                           ' accepted value.
                                           entry.Item2.Text = "1"
                                           m.bSave.Focus()
                                       Next
                                   End Sub)
            CheckEqual("True|You must provide a number without any decimal points or commas", results(0), "letters")
            ' 101 lies past 0 to 100, and the message adds that range after the whole-number text
            ' shown in the letters case.
            CheckEqual("True|You must provide a number without any decimal points or commas from 0 to 100", results(1), "out of range")
            CheckEqual("False|", results(2), "in range")
        End Sub
    End Class

End Namespace
