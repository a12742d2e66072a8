' Exports one school's records for a chosen year from a source Access database into a per-school
' output Access database, then opens a follow-on menu on that output file. On load the form reads
' the source path from the current user's registry, fills the year list, reads the school code
' and, if an output file for that code already exists, collects the years it already holds so the
' right button is highlighted. Export opens both connections, creates or confirms the output file,
' and runs the section exports in a fixed order. The general-info step must run first because it
' sets sPK, which every later step writes as its first two values. Each section catches and
' reports its own errors, so one failing section does not stop the rest.
Imports Microsoft.Win32

Imports System.IO
Imports System.Collections
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine



Public Class ExportScreen

    ''' <summary>
    ''' Shared by every read from the source database. Each step replaces CommandText and usually
    ''' clears Parameters; where a step does not clear them, the values already added are passed to
    ''' the next query.
    ''' </summary>
    Dim cmdFrom As New OleDbCommand
    ''' <summary>
    ''' Reused by every step that fills a table into dsFrom; its SelectCommand is repointed each
    ''' time, once even to cmdTo to read from the output file.
    ''' </summary>
    Dim daFrom As New OleDbDataAdapter
    ''' <summary>
    ''' Source connection, using the Jet provider with the path taken from the registry on load.
    ''' </summary>
    Private cnnFrom As New OleDbConnection
    ''' <summary>
    ''' Output connection, using the ACE provider; its connection string is set either by
    ''' GetExistingSurveyYears or by CreateDatabase before it is opened.
    ''' </summary>
    Private cnnTo As New OleDbConnection
    ''' <summary>
    ''' Holds every table filled by name during an export (Terms, QualifiedTeachers, General_Info,
    ''' LOLT and others); btnExport_Click clears its rows before each run so a second export does
    ''' not add rows on top of the first.
    ''' </summary>
    Dim dsFrom As New DataSet
    Private ReadOnly iAnaCheck As Short
    ''' <summary>
    ''' True when no output file for this school existed at load. Export sets it to False, and
    ''' btnContinue_Click refuses to open the menu while it is True.
    ''' </summary>
    Private isNew As Boolean = False
    Private iLoadYear As Short
    Private iLoadYears As ArrayList

    ''' <summary>
    ''' Name of the section currently running, shown in error messages and as their caption; each
    ''' export step sets it first.
    ''' </summary>
    Private sErrSection As String
    ''' <summary>
    ''' Read from the application settings on load; iGoodGr12 is the average-mark cutoff that
    ''' ExportSubjectPerformance uses to split subjects into the good and bad tables.
    ''' </summary>
    Private iGoodANA As Integer, iGoodGr12 As Integer
    Private configurationAppSettings As New System.Configuration.AppSettingsReader
    ''' <summary>
    ''' Starts as the SurveyYear setting, then becomes whichever year the user confirms; every
    ''' export query filters on it.
    ''' </summary>
    Private iDataYear As Short
    ''' <summary>
    ''' Years already present in an existing output file. It starts empty (upper bound -1), so the
    ''' year check in cbxYear_SelectedIndexChanged does nothing until GetExistingSurveyYears fills
    ''' it.
    ''' </summary>
    Dim SurveyYears(-1) As Integer

    ''' <summary>
    ''' Runs the start-up steps in a fixed order: list years, find the source path, read settings,
    ''' read the school code, then check for an existing output file. Any exception ends the
    ''' sequence and is shown as a message.
    ''' </summary>
    Private Sub ExportScreen_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim regKey As RegistryKey
        Dim regValue As String
        Try

            LoadYears()

            ' Opened read-only. The Database value under this key is used as the source file path.
            regKey = Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\MivatiaEmis\Startup", False)
            If Not regKey Is Nothing Then
                regValue = regKey.GetValue("Database")
                cnnFrom.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & regValue & ";Jet OLEDB:Database Password=<database-password>;"
            Else
                ' With the key absent the connection string stays empty, so cnnFrom.Open below
                ' throws, the catch shows its message and the remaining setup is skipped.
                btnExport.Enabled = False
            End If

            Me.Text = "AAPR (" & configurationAppSettings.GetValue("Version", GetType(System.String)) & "  )"
            ' CInt throws if the setting is not numeric; the outer catch reports it.
            iGoodANA = CInt(configurationAppSettings.GetValue("GoodANA", GetType(System.Int32)))
            iGoodGr12 = CInt(configurationAppSettings.GetValue("GoodGr12", GetType(System.Int32)))

            ' The source is opened only to read the school code and is closed in Finally, so it
            ' ends up closed whether or not GetEmis fails.
            cnnFrom.Open()
            cmdFrom.Connection = cnnFrom
            Try
                GetEmis()
            Finally
                cnnFrom.Close()
            End Try

            ' Must come after GetEmis because the output file path is built from sEmis.
            isNew = isNewExtract()

            If isNew Then
                btnExport.BackColor = Color.Yellow
                btnContinue.BackColor = Color.Transparent
                btnContinue.Enabled = False
            Else
                ' Calls the handler directly so the button colours reflect SurveyYears, which is
                ' only filled now; when LoadYears set the selection earlier, SurveyYears was still
                ' empty and the handler changed nothing.
                cbxYear_SelectedIndexChanged(sender, e)
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Fills the year list from the configured survey year up to the current year and sets
    ''' iDataYear to the configured year.
    ''' </summary>
    Private Sub LoadYears()
        Dim i As Int16
        iDataYear = CShort(configurationAppSettings.GetValue("SurveyYear", GetType(System.Int32)))

        ' If the configured year is three years before the current year, i runs 0 to 3 and four
        ' years are listed. If the configured year is later than the current year, the loop does
        ' not run and the list stays empty.
        For i = 0 To Year(Now()) - iDataYear
            cbxYear.Items.Add((iDataYear + i))
            ' Setting SelectedIndex on every pass raises SelectedIndexChanged each time, and the
            ' last, most recent year is left selected.
            cbxYear.SelectedIndex = cbxYear.Items.Count - 1
        Next
    End Sub


    ''' <summary>
    ''' Reads the school code from the first row of General_Info into sEmis; Exit Do stops after one
    ''' row. If the table is empty, sEmis keeps whatever value it had.
    ''' </summary>
    Private Sub GetEmis()
        Dim sSql As String
        Dim dr As OleDbDataReader


        sSql = "SELECT EmisCode from General_Info"

        cmdFrom.CommandText = sSql
        dr = cmdFrom.ExecuteReader()

        Do While dr.Read
            sEmis = dr(0)
            Exit Do
        Loop
        dr.Close()
    End Sub


    ''' <summary>
    ''' Returns True when no output file exists for this school. When the file does exist, it also
    ''' loads the years the file already holds, as a side effect.
    ''' </summary>
    Private Function isNewExtract() As Boolean
        Dim sDBPath As String
        isNewExtract = False

        ' The file name is the fixed prefix followed by the school code, so each school gets its
        ' own file in the same folder.
        sDBPath = "C:\ExportData\AAPR\AAPR" & sEmis & ".mdb"
        If System.IO.File.Exists(sDBPath) = True Then

            GetExistingSurveyYears(sDBPath)

            isNewExtract = False
        Else
            isNewExtract = True
        End If

        Return isNewExtract

    End Function

    ''' <summary>
    ''' Makes sure an output file exists for this school and points cnnTo at it. It returns False
    ''' only when the file already exists and the user declines to continue, and btnExport_Click
    ''' then skips the export.
    ''' </summary>
    Private Function CreateDatabase() As Boolean
        Dim sFrom As String
        Dim cnnString As String
        Dim sDBPath As String
        Dim bOK As Boolean = True

        Try
            ' The template file is expected beside the executable and is copied only when no
            ' output file exists yet.
            sFrom = My.Application.Info.DirectoryPath & "\AAPR.mdb"

            If System.IO.Directory.Exists("C:\ExportData\AAPR") = False Then
                System.IO.Directory.CreateDirectory("C:\ExportData\AAPR")
            End If


            sDBPath = "C:\ExportData\AAPR\AAPR" & sEmis & ".mdb"

            ' An existing file is not replaced. Answering Yes returns True, and the export then
            ' writes into the existing file; answering No returns False.
            If System.IO.File.Exists(sDBPath) = True Then
                If MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine & _
                             "Do you want to overwrite the Existing Database? ", "Database Exists", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    bOK = True
                Else
                    bOK = False
                End If
            Else
                System.IO.File.Copy(sFrom, sDBPath)
            End If

            'Open Access file..


            cnnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & sDBPath & ";Persist Security Info=False;"
            cnnTo.ConnectionString = cnnString


            ' The connection string is set on both paths, so after a True result cnnTo can be
            ' opened directly.
            CreateDatabase = bOK

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' On an exception the message is shown and the current bOK is returned; it is still
            ' True unless the user had answered No.
            CreateDatabase = bOK
        End Try
    End Function

    ''' <summary>
    ''' Opens the existing output file, loads its general-info table and copies each row's DataYear
    ''' into SurveyYears. The connection is closed in Finally even if loading fails.
    ''' </summary>
    Private Sub GetExistingSurveyYears(ByRef sDBPAth As String)
        Dim tblYears As DataTable
        Dim dr As DataRow
        Dim i As Integer


        cnnTo.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & sDBPAth & ";Persist Security Info=False;"
        ' Removes tables left in dsTo by an earlier call, so the lookup below sees only this
        ' file's data.
        dsTo.Tables.Clear()

        cnnTo.Open()
        Try
            cmdTo.Connection = cnnTo


            'Get General Info  
            LoadTable2(dsTo, "tbl_GeneralInfo")

            tblYears = dsTo.Tables("tbl_GeneralInfo")
            ' With no rows the bounds are 0 To -1, which gives an empty array, and the year check
            ' loop then does nothing.
            ReDim SurveyYears(0 To tblYears.Rows.Count - 1)

            i = 0
            For Each dr In tblYears.Rows
                SurveyYears(i) = CInt(dr("DataYear"))
                i = i + 1
            Next
        Finally
            cnnTo.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Highlights Continue when the selected year is already in the output file, and Export
    ''' otherwise. Entries that do not match set the Export colours, but a later match overrides
    ''' them and ends the loop. With SurveyYears empty, nothing is changed.
    ''' </summary>
    Private Sub cbxYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxYear.SelectedIndexChanged
        Dim iYear As Object = cbxYear.SelectedItem
        Dim i As Integer
        For i = 0 To SurveyYears.Length - 1
            ' SelectedItem is an Object, so the comparison with the integer is resolved at run
            ' time.
            If SurveyYears(i) = iYear Then
                btnContinue.BackColor = Color.Yellow
                btnExport.BackColor = Color.Transparent
                btnContinue.Enabled = True
                Exit For
            Else
                btnExport.BackColor = Color.Yellow
                btnContinue.BackColor = Color.Transparent
                btnContinue.Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Confirms a year different from iDataYear, adopts it, then opens the menu form on the output
    ''' file, or warns if nothing has been exported yet. btnExport_Click also calls it when it
    ''' finishes.
    ''' </summary>
    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        ' After an export, iDataYear already equals the selection, so this prompt does not appear
        ' a second time.
        If cbxYear.SelectedItem <> iDataYear Then
            If MessageBox.Show("WARNING!!!!!" _
             & Environment.NewLine & Environment.NewLine _
             & "You are about to LOAD " & cbxYear.SelectedItem & " data, are you SURE? " _
             , "Exporting Difference Year Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            ' Once confirmed, the selected year becomes the one used by later exports.
            iDataYear = cbxYear.SelectedItem
        End If

        If Not isNew Then
            'Open the Menu
            FMenu.lFileName.Text = "AAPR" & sEmis & ".mdb"
            FMenu.ShowDialog()
        Else
            MessageBox.Show("WARNING!!!!!" _
             & Environment.NewLine & Environment.NewLine _
             & "You have not exported your data. " & Environment.NewLine _
             & "Please Export your data first before starting the AAPR." _
             , "No Data Exported", MessageBoxButtons.OK, MessageBoxIcon.Error)

            btnExport.BackColor = Color.Yellow
            btnContinue.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Confirms the year, opens the source, prepares the output file, runs every section export in
    ''' order and then hands over to btnContinue_Click. The closes and the hand-over run after the
    ''' Try whether the export finished, failed or was skipped.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try

            If cbxYear.SelectedItem <> iDataYear Then
                If MessageBox.Show("WARNING!!!!!" _
                 & Environment.NewLine & Environment.NewLine _
                 & "You are about to EXPORT " & cbxYear.SelectedItem & " data, are you SURE? " _
                 , "Exporting Difference Year Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            ' Assigned even when the selection already equals iDataYear, so every section below
            ' filters on the selected year.
            iDataYear = cbxYear.SelectedItem

            sErrSection = "Opening of Databases"


            ' Opened before CreateDatabase so that both connections are ready once the file
            ' question is settled.
            cnnFrom.Open()
            cmdFrom.Connection = cnnFrom

            ' Exit Try jumps past the opening of cnnTo and all section exports to the closes
            ' below, and isNew keeps its value.
            If Not CreateDatabase() Then
                Exit Try
            End If
            ' Opened only after CreateDatabase has set its connection string.
            cnnTo.Open()
            cmdTo.Connection = cnnTo
            ' DataSet.Clear removes all rows from every table but keeps the tables, so the Fill
            ' calls below start from empty tables on a repeated export.
            dsFrom.Clear()

            ' Must run first: it assigns sEmis and sPK, and every later section puts sPK into its
            ' values and keys. Each later call catches its own errors, so a failure in one does
            ' not stop the others.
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

            ' Reached only if no section let an exception escape; each section reports its own
            ' errors, so this is normally reached.
            isNew = False

        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' Closing a connection that is already closed does nothing, so both closes are harmless on
        ' the early-exit path.
        cnnFrom.Close()
        cnnTo.Close()
        ' Passes the same sender and event arguments on; because iDataYear now equals the
        ' selection, the handler goes straight to opening the menu or to the not-exported warning.
        btnContinue_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Replaces this year's list of subject codes that have report marks. It deletes the year's
    ''' rows, then inserts one row per distinct code.
    ''' </summary>
    Private Sub ExportSubjectsOffered()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String

        Try
            sErrSection = "Subjects Offered"

            ' Removing the year first means a rerun replaces the list instead of adding to it.
            DoDeleteAll("tbl_SubjectsOffered", iDataYear)

            sSql = "SELECT  Subjects.Code  " & _
                        " FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId) " & _
                        " WHERE  ReportMarks.Datayear =@DataYear " & _
                        " GROUP BY Subjects.Code  "

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            ' OleDb binds parameters by position, so this single value fills the one placeholder
            ' in the query.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)

            dr = cmdFrom.ExecuteReader()
            ' The warning does not stop the method; with no rows the loop below simply runs zero
            ' times.
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                & "There are no Reportmarks in SAMS. " & Environment.NewLine _
                & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Do While dr.Read
                sFields = "NatEMIS|DataYear|SubjectCode"
                ' sPK already holds two values joined by a pipe, the school code and the year, so
                ' with the code this gives the three values that sFields names.
                sValues = sPK & "|" & dr("Code")

                Try
                    DoInsert("tbl_SubjectsOffered", sFields, sValues)
                Catch ex As Exception
                    ' Duplicate-key failures are recognised by their message text and skipped
                    ' silently; any other insert error is shown, and the loop goes on to the next
                    ' row.
                    If Not ex.Message.Contains("duplicate values in the index") Then
                        MessageBox.Show(ex.Message, "Error Exporting", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try

            Loop
            dr.Close()

        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If dr IsNot Nothing Then dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one row per grade-12 subject code with a non-negative mark this year. Duplicate-key
    ''' failures are skipped, as in ExportSubjectsOffered.
    ''' </summary>
    Private Sub ExportGr12Subjects()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String

        Try
            sErrSection = "Gr12 Subjects"

            'GR12 Subject   
            sSql = "SELECT ReportMarks.SubjectId,  Subjects.Code  " & _
                        " FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId) " & _
                        " WHERE SubjectGrade= 12 And  ReportMarks.Mark >= 0 And ReportMarks.Datayear =@DataYear " & _
                        " GROUP BY ReportMarks.SubjectId, Subjects.Name, Subjects.Code,SubjectGrade "

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
     & "There are no Reportmarks in SAMS. " & Environment.NewLine _
     & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Do While dr.Read
                sFields = "NatEMIS|DataYear|SubjectCode"
                sValues = sPK & "|" & dr("Code")

                Try
                    DoInsert("tbl_Gr12Achievement", sFields, sValues)
                Catch ex As Exception
                    If Not ex.Message.Contains("duplicate values in the index") Then
                        MessageBox.Show(ex.Message, "Error Exporting", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try

            Loop
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If dr IsNot Nothing Then dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' For each subject in the final-promotion report cycle of the year, writes the average mark
    ''' and how many marks fall in each ten-point band, updating the subject's row or inserting it
    ''' if absent.
    ''' </summary>
    Private Sub ExportSubjectAchievements()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String

        Try
            sErrSection = "Subject Achievements"

            ' SubjAve is the sum of marks over the count of learners, rounded to two places; for
            ' example, 1310 over 20 gives 65.5. Between is inclusive, so the 30-40 band counts
            ' marks 30 to 39. The filter Mark >= 0 keeps negative marks out of every figure.
            sSql = "SELECT Subjects.Code, Subjects.Name, Sum(ReportMarks.Mark) AS TotalMark, Count(ReportMarks.LearnerID) AS Learners, Round((Sum(ReportMarks.Mark)/Count(ReportMarks.LearnerID)),2) AS SubjAve, Sum(IIf([Mark]<30,1,0)) AS Below30, Sum(IIf([Mark] Between 30 And 39,1,0)) AS [30-40], Sum(IIf([Mark] Between 40 And 49,1,0)) AS [40-50], Sum(IIf([Mark] Between 50 And 59,1,0)) AS [50-60], Sum(IIf([Mark] Between 60 And 69,1,0)) AS [60-70], Sum(IIf([Mark] Between 70 And 79,1,0)) AS [70-80], Sum(IIf([Mark] Between 80 And 89,1,0)) AS [80-90], Sum(IIf([Mark] Between 90 And 100,1,0)) AS [90-100] " & _
                    "FROM Subjects INNER JOIN (ReportCycles INNER JOIN ReportMarks ON (ReportCycles.CycleId = ReportMarks.ReportId) AND (ReportCycles.Datayear = ReportMarks.Datayear)) ON Subjects.Id = ReportMarks.SubjectId " & _
                    "WHERE(((ReportMarks.Datayear) = @DataYear) And ((ReportCycles.FinalPromotion) = True) And ((ReportMarks.mark) >= 0)) " & _
                    "GROUP BY Subjects.Code, Subjects.SubjectGrade, Subjects.Name " & _
                    "ORDER BY Subjects.SubjectGrade, Subjects.Name "
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)

            dr = cmdFrom.ExecuteReader()
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
     & "There are no fourth term Reportmarks in SAMS. " & Environment.NewLine _
     & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Do While dr.Read
                ' The band columns c0_30 to c90_100 take the query's Below30 to 90-100 counts in
                ' the same order as they are appended below.
                sFields = "NatEMIS|DataYear|SubjectCode|Performance|c0_30|c30_40|c40_50|c50_60|c60_70|c70_80|c80_90|c90_100"

                sValues = sPK & "|" & dr("Code") & "|" & dr("SubjAve") & "|" & _
dr("Below30") & "|" & _
dr("30-40") & "|" & _
dr("40-50") & "|" & _
dr("50-60") & "|" & _
dr("60-70") & "|" & _
dr("70-80") & "|" & _
dr("80-90") & "|" & _
dr("90-100")

                ' A row is inserted only when DoUpdate reports no updated rows; the key values are
                ' sPK and the subject code, matching the three key fields.
                If DoUpdate("tbl_SubjectAchievements", sFields, sValues, "NatEMIS|DataYear|SubjectCode", _
                sPK & "|" & dr("Code")) <= 0 Then
                    DoInsert("tbl_SubjectAchievements", sFields, sValues)
                End If

            Loop
            dr.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If dr IsNot Nothing Then dr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Splits final-promotion subjects into the good or bad subject table, by whether their average
    ''' mark reaches the iGoodGr12 setting. A subject's row is removed from the other table, so
    ''' after a rerun it appears in only one of them.
    ''' </summary>
    Private Sub ExportSubjectPerformance()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String


        Try
            sErrSection = "Subject Performance"

            sSql = "SELECT ReportMarks.SubjectId, Subjects.Name, Count(ReportMarks.SubjectId) AS NrLearners, Sum(ReportMarks.Mark) AS GTotal, " &
                        " Subjects.Code ,SubjectGrade " &
                        " FROM (Subjects INNER JOIN ReportMarks ON Subjects.Id = ReportMarks.SubjectId) INNER JOIN ReportCycles ON (ReportMarks.Datayear = ReportCycles.Datayear) AND (ReportMarks.ReportId = ReportCycles.CycleId)" &
                        " WHERE FinalPromotion = True  And  ReportMarks.Mark >= 0 And ReportMarks.Datayear =@DataYear " &
                        " GROUP BY ReportMarks.SubjectId, Subjects.Name, Subjects.Code,SubjectGrade "

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()

            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
               & "There are no fourth term Reportmarks in SAMS. " & Environment.NewLine _
               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Do While dr.Read
                sFields = "NatEMIS|DataYear|SubjectCode|GradeID"
                sValues = sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")

                ' For example, GTotal 1040 over 16 learners gives an average of 65; with a setting
                ' of 50 the subject goes to tbl_GoodSubjects. An average exactly equal to the
                ' setting also counts as good.
                If dr("GTotal") / (dr("NrLearners") * 1.0) >= iGoodGr12 Then
                    ' Deleting from the opposite table first handles a subject whose average has
                    ' crossed the cutoff since the last export.
                    DoDelete("tbl_BadSubjects", "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade"))
                    If DoUpdate("tbl_GoodSubjects", sFields, sValues, "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")) = 0 Then
                        DoInsert("tbl_GoodSubjects", sFields, sValues)
                    End If
                Else
                    ' The mirror of the good branch: the subject is removed from the good table
                    ' before the bad table is updated or inserted into.
                    DoDelete("tbl_GoodSubjects", "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade"))
                    If DoUpdate("tbl_BadSubjects", sFields, sValues, "NatEMIS|DataYear|SubjectCode|GradeID", sPK & "|" & dr("Code") & "|" & dr("SubjectGrade")) = 0 Then
                        DoInsert("tbl_BadSubjects", sFields, sValues)
                    End If

                End If
            Loop
            dr.Close()


        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
            If dr IsNot Nothing Then dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' For Mathematics and Home Language subjects in grades 3, 6 and 9, writes the average
    ''' final-promotion mark and the percentage of learners above and below a level, one row per
    ''' grade and category.
    ''' </summary>
    Private Sub ExportPerformance()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String

        Try
            sErrSection = "Performance Export"
            ' Category is 1 for names containing Mathematics and 2 for Home Language. A learner
            ' counts as above at OBEKey 3 or more for Mathematics, and at 4 or more for Home
            ' Language.
            sSql = "SELECT Subjects.Code, Subjects.SubjectGrade, IIf([Subjects.Name] Like '%Mathematics%',1,IIf([Subjects].[Name] Like '%Home Language%',2,0)) AS Category, " & _
                    "0 AS Target, Round(Avg(ReportMarks.Mark),2) AS Score, ReportCycles.Term, Count(ReportMarks.LearnerID) AS Learners, " & _
                    "Sum(IIf([Subjects.Name] Like '%Mathematics%',IIf([OBEKey]>=3,1,0),IIf([Subjects].[Name] Like '%Home Language%',IIf([OBEKey]>=4,1,0)))) AS LearnersAbove, " & _
                    "Sum(IIf([Subjects.Name] Like '%Mathematics%',IIf([OBEKey]<3,1,0),IIf([Subjects].[Name] Like '%Home Language%',IIf([OBEKey]<4,1,0)))) AS LearnersBelow, Round([LearnersAbove]/[Learners]*100,0) AS [%Above], Round([LearnersBelow]/[Learners]*100,0) AS [%Below] " & _
                    "FROM Subjects INNER JOIN (ReportMarks INNER JOIN ReportCycles ON (ReportMarks.Datayear = ReportCycles.Datayear) AND (ReportMarks.ReportId = ReportCycles.CycleId)) ON Subjects.Id = ReportMarks.SubjectId " & _
                    "WHERE (((Subjects.Name) Like '%Mathematics%' Or (Subjects.Name) Like '%Home Language%') AND ((ReportMarks.Datayear)=[@DataYear]) AND ((ReportCycles.FinalPromotion)=True) " & _
                    "AND ((Subjects.SubjectGrade)=3 Or (Subjects.SubjectGrade)=6 Or (Subjects.SubjectGrade)=9)) " & _
                    "GROUP BY Subjects.Code, Subjects.SubjectGrade, IIf([Subjects.Name] Like '%Mathematics%',1,IIf([Subjects].[Name] Like '%Home Language%',2,0)), 0, ReportCycles.Term "
            cmdFrom.Parameters.Clear()
            ' Adding the parameter before setting CommandText works the same way, since OleDb
            ' binds it by position when the query runs.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            cmdFrom.CommandText = sSql

            dr = cmdFrom.ExecuteReader()
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no fourth term Reportmarks in SA-SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Do While dr.Read
                sFields = "GradeID|CategorySubjectID|Score|LearnersAbove|LearnersBelow"
                ' The percentages come from the query; for example, 30 of 40 learners above gives
                ' %Above 75 and %Below 25.
                sValues = dr("SubjectGrade") & "|" & dr("Category") & "|" & dr("Score") & "|" & dr("%Above") & "|" & dr("%Below")
                ' The updated fields leave out the school code and year, which appear only in the
                ' key. The insert below adds them at the front of both lists.
                If DoUpdate("tbl_AcademicPerformance", sFields, sValues, _
                                    "NatEMIS|DataYear|GradeID|CategorySubjectID", _
                                    sPK & "|" & dr("SubjectGrade") & "|" & dr("Category")) <= 0 Then
                    DoInsert("tbl_AcademicPerformance", "NatEMIS|DataYear|" & sFields, sPK & "|" & sValues)
                End If
            Loop
            dr.Close()
        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ". Please complete ANA in SAMS. " & vbNewLine & "Error Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' For each school term of the year, writes one attendance percentage per grade from 1 to 12,
    ''' totalled over the weekly statistics that fall within the term, updating or inserting each
    ''' grade-term row.
    ''' </summary>
    Private Sub ExportLearnerAttendance()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim drTerm As DataRow
        Dim iTotalAttended As Double

        Try
            sErrSection = "Learner Attendance"

            'Get the school terms for this year
            sSql = " SELECT StartDate,EndDate,Term  " & _
                   " FROM SchoolTerms WHERE  CurrentYear=@CurrentYear "


            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("CurrentYear", iDataYear)

            daFrom.SelectCommand = cmdFrom
            ' The terms are loaded into dsFrom first, so the single command can be reused for the
            ' per-term queries inside the loop.
            daFrom.Fill(dsFrom, "Terms")

            If dsFrom.Tables("Terms").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no learner attendances marked in SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            For Each drTerm In dsFrom.Tables("Terms").Rows
                ' Cleared on every pass so the term's start and end dates are the only two
                ' positional parameters.
                cmdFrom.Parameters.Clear()
                sSql = "SELECT Grade, sum(TotalAttended) as Attended , sum(PossAttended) as Possible " & _
                        "FROM AbsenteeStatistics  " & _
                        "WHERE  WeekId >=@FromMin and WeekID<= @FromMax and Grade > 0 and  Grade < 13  " & _
                        "group by Grade "

                cmdFrom.Parameters.AddWithValue("FromMin", drTerm("StartDate"))
                cmdFrom.Parameters.AddWithValue("FromMax", drTerm("EndDate"))

                cmdFrom.CommandText = sSql
                dr = cmdFrom.ExecuteReader()

                While dr.Read
                    ' Attended over possible, as a percentage rounded to two places; for example,
                    ' 4500 of 5000 gives 90.
                    iTotalAttended = Math.Round(dr("Attended") / dr("Possible") * 100, 2)

                    sFields = "NatEMIS|DataYear|GradeID|Term|Attendance"
                    sValues = sPK & "|" & dr("Grade") & "|" & drTerm("Term") & "|" & iTotalAttended

                    ' Keyed on school, year, grade and term, so a rerun overwrites each term's
                    ' figure.
                    If DoUpdate("tbl_LearnerAttendance", sFields, sValues, _
                                         "NatEmis|Datayear|GradeID|Term", sPK & "|" & dr("Grade") & "|" & drTerm("Term")) = 0 Then
                        DoInsert("tbl_LearnerAttendance", sFields, sValues)
                    End If

                End While
                dr.Close()
            Next

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one row per school and year with two attendance percentages, one for category E staff
    ''' and one for all other categories, computed from the whole year's weekly staff statistics.
    ''' </summary>
    Private Sub ExportStaffAttendance()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim dtFrom As Date
        Dim dEduTeachingAttendance As Double, dSupportStaff As Double

        Try
            sErrSection = "Staff Attendance"

            'Get the staff attendance totals per category
            sSql = " SELECT Sum(TotalAttended) AS TotalAttended, Sum(PossAttended) AS PossAttended, Category " & _
                    " FROM StaffAbsenteeStatistics" & _
                    " WHERE WeekId > @FromMin And WeekId < @FromMax " & _
                    " GROUP BY StaffAbsenteeStatistics.Category"

            ' Built as text and converted to a Date. The query compares with > and <, so both
            ' bounds are exclusive.
            dtFrom = CInt(iDataYear) & "/01/01"

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("FromMin", dtFrom)
            dtFrom = CInt(iDataYear) & "/12/31"
            cmdFrom.Parameters.AddWithValue("FromMax", dtFrom)

            dr = cmdFrom.ExecuteReader()

            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no staff attendances marked  in SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            While dr.Read
                ' Any category other than E goes to the support figure; if several such categories
                ' exist, the last one read is kept. A category with no rows leaves its figure at
                ' 0.
                If dr("Category") = "E" Then
                    dEduTeachingAttendance = Math.Round(dr("TotalAttended") / dr("PossAttended") * 100, 2)
                Else
                    dSupportStaff = Math.Round(dr("TotalAttended") / dr("PossAttended") * 100, 2)
                End If
            End While

            sFields = "NatEMIS|DataYear|EducatorAttendance|StaffAttendance"
            sValues = sPK & "|" & dEduTeachingAttendance & "|" & dSupportStaff

            ' The update changes only the two attendance fields under the school-and-year key; the
            ' insert writes the full row.
            If DoUpdate("tbl_StaffAttendance", "EducatorAttendance|StaffAttendance", dEduTeachingAttendance & "|" & dSupportStaff, "NatEmis|DataYear", _
                        sPK) = 0 Then
                DoInsert("tbl_StaffAttendance", sFields, sValues)
            End If

            dr.Close()

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces this year's list of educator training courses with one row per course and provider,
    ''' holding the number of attendances whose start date falls inside the year.
    ''' </summary>
    Private Sub ExportDevelopment()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim dtFrom As Date

        Try
            sErrSection = "Training Attended"

            sSql = " SELECT Course,Provider,count(Course) as Num FROM TrainingAttended  where Fromdate > @FromMin And Fromdate < @FromMax  and Staffcategory ='Educator' " & _
              " GROUP BY Course, Provider  "

            'Delete all the data for this year in MODULE 3 before exporting
            DoDeleteAll("tbl_EducatorWorkshops", iDataYear)

            ' The same exclusive year bounds as in ExportStaffAttendance are built here.
            dtFrom = CInt(iDataYear) & "/01/01"

            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("FromMin", dtFrom)
            dtFrom = CInt(iDataYear) & "/12/31"
            cmdFrom.Parameters.AddWithValue("FromMax", dtFrom)

            dr = cmdFrom.ExecuteReader()
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no Inset training records for educators in SAMS." & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            While dr.Read

                sFields = "NatEMIS|DataYear|Workshop|NrAttended|Provider"
                sValues = sPK & "|" & dr("Course") & "|" & dr("Num") & "|" & dr("Provider")

                ' A plain insert is enough because the year's rows were deleted before the read.
                DoInsert("tbl_EducatorWorkshops", sFields, sValues)
            End While

            dr.Close()
        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts current educators by qualification level and by whether they teach subjects they
    ''' specialise in. It writes one summary row, then for each educator counted as teaching without
    ''' qualification lists the subjects they are qualified for and the subjects they teach without
    ''' it.
    ''' </summary>
    Private Sub ExportStaffUtilization()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim shNrEduQualifiedToTeach As Short, shNrEduQualifiedNotToTeach As Short, shTeachersTeachingWQual As Short, shTeachersTeachingWOutQual As Short

        Dim sTeacherName As String

        Dim i As Integer
        Dim liQual As Short
        'Module 6
        Try
            sErrSection = "Staff Utilization"

            'Set Up Inital Vars
            shNrEduQualifiedToTeach = 0
            shNrEduQualifiedNotToTeach = 0
            shTeachersTeachingWQual = 0
            shTeachersTeachingWOutQual = 0
            ' Index 0 is never filled with an educator; ids are appended from index 1, and the
            ' loop further down starts at 1.
            Dim aTeachersTeachingWOutQual(0) As Short

            'Delete all the data for this year in MODULE 6 before exporting
            DoDeleteAll("tbl_StaffUtilization", iDataYear)

            'NrEduQualifiedToBeTeaching Calc
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = "Select Qualification from Educators where Status ='C' "
            dr = cmdFrom.ExecuteReader()
            Try
                Do While dr.Read()
                    ' Characters six and seven of the qualification text are parsed as a number,
                    ' which decides which of the two counts the educator goes into. If the text is
                    ' shorter than seven characters, Substring throws; the inner catch shows the
                    ' warning, reading stops, the counts so far stand and the method goes on.
                    If Short.TryParse(dr(0).ToString.Substring(5, 2), liQual) Then
                        If liQual >= 13 Then
                            shNrEduQualifiedToTeach += 1
                        Else
                            shNrEduQualifiedNotToTeach += 1
                        End If
                    Else
                        'Short Course
                        shNrEduQualifiedNotToTeach += 1
                    End If
                Loop
            Catch ex As Exception
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "Please complete the educator qualifications in SAMS and export again", "No Qualification", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

            dr.Close()

            'Number of Educators Teaching an Subject 
            'and IF check if Educators is qualified to teach the subject ...
            sSql = "SELECT   EducatorSubjectsTaught.Educatorid " &
               "FROM ((SubjectSpecialisation INNER JOIN EducatorSubjectsTaught  ON (SubjectSpecialisation.Subjectid = EducatorSubjectsTaught.SubjectId) AND (SubjectSpecialisation.Educatorid = EducatorSubjectsTaught.EducatorId)) INNER JOIN Educators ON EducatorSubjectsTaught.EducatorId = Educators.EdID) " &
               "INNER JOIN Subjects ON SubjectSpecialisation.Subjectid= Subjects.ID  " &
               "GROUP BY  EducatorSubjectsTaught.Educatorid,DataYear,status HAVING  DataYear = @DataYear and Status ='C' "
            cmdFrom.Parameters.Clear()

            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "QualifiedTeachers")

            ' The key makes Rows.Find below work. DataTable column lookup ignores case, so
            ' "EducatorID" finds the Educatorid column.
            dsFrom.Tables("QualifiedTeachers").PrimaryKey = New DataColumn() {dsFrom.Tables("QualifiedTeachers").Columns("EducatorID")}
            shTeachersTeachingWQual = dsFrom.Tables("QualifiedTeachers").Rows.Count


            'Get Unqualified teachers teaching..
            sSql = "SELECT  EducatorSubjectsTaught.Educatorid, SubjectSpecialisation.Subjectid " &
                "FROM ((SubjectSpecialisation Right JOIN EducatorSubjectsTaught  ON (SubjectSpecialisation.Subjectid = EducatorSubjectsTaught.SubjectId) AND (SubjectSpecialisation.Educatorid = EducatorSubjectsTaught.EducatorId)) " &
                "INNER JOIN Educators ON EducatorSubjectsTaught.EducatorId = Educators.EdID ) " &
                "INNER JOIN Subjects ON EducatorSubjectsTaught.SubjectId=Subjects.ID  " &
                "GROUP BY  EducatorSubjectsTaught.Educatorid ,SubjectSpecialisation.Subjectid,DataYear,Status " &
                "HAVING  DataYear = @DataYear AND SubjectSpecialisation.Subjectid Is Null and Status = 'C'"
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no subject specialisation information or teaching loads for educators in SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            While dr.Read

                ' An educator is counted only if they teach none of their specialised subjects;
                ' one who teaches some subjects within and some outside their specialisation is
                ' not counted here.
                If dsFrom.Tables("QualifiedTeachers").Rows.Find(dr(0)) Is Nothing Then
                    shTeachersTeachingWOutQual += 1
                    ' The array grows by one and the new last slot takes the id; for example, two
                    ' educators give the array {0, a, b}.
                    ReDim Preserve aTeachersTeachingWOutQual(UBound(aTeachersTeachingWOutQual) + 1)
                    aTeachersTeachingWOutQual(UBound(aTeachersTeachingWOutQual)) = dr(0)
                End If
            End While
            dr.Close()


            sFields = "NatEMIS|DataYear|QualifiedTeachers|NotQualifiedTeachers|TeachersTeachingQualified|TeachersTeachingNotQualified"
            sValues = sPK & "|" & shNrEduQualifiedToTeach & "|" & shNrEduQualifiedNotToTeach & "|" & shTeachersTeachingWQual & "|" & shTeachersTeachingWOutQual

            If DoUpdate("tbl_StaffUtilization", sFields, sValues, "NatEmis|DataYear", _
                         sPK) = 0 Then
                DoInsert("tbl_StaffUtilization", sFields, sValues)
            End If


            'Delete all the data for this year in MODULE 6 before exporting.... 
            DoDeleteAll("tbl_EducatorSubjectQualification", iDataYear)

            'Export Educator Subject Qualification Information
            For i = 1 To UBound(aTeachersTeachingWOutQual)
                'Subjects the educator is qualified for
                sSql = "SELECT Educators.EDId , Initials +' '+SName as EdName , Subjects.Name as Subjects, subjects.Code  " & _
                       "FROM (Educators inner join SubjectSpecialisation   ON SubjectSpecialisation.Educatorid = Educators.EdID) " & _
                       "INNER JOIN Subjects on Subjects.ID = SubjectSpecialisation.SubjectId  " & _
                       "where  Educators.EDId = @EDId  "
                cmdFrom.CommandText = sSql
                cmdFrom.Parameters.Clear()
                cmdFrom.Parameters.AddWithValue("EDId", aTeachersTeachingWOutQual(i))
                dr = cmdFrom.ExecuteReader()

                ' The name comes from the first query only; an educator with no specialisation
                ' rows keeps an empty name in the second pass.
                sTeacherName = ""
                Do While dr.Read
                    sTeacherName = dr("EdName")

                    sFields = "NatEMIS|DataYear|TeacherName|Qualified|SubjectCD|EDID"
                    sValues = sPK & "|" & sTeacherName & "|" & 1 & "|" & dr("Code") & "|" & aTeachersTeachingWOutQual(i)

                    If DoUpdate("tbl_EducatorSubjectQualification", sFields, sValues, _
                                         "NatEmis|DataYear|SubjectCD|EDID", _
                                         sPK & "|" & dr("Code") & "|" & aTeachersTeachingWOutQual(i)) = 0 Then
                        DoInsert("tbl_EducatorSubjectQualification", sFields, sValues)
                    End If
                Loop
                dr.Close()


                'Subjects the educator teaches without a qualification
                sSql = "SELECT  Subjects.Name as Subjects, subjects.Code  " & _
                       "FROM (EducatorSubjectsTaught LEFT Join SubjectSpecialisation   ON EducatorSubjectsTaught.Educatorid = SubjectSpecialisation.EducatorID and EducatorSubjectsTaught.SubjectId = SubjectSpecialisation.Subjectid)  " & _
                       "INNER JOIN Subjects on Subjects.ID = EducatorSubjectsTaught.SubjectId  " & _
                       "where  EducatorSubjectsTaught.EducatorId = @EDId  and DataYear = @DataYear and SubjectSpecialisation.Subjectid is null "
                cmdFrom.CommandText = sSql
                cmdFrom.Parameters.Clear()
                cmdFrom.Parameters.AddWithValue("EDId", aTeachersTeachingWOutQual(i))
                cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
                dr = cmdFrom.ExecuteReader()

                ' Same left-join-and-null test as above, restricted to this educator and year.
                While dr.Read
                    sFields = "NatEMIS|DataYear|TeacherName|Qualified|SubjectCD|EDID"
                    sValues = sPK & "|" & sTeacherName & "|" & 0 & "|" & dr("Code") & "|" & aTeachersTeachingWOutQual(i)

                    If DoUpdate("tbl_EducatorSubjectQualification", sFields, sValues, _
                                         "NatEmis|DataYear|SubjectCD|EDID", _
                                         sPK & "|" & dr("Code") & "|" & aTeachersTeachingWOutQual(i)) = 0 Then
                        DoInsert("tbl_EducatorSubjectQualification", sFields, sValues)
                    End If
                End While
                dr.Close()

            Next

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes four staff counts for the year: educators and staff members, each split into
    ''' state-paid and governing-body-paid. Each count is upserted under a key made of the school,
    ''' the year and three position codes.
    ''' </summary>
    Private Sub ExportStaffComposition()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim iNr As Short
        Try
            sErrSection = "Staff Composition"
            iNr = 0
            'Delete all the data for this year in MODULE 6 before exporting
            DoDelete("tbl_StaffComposition", "NatEMIS|DataYear", _
                           sPK & "|2")
            '1 = Educators
            'Paid by State
            cmdFrom.Parameters.Clear()
            ' A Count with no GROUP BY always returns one row, so iNr is overwritten by each
            ' query, even when the count is zero.
            sSql = "Select Count(status)from Educators where Status ='C' and Remuneration ='Paid by State' "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNr = dr(0)
            End While
            dr.Close()

            sFields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            ' After the school code and year come StaffTypeCD 1 (Educators table), EmploymentCD 1
            ' (paid by the state) and NumberTypeCD 2, then the count.
            sValues = sPK & "|1|1|2|" & iNr

            If DoUpdate("tbl_StaffComposition", sFields, sValues, _
                "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", _
                sPK & "|1|1|2|") = 0 Then
                DoInsert("tbl_staffcomposition", sFields, sValues)
            End If

            'Paid by SGB

            sSql = "Select Count(status)from Educators where Status ='C' and Remuneration ='Paid by SGB' "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNr = dr(0)
            End While
            dr.Close()

            sFields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            ' Only EmploymentCD changes, to 2, for the governing-body-paid educators.
            sValues = sPK & "|1|2|2|" & iNr

            If DoUpdate("tbl_StaffComposition", sFields, sValues, _
                "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", _
                sPK & "|1|2|2|") = 0 Then
                DoInsert("tbl_staffcomposition", sFields, sValues)
            End If

            '2 = Admin i.e. Principal and Deputies
            'Paid by State		
            sSql = "Select Count(status)from StaffMembers where Status ='C' and Remuneration ='Paid by State' "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNr = dr(0)
            End While
            dr.Close()

            sFields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            ' StaffTypeCD 2 marks counts taken from the StaffMembers table.
            sValues = sPK & "|2|1|2|" & iNr

            If DoUpdate("tbl_StaffComposition", sFields, sValues, _
                "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", _
                sPK & "|2|1|2|") = 0 Then
                DoInsert("tbl_staffcomposition", sFields, sValues)
            End If
            'Paid by SGB
            sSql = "Select Count(status)from StaffMembers where Status ='C' and Remuneration ='Paid by SGB' "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNr = dr(0)
            End While
            dr.Close()

            sFields = "NatEMIS|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD|Nr"
            sValues = sPK & "|2|2|2|" & iNr

            If DoUpdate("tbl_StaffComposition", sFields, sValues, _
                "NatEmis|DataYear|StaffTypeCD|EmploymentCD|NumberTypeCD", _
                sPK & "|2|2|2|") = 0 Then
                DoInsert("tbl_staffcomposition", sFields, sValues)
            End If

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces this year's extra-mural activities with up to ten activity codes, taken in order of
    ''' how many current learners take part in each.
    ''' </summary>
    Private Sub ExportExtraMural()
        Dim sSql As String
        Dim sFields As String, sValues As String
        Dim drExt As DataRow
        Dim i As Integer
        Try
            sErrSection = "Extra Mural"


            'Delete all the data for this year in MODULE 7 before exporting
            DoDeleteAll("tbl_ExtraMural", iDataYear)

            cmdFrom.Parameters.Clear()
            ' The HAVING keeps current learners in the selected year, and ORDER BY puts the most
            ' popular activities first.
            sSql = "SELECT Count(ExtraMurals.ExID) AS CountOfExID, ExtraMurals.ExID, ExtraMurals.ExName, ExtraMuralsLearners.DataYear FROM Learner_Info INNER JOIN (ExtraMuralsLearners INNER JOIN ExtraMurals ON ExtraMuralsLearners.ExID = ExtraMurals.ExID) ON Learner_Info.ID = ExtraMuralsLearners.LearnerID " & _
                     "GROUP BY ExtraMurals.ExID, ExtraMurals.ExName, ExtraMuralsLearners.DataYear, Learner_Info.Status, ExtraMuralsLearners.[Datayear] HAVING (((Learner_Info.Status)='C') AND ((ExtraMuralsLearners.[Datayear])=[@DataYear])) ORDER BY Count(ExtraMurals.ExID) DESC"
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "ExtraMural")

            'Get the Extra Mural list table
            cmdTo.CommandText = "SELECT * From lst_ExtraMural"
            ' The adapter is pointed at the output connection here, so this list table comes from
            ' the output file, not the source.
            daFrom.SelectCommand = cmdTo
            daFrom.Fill(dsFrom, "lst_ExtraMural")

            If dsFrom.Tables("ExtraMural").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no Extra Mural records for learners in SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            'Read all Extra Mural and put into an array.. 
            Dim iExtraMural(0) As Integer
            Dim iLastExtraMural As Integer = 0
            For Each drExt In dsFrom.Tables("ExtraMural").Rows
                ReDim Preserve iExtraMural(UBound(iExtraMural) + 1)
                iExtraMural(iLastExtraMural) = drExt("ExID")
                iLastExtraMural += 1
            Next

            ' Inserts only indexes that exist, capped at ten, in the query's descending order.
            For i = 0 To 9
                sFields = "NatEMIS|DataYear|ActivityCD"
                If iExtraMural.Length > i Then
                    sValues = sPK & "|" & iExtraMural(i)
                    DoInsert("tbl_ExtraMural", sFields, sValues)
                End If
            Next


        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Counts this year's demerit records in total, with any action, and with three specific
    ''' outcomes, then writes the five counts as the school's discipline row for the year.
    ''' </summary>
    Private Sub ExportDiscipline()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        Dim iNrIncidents As Short, iNrActions As Short, iNrSuspensions As Short
        Dim iNrExpulRec As Short, iNrExpelledFromOtherSchools As Short
        Try
            sErrSection = "School Discipline"
            iNrIncidents = 0
            iNrActions = 0
            iNrSuspensions = 0
            iNrExpelledFromOtherSchools = 0
            iNrExpulRec = 0

            cmdFrom.Parameters.Clear()
            ' Added once and never cleared, so the same year value fills the placeholder in all
            ' five queries below.
            cmdFrom.Parameters.AddWithValue("Datayear", iDataYear)
            'Get Number of Discipline Incidents
            sSql = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear group by  Type "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()

            ' Only this first query warns when it is empty; the later ones leave their counters at
            ' 0 without a message.
            If Not dr.HasRows Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no disciplinary records for learners in SAMS. " & Environment.NewLine _
                               & "Please complete it and re-export.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            While dr.Read
                iNrIncidents = dr(0)
            End While
            dr.Close()

            'Get Number of Discipline Actions
            sSql = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option is not null group by  Type "
            cmdFrom.CommandText = sSql

            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrActions = dr(0)

            End While
            dr.Close()

            'Get Number of Suspensions
            sSql = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Suspended' group by  Type "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrSuspensions = dr(0)
            End While
            dr.Close()

            'Get Number Recommended for Expulsons
            sSql = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Recommended for Expulsion' group by  Type "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrExpulRec = dr(0)
            End While
            dr.Close()

            'Get Number Actually Expelled...
            sSql = "Select Count(Type)from DisciplinaryRecords where Type ='Demerit' and Datayear=@Datayear and Option='Expelled from this school' group by  Type "
            cmdFrom.CommandText = sSql
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrExpelledFromOtherSchools = dr(0)
            End While
            dr.Close()

            sFields = "IncidentsNr|ActionsNr|SuspensionsNr|ExpulsionsRecNr|ExpulsionsConNr"
            sValues = iNrIncidents & "|" & iNrActions & "|" & iNrSuspensions & "|" & iNrExpulRec & "|" & iNrExpelledFromOtherSchools

            ' If no row was updated, the year's rows are deleted and a full row is inserted with
            ' the school code and year added in front.
            If DoUpdate("tbl_Discipline", sFields, sValues, "NatEmis|Datayear", _
                         sPK) <= 0 Then
                DoDeleteAll("tbl_Discipline", iDataYear)
                DoInsert("tbl_Discipline", "NatEmis|DataYear|" & sFields, sPK & "|" & sValues)
            End If

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Counts this year's enrolled learners by gender and by three coded attributes, then writes
    ''' the totals as the school's enrolment row for the year. The fee-exempt count is always
    ''' written as 0.
    ''' </summary>
    Private Sub ExportEnrolment()
        Dim sSql As String
        Dim dr As OleDbDataReader
        Dim sFields As String, sValues As String
        ' Counts are held in Short, so a count above 32767 would overflow on assignment and be
        ' reported by the catch below.
        Dim iNrMales As Short, iNrFemales As Short, iNrOrphans As Short
        Dim iNrPsnp As Short, iNrTransport As Short, iNrFeeExempt As Short
        Try
            sErrSection = "Learner Enrolment"
            iNrMales = 0
            iNrFemales = 0
            iNrOrphans = 0
            iNrPsnp = 0
            iNrTransport = 0
            iNrFeeExempt = 0

            'Get Number of Males Enrolled
            sSql = "SELECT Count(learner_info.Gender) AS CountOfGender " & _
                    "FROM learnerprogression INNER JOIN learner_info ON learnerprogression.LearnerID = learner_info.ID " & _
                    "GROUP BY learnerprogression.AcademicYear, learner_info.gender " & _
                    "HAVING (((learnerprogression.AcademicYear)=@iDataYear) AND ((learner_info.gender)='Male')) "

            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.Clear()
            ' OleDb binds by position, so this value fills the @iDataYear placeholder even though
            ' the names differ.
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrMales = dr(0)
            End While
            dr.Close()

            'Get Number of Females Enrolled
            sSql = "SELECT Count(learner_info.Gender) AS CountOfGender " & _
                    "FROM learnerprogression INNER JOIN learner_info ON learnerprogression.LearnerID = learner_info.ID " & _
                    "GROUP BY learnerprogression.AcademicYear, learner_info.gender " & _
                    "HAVING (((learnerprogression.AcademicYear)=@iDataYear) AND ((learner_info.gender)='Female')) "

            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrFemales = dr(0)
            End While
            dr.Close()

            'Get Number of Orphans Enrolled
            sSql = "SELECT Count(Learner_Info.DeceasedParent) AS CountOfDeceasedParent " & _
                    "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                    "WHERE (((Learner_Info.DeceasedParent)=3)) " & _
                    "GROUP BY Learner_Info.DeceasedParent, learnerprogression.AcademicYear " & _
                    "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "

            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)

            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrOrphans = dr(0)
            End While
            dr.Close()

            'Get Number of PSNP learners Enrolled
            sSql = "Select Count(PSNP) AS CountOfPSNP " & _
                    "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                    "WHERE (((Learner_Info.PSNP)=1)) " & _
                    "GROUP BY Learner_Info.PSNP, learnerprogression.AcademicYear " & _
                    "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrPsnp = dr(0)
            End While
            dr.Close()

            'Get Number of learners Enrolled Receiving Transport
            sSql = "Select Count(Transport) " & _
                    "FROM Learner_Info INNER JOIN learnerprogression ON Learner_Info.ID = learnerprogression.LearnerID " & _
                    "WHERE (((Learner_Info.Transport)=9)) " & _
                    "GROUP BY Learner_Info.Transport, learnerprogression.AcademicYear " & _
                    "HAVING (((learnerprogression.AcademicYear)=iDataYear)) "

            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.Clear()
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            dr = cmdFrom.ExecuteReader()
            While dr.Read
                iNrTransport = dr(0)
            End While
            dr.Close()


            ' Set explicitly again just before it is written, so this field is always 0.
            iNrFeeExempt = 0

            sFields = "TotalEnrolment|FEnrolment|MEnrolment|OEnrolment|NutrionalProgramNr|TransportNr|FeeExemptNr"
            ' Addition binds tighter than &, so the total is summed before joining; for example,
            ' 120 females and 130 males give "250|120|130|...".
            sValues = iNrFemales + iNrMales & "|" & iNrFemales & "|" & iNrMales & "|" & iNrOrphans & "|" & iNrPsnp _
                        & "|" & iNrTransport & "|" & iNrFeeExempt

            ' Same update-else-delete-and-insert pattern as ExportDiscipline, keyed on the school
            ' and year.
            If DoUpdate("tbl_Enrolment", sFields, sValues, _
                         "NatEmis|Datayear", _
                         sPK) <= 0 Then

                DoDeleteAll("tbl_Enrolment", iDataYear)
                DoInsert("tbl_Enrolment", "NatEmis|DataYear|" & sFields, sPK & "|" & sValues)
            End If

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the school's general-information row from General_Info in the source and
    ''' lst_Dictionary in the output file, deletes the year's row and inserts the new one. It also
    ''' sets sEmis and sPK, which every later section depends on.
    ''' </summary>
    Private Sub ExportGenInfo()
        Dim cmdLOLT As OleDbCommand
        Dim daLOLT As OleDbDataAdapter
        Dim dsLOLT As DataSet
        Dim drLOLT As DataRow
        Dim drDict As DataRow, drSchool As DataRow
        Dim strFields As String, strValues As String
        Dim sLOLT As String
        Dim var As Object


        Try

            cmdLOLT = New OleDbCommand
            daLOLT = New OleDbDataAdapter
            dsLOLT = New DataSet

            ' The dictionary lookup runs on the output connection, so cnnTo must already be open.
            cmdLOLT.Connection = cnnTo
            'Dictionary TABLE
            cmdLOLT.CommandText = "SELECT * FROM lst_Dictionary WHERE EMIS = ?"
            ' CLng throws if the school code is not numeric; the catch reports it and nothing is
            ' inserted.
            cmdLOLT.Parameters.AddWithValue("EMIS", CLng(sEmis))
            daLOLT.SelectCommand = cmdLOLT
            daLOLT.Fill(dsLOLT, "dictionary")
            ' Rows(0) throws when the dictionary has no row for this school; the catch then
            ' reports it, and neither the insert nor the assignment of sPK below takes place.
            drDict = dsLOLT.Tables("dictionary").Rows(0)
            sErrSection = "General Info"

            ' The delete takes only the year, so it does not depend on sPK, which is assigned a
            ' few lines further down.
            DoDeleteAll("tbl_GeneralInfo", iDataYear)


            cmdFrom.CommandText = "Select * from General_Info "
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "General_Info")

            drSchool = dsFrom.Tables("General_Info").Rows(0)


            strFields = "NatEmis|ProvinceCd|DataYear|SchoolName|SAPOVillage|PostalBox|PrivateBag|PostOffice|PostCode|Building|streetAddress|Town|PhysicalCode|Email|EducReg" & _
            "|EducDist|EducCirc|LevelCD|LOLT"

            strValues = drSchool("EmisCode") & "|"

            ' sEmis is refreshed from the same table that GetEmis read on load.
            sEmis = drSchool("EmisCode")
            ' For example, school code "500" and year 2023 give "500|2023", which fills the
            ' NatEMIS and DataYear slots in later value lists.
            sPK = sEmis & "|" & CInt(iDataYear)

            var = drSchool("ProvincialDep")
            ' Each branch appends one code and its separator, and a province that is not recognised
            ' gets 0, as the code column takes no empty text. The codes 1 to 9 follow this order.
            If var = "Western Cape" Then
                strValues = strValues & "1|"
            ElseIf var = "Eastern Cape" Then
                strValues = strValues & "2|"
            ElseIf var = "Northern Cape" Then
                strValues = strValues & "3|"
            ElseIf var = "Free State" Then
                strValues = strValues & "4|"
            ElseIf var = "KwaZulu-Natal" Then
                strValues = strValues & "5|"
            ElseIf var = "North West" Then
                strValues = strValues & "6|"
            ElseIf var = "Gauteng" Then
                strValues = strValues & "7|"
            ElseIf var = "Mpumalanga" Then
                strValues = strValues & "8|"
            ElseIf var = "Limpopo" Then
                strValues = strValues & "9|"
            Else
                strValues = strValues & "0|"
            End If

            strValues = strValues & iDataYear & "|"
            strValues = strValues & drSchool("SchoolName") & "|"

            ' Each branch fills exactly three slots, SAPOVillage, PostalBox and PrivateBag, so the
            ' values stay aligned with strFields; for example, Box gives " |value||".
            If drSchool("PostalAddressType") = "Village" Then
                strValues = strValues & drSchool("PostAddress1") & "|||"
            ElseIf drSchool("PostalAddressType") = "PBag" Then
                strValues = strValues & " ||" & drSchool("PostAddress1") & "|"
            ElseIf drSchool("PostalAddressType") = "Box" Then
                strValues = strValues & " |" & drSchool("PostAddress1") & "||"
            Else
                strValues = strValues & " |||"
            End If

            strValues = strValues & drSchool("PostAddress3") & "|" & drSchool("PostCode") & "|"

            ' The Building slot gets the first postal line only for the Building address type;
            ' other types get a single space.
            If drSchool("PostalAddressType") = "Building" Then
                strValues = strValues & drSchool("PostAddress1") & "|"
            Else
                strValues = strValues & " |"
            End If


            strValues = strValues & drSchool("Address1") & "|" & drSchool("Address3") & "|" & drSchool("AddressCode") & "|"
            strValues = strValues & drSchool("EMail") & "|" & drSchool("Region") & "|" & drSchool("District") & "|"

            strValues = strValues & drSchool("Circuit") & "|" & drSchool("SchoolLevel") & "|"

            ' When the dictionary row's first column is not null, five extra values are added and
            ' the field list is replaced to match. Both still end with LOLT, which is appended
            ' last.
            If Not (drDict.IsNull(0)) Then
                strValues = strValues & drDict("Municipality") & "|" & drDict("SMG") & "|" & drDict("Section") _
            & "|" & drDict("GPS") _
            & "|" & drDict("Quintile") _
            & "|"
                strFields = "NatEmis|ProvinceCd|DataYear|SchoolName|SAPOVillage|PostalBox|PrivateBag|PostOffice|PostCode|Building|streetAddress|Town|PhysicalCode|Email|EducReg" & _
        "|EducDist|EducCirc|LevelCD|Municipality|CircuitManager|SectionCD|GPS|Quintile|LOLT"
            End If

            'Get LOLT for all the Snrs
            cmdFrom.CommandText = "SELECT ReportLanguages.Name FROM Learner_Info INNER JOIN ReportLanguages ON Learner_Info.ReportLanguage = ReportLanguages.id  WHERE Grade >= 1 and Status = 'C' GROUP BY ReportLanguages.Name "
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "LOLT")

            ' Joins the distinct report languages of current learners in grade 1 and up; for
            ' example, two languages give "A,B," and the trim leaves "A,B". No languages leaves it
            ' empty.
            sLOLT = ""
            For Each drLOLT In dsFrom.Tables("LOLT").Rows
                sLOLT = sLOLT & drLOLT(0) & ","
            Next
            If sLOLT <> "" Then
                sLOLT = sLOLT.Substring(0, sLOLT.LastIndexOf(","))
            End If

            strValues = strValues & sLOLT
            DoInsert("tbl_GeneralInfo", strFields, strValues)

        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' For every grade except 12, writes the year's promotion totals and the pass percentage,
    ''' updating each grade's row or inserting it if absent.
    ''' </summary>
    Private Sub ExportLearnerPerformance()

        Dim sSql As String
        Dim drLPerf As DataRow
        Dim sFields As String, sValues As String
        Dim dPassPercentage As Double


        Try

            sErrSection = "Learner Performance"
            ' Learners are passed plus repeats plus not promoted; failures are repeats plus not
            ' promoted, grouped per grade for the promotion year.
            sSql = "SELECT Promotions.YearPromoted AS DataYear, Promotions.Grade, Sum([Passed]+[Repeats]+[NotPromoted]) AS [No Of Learners], Sum(Promotions.Passed) AS [No_Passed], Sum([Repeats]+[NotPromoted]) AS [No_Failed] " & _
                  "FROM(Promotions) GROUP BY Promotions.Grade, Promotions.YearPromoted HAVING(((Promotions.Grade) <> 12) And ((Promotions.YearPromoted) = @DataYear)) ORDER BY Promotions.Grade"
            cmdFrom.Parameters.Clear()
            cmdFrom.CommandText = sSql
            cmdFrom.Parameters.AddWithValue("DataYear", iDataYear)
            daFrom.SelectCommand = cmdFrom
            daFrom.Fill(dsFrom, "LearnerPerformance")
            If dsFrom.Tables("LearnerPerformance").Rows.Count = 0 Then
                MessageBox.Show("WARNING!!!!!" & Environment.NewLine & Environment.NewLine _
                               & "There are no Learner year-end PROMOTION marks in SAMS. " & Environment.NewLine _
                               & "Please complete the Year End Promotions. ", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            For Each drLPerf In dsFrom.Tables("LearnerPerformance").Rows
                ' Guards against dividing by zero when a grade has no learners; its pass
                ' percentage is written as 0.
                If drLPerf("No Of Learners") = 0 Then
                    dPassPercentage = 0
                Else
                    ' For example, 45 passed of 50 learners gives 90.
                    dPassPercentage = Math.Round((drLPerf("No_Passed") / drLPerf("No Of Learners")) * 100, 2)
                End If
                sFields = "NatEmis|DataYear|Grade|Learners|No_Passed|No_Failed|PassPercentage"
                sValues = sPK & "|" & drLPerf("Grade") & "|" & drLPerf("No Of Learners") & "|" & drLPerf("No_Passed") & "|" & drLPerf("No_Failed") & "|" & dPassPercentage
                ' Keyed on school, year and grade, so a rerun overwrites each grade's figures.
                If DoUpdate("tbl_LearnerPerformance", sFields, sValues, _
                            "NatEmis|DataYear|Grade", _
                            sPK & "|" & drLPerf("Grade")) = 0 Then
                    DoInsert("tbl_LearnerPerformance", sFields, sValues)
                End If
            Next

        Catch ex As Exception
            MessageBox.Show("There was an error exporting " & sErrSection & ".  Message: " & ex.Message, sErrSection, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
