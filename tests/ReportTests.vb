Namespace Tests

    Public Class ReportTests

        Public Sub TestPrintShowsTheReportWithTheYearsData()
            Dim sReport As String = Nothing, sTitle As String = Nothing
            ExportTests.Export()
            RunSql(ExportTests.ReportFile, "INSERT INTO tbl_Foreword (NatEmis, DataYear, Introduction, Progress, Outlook) VALUES ('500100200', 2026, 'Our year', 'Goals met', 'More to come')")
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
            ExportTests.Restart()
            fExportScreen.Button2.PerformClick()
            CheckEqual("ANNUAL ACADEMIC PERFORMANCE REPORT 2027", sTitle, "report title")
            Check(sReport.StartsWith(sTitle), "the viewer shows the title")
            Check(sReport.Contains("SchoolName=Test School"), "general information shown")
            Check(sReport.Contains("Introduction=Our year"), "foreword shown")
            Check(sReport.Contains("TotalEnrolment=3"), "enrolment shown")
        End Sub
    End Class

End Namespace
