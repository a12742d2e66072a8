Namespace Tests

    Public Class StartTests

        Public Sub TestStartShowsExportScreenWithTitleAndYears()
            Modal.Start()
            ' An empty string still builds the database from the schema alone and registers it.
            MakeSams("")
            fExportScreen.Show()
            Modal.WaitFor(Function() fExportScreen.Visible)
            CheckEqual("AAPR (1.0  )", fExportScreen.Text, "title")
            CheckEqual(2026, fExportScreen.cbxYear.Items(0), "first year")
            ' The year list runs from 2026 up to the current year.
            CheckEqual(Year(Date.Now), fExportScreen.cbxYear.Items(fExportScreen.cbxYear.Items.Count - 1), "last year")
        End Sub

        Public Sub TestStartWithoutSamsWarns()
            Modal.Start()
            ' Nothing removes the registry key and builds no database.
            MakeSams(Nothing)
            fExportScreen.Show()
            ' Waits on a box rather than on visibility, since the warning appears while the screen
            ' starts.
            Modal.WaitFor(Function() Modal.Boxes.Count > 0)
            Check(Modal.Boxes.Any(Function(s) s.Contains("There's no SA-SAMS database detected on the system")), "warning: " & String.Join(" / ", Modal.Boxes))
        End Sub
    End Class

End Namespace
