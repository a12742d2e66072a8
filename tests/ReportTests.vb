Namespace Tests

    Public Class ReportTests

        Public Sub TestPrintShowsTheReportWithTheYearsData()
            Dim sReport As String = Nothing, sTitle As String = Nothing
            ExportTests.Export()
            ' Adds a foreword for the exported year, so the foreword subreport has a row to show.
            RunSql(ExportTests.ReportFile, "INSERT INTO tbl_Foreword (NatEmis, DataYear, Introduction, Progress, Outlook) VALUES ('500100200', 2026, 'Our year', 'Goals met', 'More to come')")
            ' The menu's Print opens the report modally, so the report branch runs while the menu
            ' is still open. The menu is closed only after Print returns.
            Modal.OnModal = Sub(f)
                                If TypeOf f Is fMenu Then
                                    CType(f, fMenu).bPrint.PerformClick()
                                    f.Close()
                                ElseIf TypeOf f Is frmReport Then
                                    Dim viewer = CType(f.Controls("crViewer"), CrystalDecisions.Windows.Forms.CrystalReportViewer)
                                    sTitle = CType(viewer.ReportSource, crMain).SummaryInfo.ReportTitle
                                    sReport = viewer.Controls("txtPages").Text
                                    f.Close()
                                End If
                            End Sub
            ' Continue on a restarted screen opens the menu on the report file from the export.
            ExportTests.Restart()
            fExportScreen.Button2.PerformClick()
            ' The title carries 2027, one past the exported 2026 data year.
            CheckEqual("ANNUAL ACADEMIC PERFORMANCE REPORT 2027", sTitle, "report title")
            ' The viewer's text holds the title and the main report's rows, then each subreport's
            ' rows under its "[name]" heading.
            Dim sections As String() = sReport.Split({vbCrLf & "["}, StringSplitOptions.None)
            ' Finds a subreport's text by its name. A missing subreport yields Nothing, and the
            ' Contains call then throws, which fails the test.
            Dim subreport = Function(sName As String) sections.FirstOrDefault(Function(s) s.StartsWith(sName & "]"))
            Check(sections(0).StartsWith(sTitle), "the viewer shows the title")
            Check(sections(0).Contains("tbl_GeneralInfo: NatEmis=500100200; DataYear=2026") AndAlso sections(0).Contains("SchoolName=Test School"), "main report: " & sections(0))
            Check(subreport("crForeword.rpt").Contains("Introduction=Our year"), "foreword subreport")
            Check(subreport("crLearnerInfo.rpt").Contains("tbl_Enrolment: NatEmis=500100200; DataYear=2026") AndAlso subreport("crLearnerInfo.rpt").Contains("TotalEnrolment=3"), "enrolment subreport")
        End Sub
    End Class

End Namespace
