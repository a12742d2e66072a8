' Saves the selected tab page to the database, keeps the Previous/Next buttons in step with the
' tab control, shades grid cells after data binding, and prints either every tab page as an image
' or the first grid on the selected page. A save opens cnnTo, picks page-specific save routines by
' the selected tab's Name, then closes the connection whether or not the save threw. Tab printing
' depends on field c carrying the next tab index from one PrintPage call to the next. Grid
' printing needs SetupThePrinting to build MyDatagridViewPrinter before MyPrintDocument.Print
' raises PrintPage.
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.Common
Imports System.Media
Imports System.Drawing.Imaging

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built by SetupThePrinting and read by MyPrintDocument_PrintPage, so it stays Nothing until a
    ''' setup has succeeded.
    ''' </summary>
    Dim MyDatagridViewPrinter As DataGridViewPrinter   ' Datagrid Printer
    ''' <summary>
    ''' In the shown code c holds the index of the next tab page to print: Button1_Click sets it to
    ''' 0 and PrintDocument1_PrintPage advances it after each page.
    ''' </summary>
    Dim c As Integer


    ''' <summary>
    ''' Adds the first six values and subtracts the sum of the other five. Any text that fails to
    ''' parse counts as 0. For example, "100", "50", blanks for 3 to 6, "30" and blanks for 8 to 11
    ''' gives 100 + 50 - 30 = 120. Parsing uses the current culture's number format.
    ''' </summary>
    Private Sub WorkOutTotalFinancialProfile(ByRef tb As TextBox,ByVal sVal1 As String,ByVal sVal2 As String,ByVal sVal3 As String,ByVal sVal4 As String,ByVal sVal5 As String,ByVal sVal6 As String,ByVal sVal7 As String,ByVal sVal8 As String,ByVal sVal9 As String,ByVal sVal10 As String,ByVal sVal11 As String)
        Dim val1,val2,val3,val4,val5,val6,val7,val8,val9,val10,val11 As Double
        Double.TryParse(sVal1, val1)
        Double.TryParse(sVal2, val2)
        Double.TryParse(sVal3, val3)
        Double.TryParse(sVal4, val4)
        Double.TryParse(sVal5, val5)
        Double.TryParse(sVal6, val6)
        Double.TryParse(sVal7, val7)
        Double.TryParse(sVal8, val8)
        Double.TryParse(sVal9, val9)
        Double.TryParse(sVal10, val10)
        Double.TryParse(sVal11, val11)
        tb.Text = (val1 + val2 + val3 + val4 + val5 + val6 - (val7 + val8 + val9 + val10 + val11)).ToString
    End Sub



    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        Try
            ' A connection left open is used as it is. If Open fails, the user is told why and
            ' nothing is saved.
            cnnTo.Open()
        Catch ex As Exception
            ' Open throws when the connection is already open, but State is then still Open, so
            ' the save goes ahead. Only a connection that really failed to open stops the save
            ' here.
            If cnnTo.State <> ConnectionState.Open Then
                MessageBox.Show("WARNING!!!!" & Environment.NewLine & Environment.NewLine & _
                                "Unable to open the database! No information was saved." & Environment.NewLine & _
                                "The error message is: " & ex.Message _
                                , "Error Saving", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
        End Try

        Try
            ' Tab names must match exactly, and they mix "tp" and "tb" prefixes. A selected tab
            ' whose name is not listed saves nothing, but the connection is still closed below.
            Select Case TcMain.SelectedTab.Name
                Case "tpGeneral"        ' Info Page 1   General Information
                    SaveGeneral()
                Case "tbForeword"       ' Info Page 2   Foreword
                    SaveForeword()
                    ' The foreword page also holds the previous Grade 12 performance data, so both
                    ' are saved together.
                    SavePrevGr12LearnerPerformance()
                Case "tpLearnerInfo"    ' Info Page 4   Learner Info             ( was Info Page 3 )
                    SaveEnrolment()
                    SaveDiscipline()
                    SaveSocial()
                Case "tbStaffInfo"      ' Info Page 5   Staff Info               ( was Info Page 4 )
                    SaveExtraMural()
                    SaveStaffProfile()
                Case "tpSubjectQualifications"      ' Info Page 6   Staff Subject Qualifications
                    SaveEducatorSubjects()
                Case "tpDevelopment_Attendance"     ' Info Page 11  Staff Workshops, Formal Studies and Self Study
                    SaveEducatorWorkshops()
                    SaveEducatorFormal()
                Case "tbAttendances"    ' Info Page 7   Learner Attendance       and Info Page 12    Staff Attendance
                    SaveStaffAttendance()
                    ' Extra-mural data is saved from this page as well as from the staff info
                    ' page.
                    SaveExtraMural()
                    SaveNonAttendance()
                Case "tpPerformance"    ' Info Page 8  Performance
                    SavePerformance()
                ' The good, poor and achievement pages for each phase share one routine per kind
                ' and differ only in the grid passed in.
                Case "tpGETFGood"
                    SaveGoodSubjects(dgFGood)
                Case "tpGETFPoor"
                    SaveBadSubjects(dgFPoor)
                Case "tpFPAchievement"
                    SaveSubjectAchievements(dgFAchievement)
                Case "tpGETIGood"
                    SaveGoodSubjects(dgIGood)
                Case "tpGETIPoor"
                    SaveBadSubjects(dgIPoor)
                Case "tpIAchievement"
                    SaveSubjectAchievements(dgIAchievement)
                Case "tpGETSGood"
                    SaveGoodSubjects(dgSGood)
                Case "tpGETSPoor"
                    SaveBadSubjects(dgSPoor)
                Case "tpSAchievement"
                    SaveSubjectAchievements(dgSAchievement)
                Case "tpFETGood"
                    SaveGoodSubjects(dgFETGood)
                Case "tpFETPoor"
                    SaveBadSubjects(dgFETPoor)
                Case "tpFETAchievement"
                    SaveSubjectAchievements(dgFETAchievement)
                Case "tpNSCAchievement"
                    SaveGr12Achievement()
                Case "tpLTSM"
                    SaveResources()
                    SaveShortages()

                Case "tpFurniture_ICT"     ' Facilities
                    SaveFuniture()
            End Select
        Catch ex As Exception
            ' The message is chosen by matching text in the exception. Any other error shows its
            ' own message to the user.
            If ex.Message.Contains("Data type mismatch") Then
                MessageBox.Show("WARNING!!!!" & Environment.NewLine & Environment.NewLine & _
                                "No information was saved to the database! " & Environment.NewLine & _
                                "Please complete all necessary the Fields and try to resave the page." & Environment.NewLine & Environment.NewLine & _
                                "Please Note! Fields not completed will not appear on the report." _
                                , "Error Saving", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("WARNING!!!!" & Environment.NewLine & Environment.NewLine & _
                                "Unable to save this page! Please complete all the Fields and try to resave the page." & Environment.NewLine & _
                                "The error message is: " & ex.Message _
                                , "Error Saving", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
        ' Runs after a normal save and after a caught save error alike, so the connection never
        ' stays open between saves.
        cnnTo.Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause and runs only where it is wired up elsewhere. It refreshes the total,
    ''' then chains to tbLat_TextChanged.
    ''' </summary>
    Private Sub tbDExpectedE_TextChanged(sender As Object, e As EventArgs)
        WorkOutTotal(tbDETotal, tbDExpectedE.Text, tbDExpectedNE.Text)
        tbLat_TextChanged(sender, e)
    End Sub

    Private Sub dgNotQualified_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)

    End Sub

    ''' <summary>
    ''' After shading, finds the first row whose dgcTBNumber is 0 or does not parse. If that row is
    ''' row 0, nothing is greyed. Otherwise that single row gets matching light-grey fore and back
    ''' colours, which hides its text. For example, numbers 5, 3, 0, 0 grey only row 2.
    ''' </summary>
    Private Sub dgTBshortages_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgTBshortages.DataBindingComplete
        ColorGridCells(sender)

        Dim ind As Int16
        For i As Int16 = 0 To sender.Rows.Count - 1
            Int16.TryParse(dbVal(dgTBshortages.Rows(i).Cells("dgcTBNumber").Value), ind)
            ' Stops at the first zero row in either case, so later rows keep their colours.
            If (ind = 0 And i = 0) Then
                Exit For
            ElseIf (ind = 0 And i > 0) Then
                dgTBshortages.Rows(i).DefaultCellStyle.BackColor = Color.LightGray
                dgTBshortages.Rows(i).DefaultCellStyle.ForeColor = Color.LightGray
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' One handler shades cells for all the listed grids each time their binding completes.
    ''' </summary>
    Private Sub dg_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgLearners.DataBindingComplete, dgNotQualified.DataBindingComplete _
            , dgFGood.DataBindingComplete, dgFPoor.DataBindingComplete, dgIGood.DataBindingComplete, dgIPoor.DataBindingComplete _
            , dgSGood.DataBindingComplete, dgSPoor.DataBindingComplete, dgFETGood.DataBindingComplete, dgFETPoor.DataBindingComplete _
            , dgFAchievement.DataBindingComplete, dgIAchievement.DataBindingComplete, dgSAchievement.DataBindingComplete, dgFETAchievement.DataBindingComplete

        ColorGridCells(sender)
    End Sub

    ''' <summary>
    ''' Previous is disabled on the first tab and Next on the last. A middle tab enables both.
    ''' </summary>
    Private Sub TcMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TcMain.SelectedIndexChanged
        If TcMain.SelectedIndex = 0 Then
            bPrevious.Enabled = False
            bNext.Enabled = True
        ElseIf TcMain.SelectedIndex = TcMain.TabCount - 1 Then
            bNext.Enabled = False
            bPrevious.Enabled = True
        Else
            bNext.Enabled = True
            bPrevious.Enabled = True
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'This shows the print dialog and starts the PrintDocument1_PrintPage Event if the user cliks Print

        PrintD.Document = Me.PrintDocument1
        ' c is reset only when the user confirms, so each print run starts from the first tab
        ' page.
        If PrintD.ShowDialog() = DialogResult.OK Then
            c = 0
            PrintDocument1.Print()
        End If


    End Sub


    ''' <summary>
    ''' The loop body always ends in Return, so each call draws a single tab page at the top margin.
    ''' With 3 tabs: call 1 prints tab 0 and sets c = 1 with more pages; call 3 prints tab 2 and
    ''' sets c = 3, so HasMorePages is False.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Each call prints one tab page; "c" keeps the index of the next tab page to print

        'Note, I tracked my position on the page using a variable "yPos"
        'Everytime I printed something, like an image or text, I added it's height to this variable
        'So I could use it to track how much page I've used up  

        '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!
        '                                       !VERY IMPORTANT CODE ABOUT PRINTING!
        '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!
        'You cannot add a picture or control to a printeddocument directly 
        'All the picture or control has to be drawn into an image first, then that image can be added

        Dim yPos As Integer = e.MarginBounds.Top

        For i As Int16 = c To TcMain.TabPages.Count - 1

            ' The bitmap has the tab page's pixel size and is drawn unscaled at the left margin.
            Dim bmp1 As New Bitmap(TcMain.TabPages(i).Width, TcMain.TabPages(i).Height)
            TcMain.TabPages(i).DrawToBitmap(bmp1, New Rectangle(Point.Empty, bmp1.Size))
            e.Graphics.DrawImage(bmp1, New Point(e.MarginBounds.X, yPos))
            yPos += bmp1.Height
            bmp1.Dispose()
            bmp1 = Nothing

            c = i + 1
            e.HasMorePages = c < TcMain.TabPages.Count
            ' For an Integer, Nothing is 0, so the next run would also start at the first tab.
            If Not e.HasMorePages Then c = Nothing
            Return

        Next
        ' Reached only when c already equals or exceeds the tab count on entry.
        c = Nothing

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' First setup the printdocument and related stuff - Fonts, margins
        If SetupThePrinting() Then
            MyPrintDocument.Print()
        End If
    End Sub

    Private Function SetupThePrinting() As Boolean
        ' This method show the print dialg for the printer  
        ' and setup margins
        ' The grid printed is the first one on the chosen tab page; a page with none has nothing
        ' to print.
        Dim dgvToPrint As DataGridView = TcMain.SelectedTab.Controls.OfType(Of DataGridView)().FirstOrDefault()
        ' Controls.OfType looks only at direct children of the tab page, so a grid inside a panel
        ' on that page is not found.
        If dgvToPrint Is Nothing Then Return False

        Dim MyPrintDialog As PrintDialog = New PrintDialog
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = False
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        ' Cancelling the dialog returns False, and no printer or margin settings are changed.
        If Not (MyPrintDialog.ShowDialog() = DialogResult.OK) Then
            Return False
        End If

        MyPrintDocument.DocumentName = "Customers Report"
        MyPrintDocument.PrinterSettings = MyPrintDialog.PrinterSettings
        MyPrintDocument.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Page margins are in hundredths of an inch, so each margin is 0.4 inch.
        MyPrintDocument.DefaultPageSettings.Margins.Top = 40
        MyPrintDocument.DefaultPageSettings.Margins.Left = 40
        MyPrintDocument.DefaultPageSettings.Margins.Bottom = 40
        MyPrintDocument.DefaultPageSettings.Margins.Right = 40

        ' The centring question is asked after the printer is chosen. A Yes answer passes True to
        ' the printer object.
        MyDatagridViewPrinter = New DataGridViewPrinter(dgvToPrint, _
                        MessageBox.Show("Do you want the report to be centered on the page", _
                        "InvoiceManager - Center on Page", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes)


        Return True

    End Function

    Private Sub MyPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles MyPrintDocument.PrintPage
        ' Print the datagridview
        If MyDatagridViewPrinter.DrawDataGridView(e.Graphics) Then
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause and forwards to tbLat_TextChanged.
    ''' </summary>
    Private Sub txtDepTeachingStaf_TextChanged(sender As Object, e As EventArgs)
        tbLat_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Has no Handles clause and forwards to tbLat_TextChanged.
    ''' </summary>
    Private Sub txtSGBTeachingStaf_TextChanged(sender As Object, e As EventArgs)
        tbLat_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Has no Handles clause and forwards to tbLat_TextChanged.
    ''' </summary>
    Private Sub txt_Income_BalForward_TextChanged(sender As Object, e As EventArgs)
        tbLat_TextChanged(sender, e)
    End Sub

    Private Sub tbStaffInfo_Click(sender As Object, e As EventArgs) Handles tbStaffInfo.Click

    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint

    End Sub
End Class
