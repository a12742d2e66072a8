Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AnnualAcademicReport.fExportScreen
        End Sub

    End Class

End Namespace
