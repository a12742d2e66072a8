' Checks input and handles navigation on the main form. Radio-button and text-box change events
' set their group or box back to the normal colour once something is entered. Validating handlers
' parse box text as whole or decimal numbers, some within bounds read from the box's Tag, and set
' e.Cancel to keep focus on bad input. ErrP1 carries the message: the Validating handlers set it
' and tb_Validated clears it once a box passes. Grid CellValidating handlers apply the same
' whole-number or percentage rules to editable cells, and Next and Previous call bSave_Click
' before changing tab.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to them; of these fields, only
    ''' the three Gr12 mark boxes are wired, to the colouring, range-check and error-clearing
    ''' handlers.
    ''' </summary>
    Friend WithEvents txtYear1Gr12Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr9Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr8Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr7Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr6Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtPrevYear1High As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr12Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr9Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr8Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr7Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr6Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtPrevYear2High As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr12Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr9Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr8Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr7Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr6Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtPrevYear3High As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr11Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear1Gr10Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr11Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear2Gr10Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr11Mark As System.Windows.Forms.TextBox
    Friend WithEvents txtYear3Gr10Mark As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents lblCapture As System.Windows.Forms.Label

    ''' <summary>
    ''' Resets every direct child of the group, and the group itself, to the system Control colour,
    ''' so all of a question's choices clear together when any one of them changes.
    ''' </summary>
    Private Sub ChangeRadioButtonsBackground(ByVal gbGroup As GroupBox)
        Dim ctl As Control

        For Each ctl In gbGroup.Controls
            ctl.BackColor = SystemColors.Control
        Next

        gbGroup.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Empty text leaves the colour as it is, "0" turns the box yellow, and any other text returns
    ''' it to the normal Window colour; so typing "0" into a box keeps it highlighted as not yet
    ''' answered.
    ''' </summary>
    Private Sub ChangeTextControlBackground(ByVal tb As Control)
        If tb.Text.Length >= 1 Then
            If tb.Text = "" Or tb.Text = "0" Then
                tb.BackColor = Color.Yellow
            Else
                tb.BackColor = SystemColors.Window
            End If

        End If

    End Sub

    ''' <summary>
    ''' Checking a button fires this twice, once for the button losing its check and once for the
    ''' one gaining it, and both calls reset the same group. The parent must be a GroupBox, because
    ''' the conversion at run time fails for any other container.
    ''' </summary>
    Private Sub rbFeeYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYesSystem.CheckedChanged, rbChairYes.CheckedChanged, rbNoTB.CheckedChanged, rbNoSystem.CheckedChanged, rbNoPolicy.CheckedChanged, rbChairNo.CheckedChanged, rbYesTB.CheckedChanged, rbYesPolicy.CheckedChanged, rbSemiRural.CheckedChanged, rbRural.CheckedChanged, rbUrban.CheckedChanged, rbRepairYes.CheckedChanged, rbRepairNo.CheckedChanged, radFeesYes.CheckedChanged, radFeesNo.CheckedChanged, rad341High.CheckedChanged, rad341Mod.CheckedChanged, rad341Low.CheckedChanged, rad342High.CheckedChanged, rad342Mod.CheckedChanged, rad342Low.CheckedChanged, rad343High.CheckedChanged, rad343Mod.CheckedChanged, rad343Low.CheckedChanged, rad344High.CheckedChanged, rad344Mod.CheckedChanged, rad344Low.CheckedChanged, rad321High.CheckedChanged, rad321Mod.CheckedChanged, rad321Low.CheckedChanged, rad322High.CheckedChanged, rad322Mod.CheckedChanged, rad322Low.CheckedChanged, rad333High.CheckedChanged, rad333Mod.CheckedChanged, rad333Low.CheckedChanged, radSupportY.CheckedChanged, radSupportN.CheckedChanged, radLibraryY.CheckedChanged, radLibraryN.CheckedChanged, radLaboratoryY.CheckedChanged, radLaboratoryN.CheckedChanged, radClassY.CheckedChanged, radClassN.CheckedChanged, radManagementY.CheckedChanged, radPersonnelN.CheckedChanged, radPersonnelY.CheckedChanged, radManagementN.CheckedChanged, radTeacherY.CheckedChanged, radTeacherN.CheckedChanged

        ChangeRadioButtonsBackground(CType(sender, RadioButton).Parent)
    End Sub

    ''' <summary>
    ''' One handler serves all listed boxes; the Gr12 mark boxes also raise tb_Validated on
    ''' TextChanged, so for them the error icon clears as they are typed in.
    ''' </summary>
    Private Sub tbLat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
txtYear3Gr12Mark.TextChanged, txtYear2Gr12Mark.TextChanged, txtYear1Gr12Mark.TextChanged, _
tbLTSMRetrieved.TextChanged, tbHearingsNr.TextChanged, tbBrknTables.TextChanged, _
tbBrknChairs.TextChanged, tbBrknDesks.TextChanged, tbShortTables.TextChanged, tbShortDesks.TextChanged, _
tbShortChairs.TextChanged, tbNrDeveloments.TextChanged, txtNonAttendance.TextChanged, txtForeIntro.TextChanged, _
txtForeFuture.TextChanged, txtForeProgress.TextChanged, tbEdTurnover.TextChanged, tbNEdTurnover.TextChanged, _
tbDExpectedNE.TextChanged, tbDExpectedE.TextChanged, _
tb9LAvg.TextChanged, tb6LAvg.TextChanged, tb3LAvg.TextChanged, tb9NAvg.TextChanged, _
tb6NAvg.TextChanged, tb3NAvg.TextChanged, _
tb1PAve.TextChanged, tb2PAve.TextChanged, tb3PAve.TextChanged, tb1PAveS.TextChanged, tb2PAveS.TextChanged, tb3PAveS.TextChanged, _
tb1PGAve.TextChanged, tb2PGAve.TextChanged, tb3PGAve.TextChanged, tb1PGAveS.TextChanged, tb2PGAveS.TextChanged, tb3PGAveS.TextChanged, _
tb1PAchieve.TextChanged, tb2PAchieve.TextChanged, tb3PAchieve.TextChanged, _
tb1PGAchieve.TextChanged, tb2PGAchieve.TextChanged, tb3PGAchieve.TextChanged, txtCircuit.TextChanged

        ChangeTextControlBackground(CType(sender, TextBox))
    End Sub

    ''' <summary>
    ''' Only visible, editable, non-DBNull cells are touched: non-empty strings and non-zero numbers
    ''' turn white, while empty strings and zeros keep whatever highlight they already had.
    ''' </summary>
    Private Sub ColorGridCells(ByRef dg As DataGridView)

        For Each rw As DataGridViewRow In dg.Rows
            ' The column loop runs by index so the same index reads both the column's ReadOnly and
            ' Visible flags and the row's cell.
            For i As Int16 = 0 To dg.Columns.Count - 1
                If dg.Columns(i).ReadOnly = False And dg.Columns(i).Visible = True Then
                    If Not IsDBNull(rw.Cells(i).Value) Then 'only affect visible/editable cells

                        Select Case rw.Cells(i).Value.GetType.ToString
                            Case "System.String"
                                If rw.Cells(i).Value <> "" Then rw.Cells(i).Style.BackColor = Color.White
                            Case "System.Int16", "System.Int32", "System.Integer", "System.Double", "System.Int64"
                                If rw.Cells(i).Value <> 0 Then rw.Cells(i).Style.BackColor = Color.White
                            Case Else
                                MessageBox.Show("somethingElse")
                        End Select
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' A column whose value type is one of the listed numeric types accepts only what
    ''' Integer.TryParse takes, Double columns included: "12" or " -4 " pass, while "12.5" or
    ''' "1,200" fail. Cancelling keeps the grid in the cell until it is fixed or Escape undoes the
    ''' edit.
    ''' </summary>
    Private Sub dg_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgTBshortages.CellValidating, dgLearners.CellValidating
        Dim intError As Boolean = False
        Dim gr As DataGridView = CType(sender, DataGridView)
        Dim tempInt As Integer = -1

        If Not gr.Item(e.ColumnIndex, e.RowIndex).ReadOnly Then
            ' Columns of any other value type, such as text, fall through with intError still
            ' False and are never blocked.
            Select Case gr.Columns(e.ColumnIndex).ValueType.ToString
                Case "System.Int16", "System.Int32", "System.Integer", "System.Double", "System.Int64"
                    If Integer.TryParse(e.FormattedValue, tempInt) Then
                        intError = False
                    Else
                        intError = True
                        MessageBox.Show("You must provide a number without any decimal points or commas." & vbCrLf & _
                                         "Or press escape to cancel changes.", "NumberError", MessageBoxButtons.OK)
                    End If
            End Select
        End If
        e.Cancel = intError

    End Sub

    ''' <summary>
    ''' Same rule as dg_CellValidating, except that columns 1 and 10 take a decimal percentage,
    ''' checked inclusively, so 0 and 100 pass while 100.5 or -1 fail.
    ''' </summary>
    Private Sub dgGr12Achiev_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        Dim intError As Boolean = False
        Dim gr As DataGridView = CType(sender, DataGridView)
        Dim tempInt As Integer = -1
        Dim tempDbl As Double = -1

        If Not gr.Item(e.ColumnIndex, e.RowIndex).ReadOnly Then
            Select Case gr.Columns(e.ColumnIndex).ValueType.ToString
                Case "System.Int16", "System.Int32", "System.Integer", "System.Double", "System.Int64"
                    If e.ColumnIndex = 1 Or e.ColumnIndex = 10 Then 'only colums 1 and 10 has double numbers
                        ' Because And evaluates every operand, the range test runs even after a
                        ' failed parse, but the TryParse result alone already forces the error
                        ' branch.
                        If Double.TryParse(e.FormattedValue, tempDbl) And tempDbl >= 0 And tempDbl <= 100 Then
                            intError = False
                        Else
                            intError = True
                            MessageBox.Show("You must provide a percentage between 0 and 100." & vbCrLf & _
                                         "Or press escape to cancel changes.", "NumberError", MessageBoxButtons.OK)
                        End If

                    Else  'all other columns
                        If Integer.TryParse(e.FormattedValue, tempInt) Then
                            intError = False
                        Else
                            intError = True
                            MessageBox.Show("You must provide a number without any decimal points or commas." & vbCrLf & _
                                             "Or press escape to cancel changes.", "NumberError", MessageBoxButtons.OK)
                        End If
                    End If
            End Select
        End If
        e.Cancel = intError

    End Sub


    ''' <summary>
    ''' The Tag must hold an "=" before a "," and another "=" before the upper bound, e.g.
    ''' "min=0,max=100". The first Substring takes from index 4 for 5-4=1 character, giving "0", and
    ''' the second from index 10 for 13-10=3, giving "100". A Tag without a comma gives a negative
    ''' length and Substring throws.
    ''' </summary>
    Private Sub tbIntNumber_Validating_Limits(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
txtYear1Gr12Mark.Validating, txtYear2Gr12Mark.Validating, txtYear3Gr12Mark.Validating, _
tbLTSMRetrieved.Validating, _
tb9LAvg.Validating, tb6LAvg.Validating, tb3LAvg.Validating, tb9NAvg.Validating, _
tb6NAvg.Validating, tb3NAvg.Validating, _
tb1PAve.Validating, tb2PAve.Validating, tb3PAve.Validating, tb1PAveS.Validating, tb2PAveS.Validating, tb3PAveS.Validating, _
tb1PGAve.Validating, tb2PGAve.Validating, tb3PGAve.Validating, tb1PGAveS.Validating, tb2PGAveS.Validating, tb3PGAveS.Validating, _
tb1PAchieve.Validating, tb2PAchieve.Validating, tb3PAchieve.Validating, _
tb1PGAchieve.Validating, tb2PGAchieve.Validating, tb3PGAchieve.Validating

        Dim tagString As String, intError As Boolean = False
        Dim minNumber As Int16, maxNumber As Int16, tempInt As Int16 = -1

        tagString = sender.Tag
        ' A bound that fails to parse is left at 0, so a Tag like "min=,max=50" yields the range 0
        ' to 50.
        Int16.TryParse(tagString.Substring(tagString.IndexOf("=") + 1, tagString.IndexOf(",") - (tagString.IndexOf("=") + 1)), minNumber)
        Int16.TryParse(tagString.Substring(tagString.LastIndexOf("=") + 1, tagString.Length - (tagString.LastIndexOf("=") + 1)), maxNumber)


        ' Parsing as Int16 means text outside -32768 to 32767 fails here and gets the same message
        ' as non-numeric text.
        If Int16.TryParse(sender.text, tempInt) Then
            If tempInt >= minNumber And tempInt <= maxNumber Then
                intError = False
            Else
                intError = True
                ErrP1.SetError(sender, "You must provide a number without any decimal points or commas from " & _
                minNumber & " to " & maxNumber)
            End If
        Else
            intError = True
            ErrP1.SetError(sender, "You must provide a number without any decimal points or commas from " & _
            minNumber & " to " & maxNumber)
        End If
        ' A read-only box never blocks focus from leaving, whatever its text.
        If sender.readonly = True Then intError = False
        ' tbLTSMRetrieved is also handled by tbDoubleNumber_Validating_Limits; both handlers write
        ' e.Cancel and ErrP1 for the same event, so whichever runs last decides the outcome.
        e.Cancel = intError
    End Sub


    ''' <summary>
    ''' No bounds apply here beyond the Int32 range; empty text fails, so each of these boxes needs
    ''' at least "0" before focus can leave it.
    ''' </summary>
    Private Sub tbIntNumber_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
       tbNrDeveloments.Validating, tbShortChairs.Validating, tbShortTables.Validating, _
        tbShortDesks.Validating, tbBrknTables.Validating, tbBrknDesks.Validating, _
        tbHearingsNr.Validating, _
        tbDExpectedE.Validating, tbDExpectedNE.Validating, tbBrknChairs.Validating

        Dim intError As Boolean = False, tempInt As Int32 = -1

        If Int32.TryParse(sender.text, tempInt) Then

            intError = False
        Else
            intError = True
            ErrP1.SetError(sender, "You must provide a number without any decimal points or commas")
        End If

        e.Cancel = intError

    End Sub

    ''' <summary>
    ''' Accepts any text Double.TryParse reads under the current culture, without bounds; the
    ''' message is cleared only by a Validated handler, since a failed check cancels and so never
    ''' reaches Validated.
    ''' </summary>
    Private Sub tbDoubleNumber_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim intError As Boolean = False, tempInt As Double = -1

        If Double.TryParse(sender.text, tempInt) Then
            intError = False
        Else
            intError = True
            ErrP1.SetError(sender, "You must provide a valid number ")
        End If

        e.Cancel = intError

    End Sub

    ''' <summary>
    ''' Reads bounds from the Tag in the same "min=..,max=.." form as the Int16 version, but parses
    ''' them and the text as Double, so a Tag "min=1,max=5" accepts 2.5 and rejects 5.5.
    ''' </summary>
    Private Sub tbDoubleNumber_Validating_Limits(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbQuintile.Validating, tbLTSMRetrieved.Validating

        Dim tagString As String, intError As Boolean = False
        Dim minNumber As Double, maxNumber As Double, tempInt As Double = -1

        tagString = sender.Tag
        Double.TryParse(tagString.Substring(tagString.IndexOf("=") + 1, tagString.IndexOf(",") - (tagString.IndexOf("=") + 1)), minNumber)
        Double.TryParse(tagString.Substring(tagString.LastIndexOf("=") + 1, tagString.Length - (tagString.LastIndexOf("=") + 1)), maxNumber)

        If Double.TryParse(sender.text, tempInt) Then
            If tempInt >= minNumber And tempInt <= maxNumber Then
                intError = False
            Else
                intError = True
                ErrP1.SetError(sender, "You must provide a number from " & minNumber & " to " & maxNumber)
            End If
        Else
            intError = True
            ErrP1.SetError(sender, "You must provide a number from " & minNumber & " to " & maxNumber)
        End If

        e.Cancel = intError

    End Sub

    ''' <summary>
    ''' Validated is raised only when Validating was not cancelled, so an error set above stays
    ''' visible until the box holds acceptable text.
    ''' </summary>
    Private Sub tb_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNrDeveloments.Validated, tbShortChairs.Validated, tbShortTables.Validated, _
        tbShortDesks.Validated, tbBrknTables.Validated, tbBrknDesks.Validated, tbBrknChairs.Validated, _
        tbHearingsNr.Validated, tbDExpectedE.Validated, tbDExpectedNE.Validated, _
        txtYear1Gr12Mark.TextChanged, txtYear2Gr12Mark.TextChanged, txtYear3Gr12Mark.TextChanged, _
        tbLTSMRetrieved.Validated, _
        tb9LAvg.Validated, tb6LAvg.Validated, tb3LAvg.Validated, tb9NAvg.Validated, _
        tb6NAvg.Validated, tb3NAvg.Validated, _
        tb1PAve.Validated, tb2PAve.Validated, tb3PAve.Validated, tb1PAveS.Validated, tb2PAveS.Validated, tb3PAveS.Validated, _
        tb1PGAve.Validated, tb2PGAve.Validated, tb3PGAve.Validated, tb1PGAveS.Validated, tb2PGAveS.Validated, tb3PGAveS.Validated, _
        tb1PAchieve.Validated, tb2PAchieve.Validated, tb3PAchieve.Validated, _
        tb1PGAchieve.Validated, tb2PGAchieve.Validated, tb3PGAchieve.Validated
        ' Setting an empty string is how the ErrorProvider removes the icon from the control.
        ErrP1.SetError(sender, "")
    End Sub


    Private Sub bNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bNext.Click
        ' The save runs even when the tab cannot move, so pressing Next on the last tab still
        ' saves.
        bSave_Click(sender, e)
        If TcMain.SelectedIndex < TcMain.TabCount - 1 Then TcMain.SelectedIndex = TcMain.SelectedIndex + 1
    End Sub

    Private Sub bPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPrevious.Click
        bSave_Click(sender, e)
        ' Stops at the first tab; like Next, it saves before checking whether the index can
        ' change.
        If TcMain.SelectedIndex > 0 Then TcMain.SelectedIndex = TcMain.SelectedIndex - 1
    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        ' Close raises FormClosing, where fMain_FormClosing sets e.Cancel back to False.
        Me.Close()
    End Sub

    Private Sub fMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Mono validates every box on every tab before a form closes and cancels the close when
        ' one fails, such as a Quintile the export left empty. Closing saves nothing, so it goes on.
        e.Cancel = False
    End Sub


End Class
