' Copies one school's yearly figures from a Jet source database into a per-year export database
' made from a template, then opens a menu form on that file. On load it reads the source path from
' the registry, fills the year list, reads the school code and checks for an existing export file
' to choose which button to highlight. An export opens both connections, prepares the target and
' runs the section exporters in a fixed order over shared commands, dataset and year, general info
' first because it sets the key the rest write with. Each section catches its own errors.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32



Public Class fExportScreen
    ''' <summary>
    ''' Shared source command; every section replaces its text and its parameters, so a section must
    ''' set both before it executes.
    ''' </summary>
    Dim cmdFrom As New OleDbCommand
    Dim daFrom As New OleDbDataAdapter
    ''' <summary>
    ''' Source connection; its connection string is set once on load from the registry path, and it
    ''' is opened and closed around each use rather than held open.
    ''' </summary>
    Dim cnnFrom As New OleDbConnection
    ''' <summary>
    ''' Target connection; each method that touches an export file resets its connection string to
    ''' the path it works on, so the method that ran last decides which file is opened next.
    ''' </summary>
    Dim cnnTo As New OleDbConnection
    ''' <summary>
    ''' Holds every table read from the source during an export; bExport_Click clears it before a
    ''' run so that Fill does not append to rows left from an earlier export.
    ''' </summary>
    Dim dsFrom As New DataSet
    Dim iAnaCheck As Short
    ''' <summary>
    ''' True while no export file exists for the working year; Button2_Click refuses to open the
    ''' menu until an export sets it to False.
    ''' </summary>
    Dim isNew As Boolean = Nothing
    Dim iLoadYear As Short
    Dim iLoadYears As ArrayList
    ''' <summary>
    ''' Name of the section being exported, used as the title and text of error messages.
    ''' </summary>
    Dim sErrSection As String
    Dim iGoodANA As Integer
    ''' <summary>
    ''' Average mark threshold, read from configuration, that splits subjects between the good and
    ''' bad tables in ExportSubjectPerformance.
    ''' </summary>
    Dim iGoodGr12 As Integer
    Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
    ''' <summary>
    ''' Working year: starts as the configured survey year and is replaced by the year chosen in the
    ''' list when an export or open is confirmed; it drives file names and every query parameter.
    ''' </summary>
    Dim iDataYear As Short
    ''' <summary>
    ''' Years already stored in the existing export file; starts empty (upper bound -1) and is
    ''' refilled by GetExistingSurveyYears.
    ''' </summary>
    Dim SurveyYears(-1) As Integer

    ''' <summary>
    ''' Runs once when the form opens; an error anywhere is shown as a message and leaves the form
    ''' in whatever state was reached.
    ''' </summary>
    Private Sub fExportScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            iDataYear = CType(configurationAppSettings.GetValue("SurveyYear", GetType(System.Int32)), Int16)
            ' Filling the list fires cbxYear_SelectedIndexChanged for each added year, but
            ' SurveyYears is still empty here, so that handler changes nothing yet.
            LoadYears()


            ' The source database path comes from the current user's settings key, opened
            ' read-only; without it there is nothing to export from.
            Dim regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\MivatiaEmis\Startup", False)
            If Not regKey Is Nothing Then
                Dim sDBPath As String = CType(regKey.GetValue("Database"), String)
                regKey.Close()
                cnnFrom.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & sDBPath & ";Jet OLEDB:Database Password=YOUR_SAMS_DB_PASSWORD;"
            Else
                MessageBox.Show("There's no SA-SAMS database detected on the system", "No SA-SAMS database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                System.Windows.Forms.Application.Exit()
            End If

            Me.Text = "AAPR (" & configurationAppSettings.GetValue("Version", GetType(System.String)) & "  )"
            iGoodANA = CType(configurationAppSettings.GetValue("GoodANA", GetType(System.Int32)), Int32)
            iGoodGr12 = CType(configurationAppSettings.GetValue("GoodGr12", GetType(System.Int32)), Int32)
            ' The source is opened only long enough to read the school code and the grade 12
            ' entry; the Finally closes it even if a query fails.
            cnnFrom.Open()
            cmdFrom.Connection = cnnFrom
            Try
                GetEmis()
                isGrade12()
            Finally
                cnnFrom.Close()
            End Try
            ' With no export file yet, only the export button is usable; otherwise the handler is
            ' run by hand to colour the buttons against the years GetExistingSurveyYears loaded.
            isNew = isNewExtract()
            If isNew = True Then
                bExport.BackColor = Color.Yellow
                Button2.BackColor = Color.Transparent
                Button2.Enabled = False
            Else
                cbxYear_SelectedIndexChanged(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every year from the configured survey year up to the clock's year; if the configured
    ''' year is two years behind, three entries are added and the last one, the current year, stays
    ''' selected because SelectedIndex moves to the end on each pass.
    ''' </summary>
    Private Sub LoadYears()
        iDataYear = CType(configurationAppSettings.GetValue("SurveyYear", GetType(System.Int32)), Int16)
        Dim i As Integer
        For i = 0 To (Year(Date.Now()) - iDataYear)
            cbxYear.Items.Add(iDataYear + i)
            cbxYear.SelectedIndex = cbxYear.Items.Count - 1
        Next
    End Sub

    ''' <summary>
    ''' Reads the school code from the first General_Info row into sEmis; the loop exits after one
    ''' row, so on an empty table sEmis keeps its earlier value. cmdFrom must already have an open
    ''' connection.
    ''' </summary>
    Private Sub GetEmis()
        Dim sSQL As String = "SELECT EmisCode from General_Info"
        cmdFrom.CommandText = sSQL
        Dim dr As OleDbDataReader = cmdFrom.ExecuteReader
        While dr.Read
            sEmis = CType(dr(0), String)
            Exit While
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Stores the SchoolGrade text of the grade with ID 12 into isGr12, using the same
    ''' first-row-only read as GetEmis.
    ''' </summary>
    Private Sub isGrade12()
        Dim sSQL As String = "SELECT SchoolGrade FROM SchoolGrades WHERE ID = 12"
        cmdFrom.CommandText = sSQL
        Dim dr As OleDbDataReader = cmdFrom.ExecuteReader
        While dr.Read
            isGr12 = CType(dr(0), String)
            Exit While
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Returns True when no export file exists for the working year and school; when the file
    ''' exists it loads the years stored in it into SurveyYears and returns False.
    ''' </summary>
    Private Function isNewExtract() As Boolean
        ' For year Y and school code E the file is C:\ExportData\AAPR\YAAPRE.mdb; CreateDatabase
        ' and Button2_Click build the same name, so the three must change together.
        Dim DBPath As String = "C:\ExportData\AAPR\" & iDataYear & "AAPR" & sEmis & ".mdb"
        Dim DBExists As Boolean = False
        If File.Exists(DBPath) = True Then
            GetExistingSurveyYears(DBPath)
            DBExists = False
        Else
            DBExists = True
        End If
        Return DBExists
    End Function

    ''' <summary>
    ''' Prepares the target file for the working year and points cnnTo at it, returning whether the
    ''' export should go ahead. A missing file is made by copying the template AAPR.mdb from the
    ''' application folder; an existing one brings up a Yes/No prompt, where Yes keeps the file as
    ''' it is and returns True so the sections write into it, and No returns False.
    ''' </summary>
    Private Function CreateDatabase() As Boolean
        Dim bPerformExport As Boolean = True
        Dim result As DialogResult
        Try
            Dim sFromDB As String = My.Application.Info.DirectoryPath & "\AAPR.mdb"
            ' The check only skips the create call when the folder is already there.
            If Directory.Exists("C:\ExportData\AAPR") = False Then
                Directory.CreateDirectory("C:\ExportData\AAPR")
            End If
            Dim sDBPath As String = "C:\ExportData\AAPR\" & iDataYear & "AAPR" & sEmis & ".mdb"
            If File.Exists(sDBPath) = True Then
                result = MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "Do you want to overwrite the Existing Database? ", "Database Exists", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = Windows.Forms.DialogResult.Yes Then
                    bPerformExport = True
                Else
                    bPerformExport = False
                End If
            Else
                File.Copy(sFromDB, sDBPath)
            End If
            ' Set on every path, including a No answer, so after this call cnnTo always names the
            ' file for the working year.
            cnnTo.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sDBPath & ";Jet OLEDB:Database Password=YOUR_AAPR_DB_PASSWORD;"
            Return bPerformExport
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return bPerformExport
        End Try

    End Function

    ''' <summary>
    ''' Opens the given export file, loads tbl_GeneralInfo into dsTo through LoadTable2 and copies
    ''' each row's DataYear into SurveyYears. Clearing dsTo first keeps an earlier load from leaving
    ''' a stale table; the Finally closes cnnTo even if loading fails.
    ''' </summary>
    Private Sub GetExistingSurveyYears(ByRef sDBPAth As String)
        cnnTo.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sDBPAth & ";Jet OLEDB:Database Password=YOUR_AAPR_DB_PASSWORD;"
        dsTo.Tables.Clear()
        cnnTo.Open()
        Try
            cmdTo.Connection = cnnTo
            LoadTable2(dsTo, "tbl_GeneralInfo")
            Dim tbl As DataTable = dsTo.Tables("tbl_GeneralInfo")
            ' The upper bound is the row count minus one: three rows give indexes 0 to 2, and zero
            ' rows give -1, an empty array.
            ReDim SurveyYears(tbl.Rows.Count - 1)
            Dim dr As DataRow
            Dim i As Integer = 0
            For Each dr In tbl.Rows
                SurveyYears(i) = CType(dr("DataYear"), Integer)
                i += 1
            Next
        Finally
            cnnTo.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Compares the chosen year with the years stored in the export file. A match enables and
    ''' highlights the open button; a year not stored highlights the export button and disables
    ''' open. With SurveyYears empty the loop does not run and the buttons keep their current
    ''' colours.
    ''' </summary>
    Private Sub cbxYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxYear.SelectedIndexChanged
        Dim objSelected As Object = cbxYear.SelectedItem()
        Dim i As Integer
        For i = 0 To SurveyYears.Length - 1
            ' The first match exits, so later non-matching entries cannot switch the buttons back.
            If SurveyYears(i) = objSelected Then
                Button2.BackColor = Color.Yellow
                bExport.BackColor = Color.Transparent
                Button2.Enabled = True
                Exit Sub
            End If
            ' Runs for each non-matching entry before a match, so when no entry matches, the last
            ' pass leaves export highlighted.
            bExport.BackColor = Color.Yellow
            Button2.BackColor = Color.Transparent
            Button2.Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Opens the menu form on the export file for the working year. Choosing a year other than the
    ''' working one needs a Yes, which then makes that year the working year; the menu opens only
    ''' once an export has set isNew to False, otherwise the user is told to export first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' When called at the end of bExport_Click the list already equals iDataYear, so no second
        ' prompt appears.
        If cbxYear.SelectedItem <> iDataYear Then
            Dim result As DialogResult = MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "You are about to LOAD " & cbxYear.SelectedItem & " data, are you SURE? ", "Exporting Difference Year Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            Else
                iDataYear = CType(cbxYear.SelectedItem, Int16)
            End If
        End If
        If isNew = False Then
            ' The label gets the bare file name built the same way as in CreateDatabase, without
            ' the folder path.
            fMenu.lFileName.Text = iDataYear & "AAPR" & sEmis & ".mdb"
            ' ShowDialog blocks until the menu closes.
            fMenu.ShowDialog()
        Else
            MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "You have not exported your data. " & Environment.NewLine & "Please Export your data first before starting the AAPR.", "No Data Exported", MessageBoxButtons.OK, MessageBoxIcon.Error)
            bExport.BackColor = Color.Yellow
            Button2.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Reads every DataYear in the export file's tbl_GeneralInfo, adding each year that differs
    ''' from the working year to the list. The ByRef parameter isNew hides the form field of the
    ''' same name, so the result goes to the caller's variable: True for an empty table, otherwise
    ''' set by the last row read, True if its year differs and False if it matches.
    ''' </summary>
    Private Function isYearExisting(ByRef DBPath As String, ByRef isNew As Boolean) As Boolean
        cnnTo.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & ";Jet OLEDB:Database Password=YOUR_AAPR_DB_PASSWORD;"
        Dim cmd As New OleDbCommand
        Dim sSQL As String = "SELECT DataYear from tbl_GeneralInfo"
        cnnTo.Open()
        cmd.Connection = cnnTo
        cmd.CommandText = sSQL
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        If dr.HasRows Then
            While dr.Read
                If dr(0) <> iDataYear Then
                    isNew = True
                    cbxYear.Items.Add(dr(0))
                Else
                    isNew = False
                End If
            End While
        Else
            isNew = True
        End If
        dr.Close()
        cnnTo.Close()
        ' Added after the loop so the working year is always the last entry and the one selected.
        cbxYear.Items.Add(iDataYear)
        cbxYear.SelectedIndex = cbxYear.Items.Count - 1
        Return isNew
    End Function

    ''' <summary>
    ''' Replaces the index named PrimaryKey on tbl_GeneralInfo with a two-column primary key on
    ''' NatEmis and DataYear, so the table can hold one row per school and year. The drop comes
    ''' first because a table holds only one primary key; any failure in either statement passes to
    ''' the caller.
    ''' </summary>
    Private Sub AddPKtoTbl(ByRef DBPath As String)
        Dim sSQL As String = "DROP INDEX PrimaryKey ON tbl_GeneralInfo"
        Dim sqlPK As String = "ALTER TABLE tbl_GeneralInfo ADD PRIMARY KEY (NatEmis,DataYear)"
        cnnTo.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath & ";Jet OLEDB:Database Password=YOUR_AAPR_DB_PASSWORD;"
        ' Opens only when closed, so it can run while cnnTo is already open; it closes the
        ' connection at the end either way.
        If cnnTo.State = ConnectionState.Closed Then cnnTo.Open()
        cmdTo.Connection = cnnTo
        cmdTo.CommandText = sSQL
        cmdTo.ExecuteNonQuery()
        cmdTo.CommandText = sqlPK
        cmdTo.ExecuteNonQuery()
        cnnTo.Close()
    End Sub

    ''' <summary>
    ''' Runs a full export for the year chosen in the list. After a confirmation for a non-working
    ''' year it adopts that year, opens the source, lets CreateDatabase prepare the target, opens
    ''' it, clears dsFrom and calls the section exporters in order. Every path ends at Label1, which
    ''' closes both connections and passes on to Button2_Click, so a finished export goes straight
    ''' to the menu.
    ''' </summary>
    Private Sub bExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bExport.Click
        Try
            If cbxYear.SelectedItem <> iDataYear Then
                Dim result As DialogResult = MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "You are about to EXPORT " & cbxYear.SelectedItem & " data, are you SURE? ", "Exporting Difference Year Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            ' Set before any file name or query parameter is built, so the target file and every
            ' section use the chosen year.
            iDataYear = CType(cbxYear.SelectedItem, Int16)
            ' Only open and create failures reach the outer Catch with this label; each section
            ' sets its own label and catches its own errors.
            sErrSection = "Opening of Databases"
            cnnFrom.Open()
            cmdFrom.Connection = cnnFrom
            ' A No to the overwrite prompt skips all sections but still closes the connections and
            ' goes on to Button2_Click.
            If CreateDatabase() = False Then GoTo Label1

            cnnTo.Open()
            cmdTo.Connection = cnnTo
            ' Clear removes rows but keeps tables, so each Fill below starts from empty tables
            ' instead of adding to the last run's rows; ExportGenInfo reads row 0 of General_Info
            ' and relies on this.
            dsFrom.Clear()
            ' Must stay first: it sets sEmis and sPK, the school-and-year key that every later
            ' section writes with.
            ExportGenInfo()
            ExportEnrolment()
            ExportDiscipline()
            ExportStaffComposition()
            ExportStaffUtilization()
            ExportDevelopment()
            ExportStaffAttendance()
            ExportLearnerAttendance()
            ExportLearnerPerformance()
            ExportPerformance()
            ExportSubjectPerformance()
            ExportSubjectAchievements()
            ExportSubjectsOffered()
            ' Set once the section calls return, even if a section reported its own error, so
            ' Button2_Click will open the menu.
            isNew = False
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
Label1:
        ' Closing an OleDbConnection that is already closed does nothing, so this also works when
        ' the jump came before cnnTo was opened.
        cnnFrom.Close()
        cnnTo.Close()
        Button2_Click(sender, e)

    End Sub


    ''' <summary>
    ''' Replaces the year's rows in tbl_SubjectsOffered with one row per subject code that has any
    ''' report mark in the working year. An insert rejected for a duplicate index value is skipped
    ''' quietly; other insert errors are shown and the loop moves on to the next code.
    ''' </summary>
    Private Sub ExportSubjectsOffered()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Subjects Offered"
            DoDeleteAll("tbl_SubjectsOffered", iDataYear)

            sSQL = "SELECT  Subjects.Code   " & _
                    "FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId)  " & _
                    "WHERE  ReportMarks.Datayear =@DataYear  GROUP BY Subjects.Code  "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            ' The OleDb provider binds parameters by position, so the name given here does not
            ' have to match @DataYear in the text.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no Reportmarks in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read
                    Dim Fields = "NatEMIS|DataYear|SubjectCode"
                    ' sPK already holds the school code and year as two pipe-separated parts,
                    ' matching the first two field names.
                    Dim values = sPK & "|" & dr("Code")
                    Try
                        DoInsert("tbl_SubjectsOffered", Fields, values)
                    Catch ex As Exception
                        If Not ex.Message.Contains("duplicate values in the index") Then
                            MessageBox.Show(ex.Message, "Error Exporting", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End Try
                End While
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not dr Is Nothing Then dr.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Adds one tbl_Gr12Achievement row per grade 12 subject code with a mark of zero or more in
    ''' the working year. Nothing is deleted first, so rows already there come back as
    ''' duplicate-index errors, which are ignored; other insert errors are shown and the loop
    ''' continues.
    ''' </summary>
    Private Sub ExportGr12Subjects()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Gr12 Subjects"
            sSQL = "SELECT ReportMarks.SubjectId,  Subjects.Code   " & _
                    "FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId)  " & _
                    "WHERE SubjectGrade= 12 And  ReportMarks.Mark >= 0 And ReportMarks.Datayear =@DataYear  GROUP BY ReportMarks.SubjectId, Subjects.Name, Subjects.Code,SubjectGrade "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no Reportmarks in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read

                    Dim Fields = "NatEMIS|DataYear|SubjectCode"
                    Dim values = sPK & "|" & dr("Code")
                    Try
                        DoInsert("tbl_Gr12Achievement", Fields, values)
                    Catch ex As Exception
                        If Not ex.Message.Contains("duplicate values in the index") Then
                            MessageBox.Show(ex.Message, "Error Exporting", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End Try

                End While
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not dr Is Nothing Then dr.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds tbl_SubjectAchievements for the year from marks in report cycles flagged as final
    ''' promotion, leaving out negative marks and subjects with grade 0 or below. For each subject
    ''' it writes the rounded average and how many marks fall in each ten-point band.
    ''' </summary>
    Private Sub ExportSubjectAchievements()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Subject Achievements"
            DoDeleteAll("tbl_SubjectAchievements", iDataYear)

            ' SubjAve is the total over the count, rounded to two places: 20 learners whose marks
            ' sum to 1300 give 65. The bands use inclusive Between ranges, so a mark of 40 lands
            ' in the 40-50 column; the reader lookups below depend on these column aliases.
            sSQL = "SELECT Subjects.Code, " & _
                    "Subjects.Name, " & _
                    "Sum(ReportMarks.Mark) AS TotalMark, " & _
                    "Count(ReportMarks.LearnerID) AS Learners, " & _
                    "Round((Sum(ReportMarks.Mark)/Count(ReportMarks.LearnerID)),2) AS SubjAve, " & _
                    "Sum(IIf([Mark]<30,1,0)) AS Below30, " & _
                    "Sum(IIf([Mark] Between 30 And 39,1,0)) AS [30-40], " & _
                    "Sum(IIf([Mark] Between 40 And 49,1,0)) AS [40-50], " & _
                    "Sum(IIf([Mark] Between 50 And 59,1,0)) AS [50-60], " & _
                    "Sum(IIf([Mark] Between 60 And 69,1,0)) AS [60-70], " & _
                    "Sum(IIf([Mark] Between 70 And 79,1,0)) AS [70-80], " & _
                    "Sum(IIf([Mark] Between 80 And 89,1,0)) AS [80-90], " & _
                    "Sum(IIf([Mark] Between 90 And 100,1,0)) AS [90-100] " & _
                    "FROM Subjects INNER JOIN (ReportCycles INNER JOIN ReportMarks ON (ReportCycles.CycleId = ReportMarks.ReportId) AND (ReportCycles.Datayear = ReportMarks.Datayear)) ON Subjects.Id = ReportMarks.SubjectId " & _
                    "WHERE(((ReportMarks.Datayear) = @DataYear) And " & _
                    "((ReportCycles.FinalPromotion) = True) And ((ReportMarks.mark) >= 0)) " & _
                    "GROUP BY Subjects.Code, Subjects.SubjectGrade, Subjects.Name " & _
                    "HAVING (((Subjects.SubjectGrade) > 0)) " & _
                    "ORDER BY Subjects.SubjectGrade, Subjects.Name "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no fourth term Reportmarks in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read

                    Dim Fields = "NatEMIS|DataYear|SubjectCode|Performance|c0_30|c30_40|c40_50|c50_60|c60_70|c70_80|c80_90|c90_100"
                    Dim values = sPK & "|" & dr("Code") & "|" & dr("SubjAve") & "|" & dr("Below30") & "|" & dr("30-40") & "|" & dr("40-50") & "|" & dr("50-60") & "|" & dr("60-70") & "|" & dr("70-80") & "|" & dr("80-90") & "|" & dr("90-100")
                    ' Tries an update keyed on school, year and subject code first, and inserts
                    ' only when DoUpdate reports zero or less.
                    If DoUpdate("tbl_SubjectAchievements", Fields, values, "NatEMIS|DataYear|SubjectCode", sPK & "|" & dr("Code")) <= 0 Then
                        DoInsert("tbl_SubjectAchievements", Fields, values)
                    End If
                End While
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not dr Is Nothing Then dr.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Sorts each subject-and-grade group of final-promotion marks into tbl_GoodSubjects or
    ''' tbl_BadSubjects for the year by its average mark, after clearing both tables for that year.
    ''' </summary>
    Private Sub ExportSubjectPerformance()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Subject Performance"
            DoDeleteAll("tbl_GoodSubjects", iDataYear)
            DoDeleteAll("tbl_BadSubjects", iDataYear)

            sSQL = "SELECT ReportMarks.SubjectId, " & _
                    "Subjects.Name, " & _
                    "Count(ReportMarks.SubjectId) AS NrLearners, " & _
                    "Sum(ReportMarks.Mark) AS GTotal, " & _
                     " Subjects.Code ,SubjectGrade " & _
                    " FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId) INNER JOIN ReportCycles ON (ReportMarks.Datayear = ReportCycles.Datayear) AND (ReportMarks.ReportId = ReportCycles.CycleId) WHERE FinalPromotion = True " & _
                    " And  ReportMarks.Mark >= 0 And ReportMarks.Datayear =@DataYear  GROUP BY ReportMarks.SubjectId, Subjects.Name, Subjects.Code,SubjectGrade  HAVING (Subjects.SubjectGrade) > 0 "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no fourth term Reportmarks in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read
                    Dim Fields = "NatEMIS|DataYear|SubjectCode|GradeID"
                    Dim values = sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")
                    ' The average is the total over the learner count, compared with the
                    ' configured iGoodGr12: marks summing to 1300 over 20 learners average 65,
                    ' which goes to the good table when the threshold is 65 or lower and to the
                    ' bad table otherwise. Every group has at least one mark, so NrLearners is
                    ' never zero here.
                    If (dr("GTotal") / (dr("NrLearners") * 1.0)) >= iGoodGr12 Then
                        ' The update's key values equal the inserted values, so an existing row is
                        ' rewritten in place; a row is inserted only when none matched.
                        If DoUpdate("tbl_GoodSubjects", Fields, values, "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")) = 0 Then
                            DoInsert("tbl_GoodSubjects", Fields, values)
                        End If
                    Else
                        If DoUpdate("tbl_BadSubjects", Fields, values, "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")) = 0 Then
                            DoInsert("tbl_BadSubjects", Fields, values)
                        End If
                    End If

                End While
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not dr Is Nothing Then dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes grade 3, 6 and 9 results for mathematics and home-language subjects in
    ''' final-promotion cycles to tbl_AcademicPerformance, as category 1 (name containing
    ''' Mathematics) or 2 (Home Language). Each row carries the rounded average mark and the
    ''' percentages of learners at or above and below an OBEKey level: 3 for mathematics, 4 for home
    ''' language.
    ''' </summary>
    Private Sub ExportPerformance()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Dim values As String, Fields As String
        Try
            sErrSection = "Performance Export"

            ' The percentages reuse the LearnersAbove and LearnersBelow aliases: 24 of 30 learners
            ' above gives 80, and 6 below gives 20, both rounded to whole numbers.
            sSQL = "SELECT Subjects.Code, " & _
                    "Subjects.SubjectGrade, " & _
                    "IIf([Subjects.Name] Like '%Mathematics%',1,IIf([Subjects].[Name] Like '%Home Language%',2,0)) AS Category, " & _
                    "0 AS Target, " & _
                    "Round(Avg(ReportMarks.Mark),2) AS Score, " & _
                    "ReportCycles.Term, " & _
                    "Count(ReportMarks.LearnerID) AS Learners, " & _
                    "Sum(IIf([Subjects.Name] Like '%Mathematics%',IIf([OBEKey]>=3,1,0),IIf([Subjects].[Name] Like '%Home Language%',IIf([OBEKey]>=4,1,0)))) AS LearnersAbove, " & _
                    "Sum(IIf([Subjects.Name] Like '%Mathematics%',IIf([OBEKey]<3,1,0),IIf([Subjects].[Name] Like '%Home Language%',IIf([OBEKey]<4,1,0)))) AS LearnersBelow, " & _
                    "Round([LearnersAbove]/[Learners]*100,0) AS [%Above], " & _
                    "Round([LearnersBelow]/[Learners]*100,0) AS [%Below] " & _
                    "FROM Subjects INNER JOIN (ReportMarks INNER JOIN ReportCycles ON (ReportMarks.Datayear = ReportCycles.Datayear) AND (ReportMarks.ReportId = ReportCycles.CycleId)) ON Subjects.Id = ReportMarks.SubjectId " & _
                    "WHERE (((Subjects.Name) Like '%Mathematics%' Or (Subjects.Name) Like '%Home Language%') AND ((ReportMarks.Datayear)=[@DataYear]) AND ((ReportCycles.FinalPromotion)=True) AND ((Subjects.SubjectGrade)=3 Or (Subjects.SubjectGrade)=6 Or (Subjects.SubjectGrade)=9)) " & _
                    "GROUP BY Subjects.Code, Subjects.SubjectGrade, IIf([Subjects.Name] Like '%Mathematics%',1,IIf([Subjects].[Name] Like '%Home Language%',2,0)), 0, ReportCycles.Term "
            cmdFrom.Parameters.Clear()
            ' Adding the parameter before setting the text works because binding happens at
            ' execution, by position.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            cmdFrom.CommandText = sSQL
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no fourth term Reportmarks in SA-SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else

                While dr.Read

                    Fields = "GradeID|CategorySubjectID|Score|LearnersAbove|LearnersBelow"
                    values = dr("SubjectGrade") & "|" & dr("Category") & "|" & dr("Score") & "|" & dr("%Above") & "|" & dr("%Below")
                    ' The key has grade and category but no term, so if rows come back for more
                    ' than one term of the same grade and category, each later row updates the one
                    ' written before it. The insert puts school and year in front, which the
                    ' update uses only for matching.
                    If DoUpdate("tbl_AcademicPerformance", Fields, values, "NatEMIS|DataYear|GradeID|CategorySubjectID", sPK & "|" & dr("SubjectGrade") & "|" & dr("Category")) <= 0 Then
                        DoInsert("tbl_AcademicPerformance", "NatEMIS|DataYear|" & Fields, sPK & "|" & values)
                    End If
                End While
            End If
            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ". Please complete ANA in SAMS. " & vbNewLine & "Error Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' For each school term of the working year, sums attended and possible attendance per grade 1
    ''' to 12 over the weeks from the term's start date to its end date, inclusive, and stores the
    ''' percentage per grade and term in tbl_LearnerAttendance.
    ''' </summary>
    Private Sub ExportLearnerAttendance()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Dim values
        Dim Fields
        Dim drr As DataRow
        Try
            sErrSection = "Learner Attendance"
            sSQL = " SELECT StartDate,EndDate,Term  " & _
                    " FROM SchoolTerms WHERE  CurrentYear=@CurrentYear "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("CurrentYear", iDataYear)
            daFrom.SelectCommand = cmdFrom

            ' Filling a table first means no reader is open on the source while each term's query
            ' runs on cmdFrom; with no terms a warning shows and the loop writes nothing.
            daFrom.Fill(dsFrom, "Terms")
            If dsFrom.Tables("Terms").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no learner attendances marked in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            For Each drr In dsFrom.Tables("Terms").Rows
                ' Cleared each term so that the two dates added below are the only parameters
                ' bound.
                cmdFrom.Parameters.Clear()
                sSQL = "SELECT Grade, sum(TotalAttended) as Attended , sum(PossAttended) as Possible " & _
                        "FROM AbsenteeStatistics  WHERE  WeekId >=@FromMin and WeekID<= @FromMax and Grade > 0 and  Grade < 13  " & _
                        "group by Grade "
                cmdFrom.Parameters.AddWithValue("FromMin", drr("StartDate"))
                cmdFrom.Parameters.AddWithValue("FromMax", drr("EndDate"))
                cmdFrom.CommandText = sSQL
                dr = cmdFrom.ExecuteReader
                While dr.Read
                    ' Percentage to two places: 450 attended of 500 possible gives 90.
                    Dim Attendance As Double = Math.Round((dr("Attended") / dr("Possible")) * 100, 2)
                    Fields = "NatEMIS|DataYear|GradeID|Term|Attendance"
                    values = sPK & "|" & dr("Grade") & "|" & drr("Term") & "|" & Attendance
                    ' Update keyed on school, year, grade and term; insert only when no row was
                    ' updated.
                    If DoUpdate("tbl_LearnerAttendance", Fields, values, "NatEmis|Datayear|GradeID|Term", sPK & "|" & dr("Grade") & "|" & drr("Term")) = 0 Then
                        DoInsert("tbl_LearnerAttendance", Fields, values)
                    End If
                End While
                dr.Close()
            Next
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Computes one educator and one other-staff attendance percentage for the year and writes both
    ''' to a single tbl_StaffAttendance row keyed on school and year. Rows with category E feed the
    ''' educator figure and every other category feeds the staff figure; a figure with no rows stays
    ''' at 0.
    ''' </summary>
    Private Sub ExportStaffAttendance()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Dim EdAttendance As Double
        Dim StaffAttendance As Double
        Try
            sErrSection = "Staff Attendance"

            sSQL = " SELECT Sum(TotalAttended) AS TotalAttended, Sum(PossAttended) AS PossAttended, Category " & _
                     " FROM StaffAbsenteeStatistics WHERE WeekId > @FromMin And WeekId < @FromMax " & _
                     " GROUP BY StaffAbsenteeStatistics.Category"
            ' The bounds are the first and last day of the working year, built as text and
            ' converted to Date; the query compares strictly, so weeks dated on those two days are
            ' left out.
            Dim FromMin As Date = CStr(iDataYear) & "/01/01"
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("FromMin", FromMin)
            FromMin = CStr(iDataYear) & "/12/31"
            cmdFrom.Parameters.AddWithValue("FromMax", FromMin)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no staff attendances marked  in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read
                    If dr("Category") = "E" Then
                        ' Two decimal places: 180 attended of 200 possible gives 90.
                        EdAttendance = Math.Round((dr("TotalAttended") / dr("PossAttended")) * 100, 2)
                    Else
                        StaffAttendance = Math.Round((dr("TotalAttended") / dr("PossAttended")) * 100, 2)
                    End If
                End While
            End If
            Dim Fields = "NatEMIS|DataYear|EducatorAttendance|StaffAttendance"
            Dim values = sPK & "|" & EdAttendance & "|" & StaffAttendance

            ' The update sets only the two figures; the insert adds school and year in front of
            ' them.
            If DoUpdate("tbl_StaffAttendance", "EducatorAttendance|StaffAttendance", EdAttendance & "|" & StaffAttendance, "NatEmis|DataYear", sPK) = 0 Then
                DoInsert("tbl_StaffAttendance", Fields, values)
            End If
            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Replaces the year's tbl_EducatorWorkshops rows with one row per course and provider taken by
    ''' educators, counting the records whose start date lies strictly inside the working year.
    ''' </summary>
    Private Sub ExportDevelopment()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Training Attended"
            sSQL = " SELECT Course,Provider,count(Course) as Num FROM TrainingAttended " & _
                  " where Fromdate > @FromMin And Fromdate < @FromMax  and Staffcategory ='Educator'  GROUP BY Course, Provider  "
            DoDeleteAll("tbl_EducatorWorkshops", iDataYear)

            Dim FromMin As Date = CStr(iDataYear) & "/01/01"
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("FromMin", FromMin)
            FromMin = CStr(iDataYear) & "/12/31"
            cmdFrom.Parameters.AddWithValue("FromMax", FromMin)
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no Inset training records for educators in SAMS." & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read
                    Dim Fields = "NatEMIS|DataYear|Workshop|NrAttended|Provider"
                    Dim values = sPK & "|" & dr("Course") & "|" & dr("Num") & "|" & dr("Provider")

                    ' Plain insert with no update attempt, because the year's rows were deleted
                    ' above.
                    DoInsert("tbl_EducatorWorkshops", Fields, values)

                End While
            End If

            dr.Close()
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts current educators by qualification and by whether they teach subjects they specialise
    ''' in, and writes the four totals to tbl_StaffUtilization. Then, for each educator who teaches
    ''' without a matching specialisation, it lists their specialised subjects as qualified and
    ''' their unmatched taught subjects as not qualified in tbl_EducatorSubjectQualification.
    ''' </summary>
    Private Sub ExportStaffUtilization()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Staff Utilization"

            Dim QP As Short = 0
            Dim nonQP As Short = 0
            Dim iTeacherTeachingQualified As Short = 0
            Dim iTeacherNotTeachingQualified As Short = 0
            Dim iEducQual As Short

            ' Slot 0 is never filled: each found educator grows the array by one and fills the new
            ' last slot, so two educators give indexes 1 and 2, which is why the loop below starts
            ' at 1.
            Dim sArrEducQP(0) As Short
            DoDeleteAll("tbl_StaffUtilization", iDataYear)

            'Get Number of qualified teachers
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = "Select Qualification from Educators where Status ='C' "
            dr = cmdFrom.ExecuteReader
            Try

                While dr.Read()
                    ' Takes the two characters from position 5 of the qualification text as a
                    ' number; 13 or more counts as qualified, anything lower or unreadable as not
                    ' qualified. A text shorter than seven characters makes Substring throw, which
                    ' stops counting and shows the warning, keeping the counts reached so far.
                    If Short.TryParse(dr(0).ToString.Substring(5, 2), iEducQual) Then
                        If iEducQual >= 13 Then
                            QP += 1
                        Else
                            nonQP += 1
                        End If
                    Else
                        nonQP += 1
                    End If
                End While
            Catch ex As Exception
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "Please complete the educator qualifications in SAMS and export again", "No Qualification", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try


            ' Closed outside the inner Try so the reader is released whether counting finished or
            ' stopped on a short text.
            dr.Close()
            sSQL = "SELECT   EducatorSubjectsTaught.Educatorid " & _
                    "FROM ((SubjectSpecialisation INNER JOIN EducatorSubjectsTaught  ON (SubjectSpecialisation.Subjectid = EducatorSubjectsTaught.SubjectId) AND (SubjectSpecialisation.Educatorid = EducatorSubjectsTaught.EducatorId)) " & _
                    "INNER JOIN Educators ON EducatorSubjectsTaught.EducatorId = Educators.EdID) INNER JOIN Subjects ON SubjectSpecialisation.Subjectid= Subjects.ID " & _
                    " GROUP BY  EducatorSubjectsTaught.Educatorid,DataYear,status HAVING  DataYear = @DataYear and Status ='C' "

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSQL
            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "QualifiedTeachers")
            ' The key on the educator column lets Rows.Find below look educators up by id.
            dsFrom.Tables("QualifiedTeachers").PrimaryKey = New DataColumn() {dsFrom.Tables("QualifiedTeachers").Columns("EducatorID")}

            ' Each group is one educator, so the row count is the number teaching at least one
            ' specialised subject.
            iTeacherTeachingQualified = dsFrom.Tables("QualifiedTeachers").Rows.Count

            sSQL = "SELECT  EducatorSubjectsTaught.Educatorid, SubjectSpecialisation.Subjectid " & _
                "FROM ((SubjectSpecialisation Right JOIN EducatorSubjectsTaught  ON (SubjectSpecialisation.Subjectid = EducatorSubjectsTaught.SubjectId) AND (SubjectSpecialisation.Educatorid = EducatorSubjectsTaught.EducatorId)) " & _
                "INNER JOIN Educators ON EducatorSubjectsTaught.EducatorId = Educators.EdID ) INNER JOIN Subjects ON EducatorSubjectsTaught.SubjectId=Subjects.ID " & _
                " GROUP BY  EducatorSubjectsTaught.Educatorid ,SubjectSpecialisation.Subjectid,DataYear,Status HAVING  DataYear = @DataYear AND SubjectSpecialisation.Subjectid Is Null and Status = 'C'"

            ' The DataYear parameter added above is still bound, because the list is not cleared
            ' before this query.
            cmdFrom.CommandText = sSQL
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no subject specialisation information or teaching loads for educators in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read
                    ' An educator with unmatched subjects is counted only if none of their taught
                    ' subjects matched a specialisation.
                    If dsFrom.Tables("QualifiedTeachers").Rows.Find(dr.Item(0)) Is Nothing Then
                        iTeacherNotTeachingQualified += 1
                        ReDim Preserve sArrEducQP(sArrEducQP.Length)
                        sArrEducQP(UBound(sArrEducQP)) = dr.Item(0)
                    End If

                End While
            End If

            dr.Close()
            Dim Fields = "NatEMIS|DataYear|QualifiedTeachers|NotQualifiedTeachers|TeachersTeachingQualified|TeachersTeachingNotQualified"
            Dim values = sPK & "|" & QP & "|" & nonQP & "|" & iTeacherTeachingQualified & "|" & iTeacherNotTeachingQualified

            If DoUpdate("tbl_StaffUtilization", Fields, values, "NatEmis|DataYear", sPK) = 0 Then
                DoInsert("tbl_StaffUtilization", Fields, values)
            End If

            ' Export Educators who teach without Specialisation
            DoDeleteAll("tbl_EducatorSubjectQualification", iDataYear)

            ' For each listed educator, the first query writes specialised subjects with Qualified
            ' 1 and the second writes taught subjects with no specialisation with Qualified 0;
            ' both update first and insert when nothing matched.
            For i As Integer = 1 To UBound(sArrEducQP)
                sSQL = "SELECT Educators.EDId , Initials +' '+SName as EdName , Subjects.Name as Subjects, subjects.Code  " & _
                        "FROM (Educators inner join SubjectSpecialisation   ON SubjectSpecialisation.Educatorid = Educators.EdID) INNER JOIN Subjects on Subjects.ID = SubjectSpecialisation.SubjectId  " & _
                        "where  Educators.EDId = @EDId  "
                cmdFrom.CommandText = sSQL
                ' Reset for each query because the second one needs a year parameter that the
                ' first does not.
                cmdFrom.Parameters.Clear()
                cmdFrom.Parameters.AddWithValue("EDId", sArrEducQP(i))
                dr = cmdFrom.ExecuteReader
                Dim EdName As String = ""
                While dr.Read
                    EdName = dr.Item("EdName")
                    Fields = "NatEMIS|DataYear|TeacherName|Qualified|SubjectCD|EDID"
                    values = sPK & "|" & EdName & "|1|" & dr.Item("Code") & "|" & sArrEducQP(i)
                    If DoUpdate("tbl_EducatorSubjectQualification", Fields, values, "NatEmis|DataYear|SubjectCD|EDID", sPK & "|" & dr.Item("Code") & "|" & sArrEducQP(i)) = 0 Then
                        DoInsert("tbl_EducatorSubjectQualification", Fields, values)
                    End If

                End While
                dr.Close()
                sSQL = "SELECT  Educators.EDId , Initials +' '+SName as EdName , Subjects.Name AS Subjects, Subjects.Code " & _
                       "FROM Educators INNER JOIN ((EducatorSubjectsTaught LEFT Join SubjectSpecialisation   ON (EducatorSubjectsTaught.Educatorid = SubjectSpecialisation.EducatorID) AND (EducatorSubjectsTaught.SubjectId = SubjectSpecialisation.Subjectid))  " & _
                       "INNER JOIN Subjects on EducatorSubjectsTaught.SubjectId = Subjects.ID) ON Educators.EdId = EducatorSubjectsTaught.EducatorId " & _
                        " where  EducatorSubjectsTaught.EducatorId = @EDId  and DataYear = @DataYear and SubjectSpecialisation.Subjectid is null "
                cmdFrom.CommandText = sSQL
                cmdFrom.Parameters.Clear()
                cmdFrom.Parameters.AddWithValue("EDId", sArrEducQP(i))
                cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
                dr = cmdFrom.ExecuteReader

                While dr.Read
                    EdName = dr.Item("EdName")
                    Fields = "NatEMIS|DataYear|TeacherName|Qualified|SubjectCD|EDID"
                    values = sPK & "|" & EdName & "|0|" & dr.Item("Code") & "|" & sArrEducQP(i)
                    If DoUpdate("tbl_EducatorSubjectQualification", Fields, values, "NatEmis|DataYear|SubjectCD|EDID", sPK & "|" & dr.Item("Code") & "|" & sArrEducQP(i)) = 0 Then
                        DoInsert("tbl_EducatorSubjectQualification", Fields, values)
                    End If
                End While

                dr.Close()
            Next
        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes four headcounts to tbl_StaffComposition: current educators and current other staff,
    ''' each split into 'Paid by State' and 'Paid by SGB', with NumberTypeCD 2 on every row.
    ''' Existing type-2 rows for the school and year are deleted first, so each count is normally
    ''' inserted after its update finds nothing.
    ''' </summary>
    Private Sub ExportStaffComposition()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Staff Composition"
            Dim values As String
            Dim Fields As String

            Dim Num As Short = 0
            DoDelete("tbl_StaffComposition", "NatEMIS|DataYear|NumberTypeCD", sPK & "|" & "2")
            cmdFrom.Parameters.Clear()
            ' A count without grouping always returns one row, so Num is set by this query even
            ' when the count is 0.
            cmdFrom.CommandText = "Select Count(status)from Educators where Status ='C' and Remuneration ='Paid by State' "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Num = dr(0)
            End While
            dr.Close()

            Fields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            ' Codes in order: staff type 1 for the Educators table, employment 1 for state-paid,
            ' number type 2.
            values = sPK & "|" & "1" & "|" & "1" & "|" & "2" & "|" & Num

            If DoUpdate("tbl_StaffComposition", Fields, values, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|" & "1" & "|" & "1" & "|" & "2" & "|") = 0 Then
                DoInsert("tbl_staffcomposition", Fields, values)
            End If

            cmdFrom.CommandText = "Select Count(status)from Educators where Status ='C' and Remuneration ='Paid by SGB' "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Num = dr(0)
            End While
            dr.Close()
            Fields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            values = sPK & "|" & "1" & "|" & "2" & "|" & "2" & "|" & Num

            If DoUpdate("tbl_StaffComposition", Fields, values, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|" & "1" & "|" & "2" & "|" & "2" & "|") = 0 Then
                DoInsert("tbl_staffcomposition", Fields, values)
            End If
            ' Staff type 2 counts come from StaffMembers instead of Educators.
            cmdFrom.CommandText = "Select Count(status)from StaffMembers where Status ='C' and Remuneration ='Paid by State' "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Num = dr(0)
            End While
            dr.Close()
            Fields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            values = sPK & "|" & "2" & "|" & "1" & "|" & "2" & "|" & Num

            If DoUpdate("tbl_StaffComposition", Fields, values, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|" & "2" & "|" & "1" & "|" & "2" & "|") = 0 Then
                DoInsert("tbl_staffcomposition", Fields, values)
            End If

            cmdFrom.CommandText = "Select Count(status)from StaffMembers where Status ='C' and Remuneration ='Paid by SGB' "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Num = dr(0)
            End While
            dr.Close()
            Fields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            values = sPK & "|" & "2" & "|" & "2" & "|" & "2" & "|" & Num

            If DoUpdate("tbl_StaffComposition", Fields, values, "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", sPK & "|" & "2" & "|" & "2" & "|" & "2" & "|") = 0 Then
                DoInsert("tbl_staffcomposition", Fields, values)
            End If


        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the year's tbl_ExtraMural rows with ids of extramural activities joined by current
    ''' learners, most-joined first, writing at most ten. It also loads lst_ExtraMural from the
    ''' target into dsFrom through cmdTo, which needs cmdTo already connected to the export file.
    ''' </summary>
    Private Sub ExportExtraMural()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Dim drr As DataRow
        Dim sActivityCD As Integer()
        Dim i As Integer

        Try
            sErrSection = "Extra Mural"
            DoDeleteAll("tbl_ExtraMural", iDataYear)
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = "SELECT Count(ExtraMurals.ExID) AS CountOfExID, ExtraMurals.ExID, ExtraMurals.ExName, ExtraMuralsLearners.DataYear " & _
                                 "FROM Learner_Info INNER JOIN (ExtraMuralsLearners INNER JOIN ExtraMurals ON ExtraMuralsLearners.ExID = ExtraMurals.ExID) ON Learner_Info.ID = ExtraMuralsLearners.LearnerID " & _
                                 "GROUP BY ExtraMurals.ExID, ExtraMurals.ExName, ExtraMuralsLearners.DataYear, Learner_Info.Status, ExtraMuralsLearners.[Datayear] " & _
                                 "HAVING (((Learner_Info.Status)='C') AND ((ExtraMuralsLearners.[Datayear])=[@DataYear])) " & _
                                 "ORDER BY Count(ExtraMurals.ExID) DESC"

            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "ExtraMural")
            cmdTo.CommandText = "SELECT * From lst_ExtraMural"
            ' The same adapter serves both databases by swapping its select command.
            daFrom.SelectCommand = cmdTo
            daFrom.Fill(dsFrom, "lst_ExtraMural")

            If dsFrom.Tables("ExtraMural").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no Extra Mural records for learners in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ReDim sActivityCD(0)
            i = 0
            For Each drr In dsFrom.Tables("ExtraMural").Rows
                ' The array grows by one for each row while i trails it, so after n rows it has
                ' n+1 slots with the ids in 0 to n-1.
                ReDim Preserve sActivityCD(sActivityCD.Length)
                sActivityCD(i) = drr("ExID")
                i += 1
            Next
            ' Only the first ten slots are looked at, taking the most-joined activities from the
            ' descending order.
            For i = 0 To 9
                Dim Fields = "NatEMIS|DataYear|ActivityCD"
                If sActivityCD.Length > i Then
                    Dim Values = sPK & "|" & sActivityCD(i)
                    DoInsert("tbl_ExtraMural", Fields, Values)
                End If
            Next

        Catch ex As Exception

            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the year's demerit records, and those with any action, a suspension, a recommended
    ''' expulsion and a confirmed expulsion, then writes them as one tbl_Discipline row for the
    ''' school and year.
    ''' </summary>
    Private Sub ExportDiscipline()
        Dim sSQL As String
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "School Discipline"
            Dim Incidents As Short = 0
            Dim Suspensions As Short = 0
            Dim Actions As Short = 0
            Dim Expulsion As Short = 0
            Dim ExpulsionRec As Short = 0

            cmdFrom.Parameters.Clear()
            ' One year parameter serves all five queries, since the list is not cleared between
            ' them.
            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            ' Grouping by Type yields no row when there are no demerits, so each counter keeps its
            ' starting 0 in that case.
            cmdFrom.CommandText = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear group by  Type "
            dr = cmdFrom.ExecuteReader
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no disciplinary records for learners in SAMS. " & Environment.NewLine & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                While dr.Read()
                    Incidents = dr(0)

                End While
            End If
            dr.Close()

            cmdFrom.CommandText = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option is not null group by  Type "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Actions = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Suspended' group by  Type "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Suspensions = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Recommended for Expulsion' group by  Type "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                ExpulsionRec = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Expelled from this school' group by  Type "
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                Expulsion = dr(0)
            End While
            dr.Close()


            Dim Fields = "IncidentsNr|ActionsNr|SuspensionsNr|ExpulsionsRecNr|ExpulsionsConNr"
            Dim values = Incidents & "|" & Actions & "|" & Suspensions & "|" & ExpulsionRec & "|" & Expulsion

            ' When no row was updated, the year's rows are deleted and a fresh row is inserted
            ' with school and year in front of the counts.
            If DoUpdate("tbl_Discipline", Fields, values, "NatEmis|Datayear", sPK) <= 0 Then
                DoDeleteAll("tbl_Discipline", iDataYear)
                DoInsert("tbl_Discipline", "NatEmis|DataYear|" & Fields, sPK & "|" & values)
            End If


        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts learners in the year's progression records by gender and by three flags, then writes
    ''' the totals to the one tbl_Enrolment row for school and year. Fields and values pair by
    ''' position, so OEnrolment takes the DeceasedParent 3 count, NutrionalProgramNr the PSNP 1
    ''' count and TransportNr the Transport 9 count; FeeExemptNr is always written as 0.
    ''' </summary>
    Private Sub ExportEnrolment()
        Dim dr As OleDbDataReader = Nothing
        Try
            sErrSection = "Learner Enrolment"
            Dim mEnrolment As Short = 0
            Dim fEnrolment As Short = 0
            Dim deceasedParent As Short = 0
            Dim psnp As Short = 0
            Dim transport As Short = 0
            Dim feeExempt As Short = 0

            cmdFrom.CommandText = "SELECT Count(learner_info.Gender) AS CountOfGender " & _
                                    "FROM learnerprogression INNER JOIN learner_info ON learnerprogression.LearnerID = learner_info.ID " & _
                                    "GROUP BY learnerprogression.AcademicYear, learner_info.gender " & _
                                    "HAVING (((learnerprogression.AcademicYear)=@iDataYear) AND ((learner_info.gender)='Male')) "
            cmdFrom.Parameters.Clear()
            ' OleDb binds by position, so the parameter named DataYear fills the @iDataYear
            ' placeholder.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                mEnrolment = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "SELECT Count(learner_info.Gender) AS CountOfGender " & _
                    "FROM learnerprogression INNER JOIN learner_info ON learnerprogression.LearnerID = learner_info.ID " & _
                    "GROUP BY learnerprogression.AcademicYear, learner_info.gender " & _
                    "HAVING (((learnerprogression.AcademicYear)=@iDataYear) AND ((learner_info.gender)='Female')) "
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            While dr.Read()
                fEnrolment = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "SELECT Count(Learner_Info.DeceasedParent) AS CountOfDeceasedParent " & _
                "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                "WHERE (((Learner_Info.DeceasedParent)=3)) " & _
                "GROUP BY Learner_Info.DeceasedParent, learnerprogression.AcademicYear " & _
                "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            While dr.Read
                deceasedParent = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "Select Count(PSNP) AS CountOfPSNP " & _
                "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                "WHERE (((Learner_Info.PSNP)=1)) " & _
                "GROUP BY Learner_Info.PSNP, learnerprogression.AcademicYear " & _
                "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            While dr.Read
                psnp = dr(0)
            End While
            dr.Close()

            cmdFrom.CommandText = "Select Count(Transport) " & _
                "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                "WHERE (((Learner_Info.Transport)=9)) " & _
                "GROUP BY Learner_Info.Transport, learnerprogression.AcademicYear " & _
                "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader
            While dr.Read
                transport = dr(0)
            End While
            dr.Close()

            feeExempt = 0

            Dim Fields = "TotalEnrolment|FEnrolment|MEnrolment|OEnrolment|NutrionalProgramNr|TransportNr|FeeExemptNr"
            ' The total is male plus female: 250 and 240 give 490, cast to Short to match the
            ' other counts.
            Dim values = CType(mEnrolment + fEnrolment, Short) & "|" & fEnrolment & "|" & mEnrolment & "|" & deceasedParent & "|" & psnp & "|" & transport & "|" & feeExempt
            ' Update first; with nothing updated, the year's rows are removed and a full row
            ' inserted with school and year in front.
            If DoUpdate("tbl_Enrolment", Fields, values, "NatEmis|Datayear", sPK) <= 0 Then
                DoDeleteAll("tbl_Enrolment", iDataYear)
                DoInsert("tbl_Enrolment", "NatEmis|DataYear|" & Fields, sPK & "|" & values)
            End If

        Catch ex As Exception
            If Not dr Is Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the school's general-info row from the first General_Info record in the source, area
    ''' details from lst_Dictionary in the target and a list of report languages, and inserts it
    ''' into tbl_GeneralInfo after deleting that year's row. It also resets sEmis from the record
    ''' and sets sPK, which every later section uses.
    ''' </summary>
    Private Sub ExportGenInfo()
        Dim sSQL As String
        Try
            Dim cmdDic As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand
            Dim daDic As New OleDb.OleDbDataAdapter
            Dim dsDic As New DataSet
            ' The dictionary is read from the export file, so cnnTo must already be open.
            cmdDic.Connection = cnnTo
            ' Uses the sEmis read at load time, before it is reset from the record below.
            cmdDic.CommandText = "SELECT * FROM lst_Dictionary WHERE EMIS = " & sEmis
            daDic.SelectCommand = cmdDic
            daDic.Fill(dsDic, "dictionary")

            sErrSection = "General Info"
            DoDeleteAll("tbl_GeneralInfo", iDataYear)
            sSQL = "Select * from General_Info "
            cmdFrom.CommandText = sSQL
            daFrom.SelectCommand = cmdFrom

            daFrom.Fill(dsFrom, "General_Info")

            Dim drro As DataRow = dsFrom.Tables("General_Info").Rows(0)
            Dim Fields = "NatEmis|ProvinceCd|DataYear|SchoolName|SAPOVillage|PostalBox|PrivateBag|PostOffice|PostCode|Building|streetAddress|Town|PhysicalCode|Email|EducReg|EducDist|EducCirc|LevelCD|LOLT"
            ' Values are appended in the order of Fields, each followed by a pipe, so every branch
            ' below must add exactly one value per field.
            Dim values = drro("EmisCode") & "|"
            sEmis = CType(drro("EmisCode"), String)
            ' sPK is the code and year joined by a pipe, so it fills two positions in any field
            ' list.
            sPK = sEmis & "|" & iDataYear

            ' Province names map to codes 1 to 9 in the order listed. Any other name gets 0, as the
            ' code column takes no empty text.
            Select Case drro("ProvincialDep")
                Case "Western Cape"
                    values = values & "1|"
                Case "Eastern Cape"
                    values = values & "2|"
                Case "Northern Cape"
                    values = values & "3|"
                Case "Free State"
                    values = values & "4|"
                Case "KwaZulu-Natal"
                    values = values & "5|"
                Case "North West"
                    values = values & "6|"
                Case "Gauteng"
                    values = values & "7|"
                Case "Mpumalanga"
                    values = values & "8|"
                Case "Limpopo"
                    values = values & "9|"
                Case Else
                    values = values & "0|"
            End Select
            values = values & iDataYear & "|"
            values = values & drro("SchoolName") & "|"
            ' The postal text goes to whichever of SAPOVillage, PostalBox or PrivateBag the
            ' address type names, with blanks in the other two: type Box gives ' |text||', putting
            ' the text in PostalBox. Any other type leaves all three blank.
            If drro("PostalAddressType") = "Village" Then
                values = values & drro("PostAddress1") & "|||"
            ElseIf drro("PostalAddressType") = "PBag" Then
                values = values & " ||" & drro("PostAddress1") & "|"
            ElseIf drro("PostalAddressType") = "Box" Then
                values = values & " |" & drro("PostAddress1") & "||"
            Else
                values = values & " |||"
            End If
            values = values & drro("PostAddress3") & "|" & drro("PostCode") & "|"
            ' The Building column gets the same postal text only when the type is Building.
            If drro("PostalAddressType") = "Building" Then
                values = values & drro("PostAddress1") & "|"
            Else
                values = values & " |"
            End If
            values = values & drro("Address1") & "|" & drro("Address3") & "|" & drro("AddressCode") & "|"
            values = values & drro("EMail") & "|" & drro("Region") & "|" & drro("District") & "|"
            values = values & drro("Circuit") & "|" & drro("SchoolLevel") & "|"
            Dim drd As DataRow
            ' With no dictionary row, five empty values fill Municipality, CircuitManager,
            ' SectionCD, GPS and Quintile, so LOLT still lands in last place.
            If dsDic.Tables("dictionary").Rows.Count <> 0 Then
                drd = dsDic.Tables("dictionary").Rows(0)
                values = values & drd("Municipality") & "|" & drd("SMG") & "|" & drd("Section") & "|" & drd("GPS") & "|" & drd("Quintile") & "|"
                Fields = "NatEmis|ProvinceCd|DataYear|SchoolName|SAPOVillage|PostalBox|PrivateBag|PostOffice|PostCode|Building|streetAddress|Town|PhysicalCode|Email|EducReg|EducDist|EducCirc|LevelCD|Municipality|CircuitManager|SectionCD|GPS|Quintile|LOLT"
            Else
                values = values & "|||||"
                Fields = "NatEmis|ProvinceCd|DataYear|SchoolName|SAPOVillage|PostalBox|PrivateBag|PostOffice|PostCode|Building|streetAddress|Town|PhysicalCode|Email|EducReg|EducDist|EducCirc|LevelCD|Municipality|CircuitManager|SectionCD|GPS|Quintile|LOLT"
            End If

            ' The distinct report languages of current learners in grade 1 and up make up the LOLT
            ' value.
            cmdFrom.CommandText = "SELECT ReportLanguages.Name FROM Learner_Info INNER JOIN ReportLanguages ON Learner_Info.ReportLanguage = ReportLanguages.id  WHERE Grade >= 1 and Status = 'C' GROUP BY ReportLanguages.Name "
            daFrom.SelectCommand = cmdFrom
            Dim dr As DataRow
            daFrom.Fill(dsFrom, "LOLT")
            Dim sLOLT As String = ""
            For Each dr In dsFrom.Tables("LOLT").Rows
                sLOLT = sLOLT & dr(0) & ","
            Next
            ' Drops the trailing comma: names A and B give 'A,B,' and then 'A,B'. With no
            ' languages the value stays empty.
            If sLOLT <> "" Then
                sLOLT = sLOLT.Substring(0, sLOLT.LastIndexOf(","))
            End If
            values = values & sLOLT

            DoInsert("tbl_GeneralInfo", Fields, values)
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Writes per-grade promotion totals for grades 1 to 12, for the working year and the three
    ''' years before it, into tbl_LearnerPerformance, one row per grade and year, so earlier years
    ''' in the file are updated on each export.
    ''' </summary>
    Private Sub ExportLearnerPerformance()
        Dim sSQL As String
        Try
            sErrSection = "Learner Performance"
                sSQL = "SELECT Promotions.YearPromoted AS DataYear, Promotions.Grade, Sum([Passed]+[Repeats]+[NotPromoted]) AS [No Of Learners], Sum(Promotions.Passed) AS [No_Passed], Sum([Repeats]+[NotPromoted]) AS [No_Failed] " & _
                    "FROM(Promotions) " & _
                    "GROUP BY Promotions.Grade, Promotions.YearPromoted " & _
                    "HAVING(((Promotions.Grade) BETWEEN 1 AND 12) And ((Promotions.YearPromoted) = @DataYear OR (Promotions.YearPromoted) = @DataYearPrev1 Or (Promotions.YearPromoted) = @DataYearPrev2 OR (Promotions.YearPromoted) = @DataYearPrev3)) " & _
                    "ORDER BY Promotions.YearPromoted, Promotions.Grade"
                cmdFrom.Parameters.Clear()
                cmdFrom.CommandText = sSQL
                cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            ' Four positional parameters fill the four year placeholders in order.
            cmdFrom.Parameters.AddWithValue("DataYearPrev1", iDataYear - 1)
            cmdFrom.Parameters.AddWithValue("DataYearPrev2", iDataYear - 2)
            cmdFrom.Parameters.AddWithValue("DataYearPrev3", iDataYear - 3)
            daFrom.SelectCommand = cmdFrom
                daFrom.Fill(dsFrom, "LearnerPerformance")
                If dsFrom.Tables("LearnerPerformance").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & "There are no Learner year-end PROMOTION marks in SAMS. " & Environment.NewLine & "Please complete the Year End Promotions. ", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                Dim dr As DataRow
                Dim PassPercentage As Double
                Dim Fields
                Dim values
                For Each dr In dsFrom.Tables("LearnerPerformance").Rows
                    ' A grade with no learners gets 0 instead of a division by zero, and grade 12
                    ' always gets 0; otherwise 45 passed of 50 gives 90.
                    If dr("No Of Learners") = 0 Then
                        PassPercentage = 0
                    ElseIf dr("Grade") = 12 Then
                        PassPercentage = 0
                    Else
                        PassPercentage = Math.Round((dr("No_Passed") / dr("No Of Learners")) * 100, 2)
                    End If
                    Fields = "NatEmis|DataYear|Grade|Learners|No_Passed|No_Failed|PassPercentage"
                    ' Uses the row's own year with sEmis instead of sPK, because rows can belong
                    ' to any of the four years.
                    values = sEmis & "|" & dr("DataYear") & "|" & dr("Grade") & "|" & dr("No Of Learners") & "|" & dr("No_Passed") & "|" & dr("No_Failed") & "|" _
                        & PassPercentage

                    ' Update keyed on school, year and grade; insert only when nothing was
                    ' updated.
                    If DoUpdate("tbl_LearnerPerformance", Fields, values, "NatEmis|DataYear|Grade", sEmis & "|" & dr("DataYear") & "|" & dr("Grade")) = 0 Then
                        DoInsert("tbl_LearnerPerformance", Fields, values)
                    End If
                Next
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
