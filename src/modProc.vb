' Provides shared OleDb data access and small form helpers. One module-level command, adapter,
' connection and dataset back every query method. The delete, insert, update and filtered-load
' methods take column names and values as parallel pipe-separated strings and walk both lists
' together. Each name/value pair becomes a placeholder in the SQL text plus a matching parameter.
' Load methods fill a caller's DataSet under the given table name, and the radio-button helpers
' map a yes/no pair to and from database values.
Imports System.Data.OleDb

Module modProc
    Public iDataYear As Integer
    Public sEmis As String
    Public sPK As String
    Public isGr12 As String
    Public iGAna As Integer
    Public iGgr12 As Integer
    ''' <summary>
    ''' All the helpers below reuse this one command and adapter, so calls must not overlap. The
    ''' methods that take parameters clear Parameters before adding their own.
    ''' </summary>
    Public cmdTo As New OleDbCommand
    Public daTo As New OleDbDataAdapter
    Public cnnTo As New OleDbConnection
    Public dsTo As New DataSet
    ''' <summary>
    ''' Removes every row of the table whose DataYear equals the given year. The table name is
    ''' concatenated into the SQL text, and only the year travels as a parameter.
    ''' </summary>
    Public Sub DoDeleteAll(sTable As String, _iDataYear As Integer)
        cmdTo.Parameters.Clear()

        cmdTo.CommandText = "Delete * from " & sTable & " Where DataYear = @DataYear"
        cmdTo.Parameters.AddWithValue("DataYear", _iDataYear)

        cmdTo.ExecuteNonQuery()
    End Sub
    Public Sub DoDelete(sTable As String, sParams As String, sValues As String)
        cmdTo.Parameters.Clear()

        Dim SQL As String
        SQL = "Delete * from " & sTable & " where "
        Dim bDone As Boolean = False
        Dim Pars As String = sParams
        Dim Vals As String = sValues
        Do Until bDone = True
            ' With no pipe left this is the last name, so it closes the condition without a
            ' trailing "And" and ends the loop.
            If Pars.Contains("|") = False Then
                bDone = True
                SQL = SQL & Pars & "= @" & Pars
                cmdTo.Parameters.AddWithValue(Pars, Vals)
            Else
                SQL = SQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & " And "
                ' The values list must hold at least as many pipe-separated entries as the names
                ' list. If it holds fewer, IndexOf returns -1 and Substring throws.
                cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
            End If
            ' After the last item IndexOf gives -1, so Substring(0) keeps the whole string. That
            ' is harmless, because bDone has already ended the loop.
            Pars = Pars.Substring(Pars.IndexOf("|") + 1)
            Vals = Vals.Substring(Vals.IndexOf("|") + 1)
        Loop
        cmdTo.CommandText = SQL
        cmdTo.ExecuteNonQuery()
    End Sub

    Public Sub DoInsert(sTable As String, sParams As String, sValues As String)
        Dim SQL As String
        SQL = "Insert into " & sTable & " (" & sParams.Replace("|", ",")
        SQL = SQL & " ) values ( @"
        SQL = SQL & sParams.Replace("|", ",@") & ")"

        cmdTo.Parameters.Clear()

        Dim bDone As Boolean = False
        Dim Pars As String = sParams
        Dim Vals As String = sValues
        Do Until bDone = True
            If Pars.Contains("|") = False Then
                bDone = True
                ' OleDb matches parameters by position, not name, so they are added in the same
                ' order the placeholders appear.
                cmdTo.Parameters.AddWithValue(Pars, Vals)
            Else
                cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
            End If
            Pars = Pars.Substring(Pars.IndexOf("|") + 1)
            Vals = Vals.Substring(Vals.IndexOf("|") + 1)
        Loop

        cmdTo.CommandText = SQL
        cmdTo.ExecuteNonQuery()
    End Sub
    Public Function DoUpdate(sTable As String, sParams As String, sValues As String, sCond As String, sCondParams As String) As Integer
        Dim SQL As String
        SQL = "Update " & sTable & " Set "

        cmdTo.Parameters.Clear()

        Dim bDone As Boolean = False
        Dim Pars As String = sParams
        Dim Vals As String = sValues
        Do Until bDone = True
            If Pars.Contains("|") = False Then
                bDone = True
                SQL = SQL & Pars & "= @" & Pars
                cmdTo.Parameters.AddWithValue(Pars, Vals)
            Else
                SQL = SQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & ","
                cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
            End If
            Pars = Pars.Substring(Pars.IndexOf("|") + 1)
            Vals = Vals.Substring(Vals.IndexOf("|") + 1)
        Loop
        ' The condition parameters are appended after the SET parameters, which keeps the
        ' positional order OleDb needs.
        SQL = SQL & " where "

        Pars = sCond
        Vals = sCondParams
        bDone = False
        Do Until bDone = True
            If Pars.Contains("|") = False Then
                bDone = True
                SQL = SQL & Pars & "=@" & Pars
                cmdTo.Parameters.AddWithValue(Pars, Vals)
            Else
                SQL = SQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & " And "
                cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
            End If
            Pars = Pars.Substring(Pars.IndexOf("|") + 1)
            Vals = Vals.Substring(Vals.IndexOf("|") + 1)
        Loop
        cmdTo.CommandText = SQL
        Return CInt(cmdTo.ExecuteNonQuery)
    End Function
    ''' <summary>
    ''' Returns a non-null value unchanged and replaces DBNull with a fallback value, so callers can
    ''' use the result without their own null check.
    ''' </summary>
    Public Function dbVal(ByVal dbValue As Object) As Object
        Dim sWhat As String
        If IsDBNull(dbValue) Then
            sWhat = dbValue.GetType.Name

            Select Case sWhat
                Case Is = "Boolean"
                    Return "False"
                Case Is = "Integer"
                    Return 0
                Case Else
                    Return ""
            End Select
        Else
            Return dbValue
        End If
    End Function
    ''' <summary>
    ''' The year is concatenated into the text rather than bound. Fill appends rows to the named
    ''' DataTable, or merges them by primary key where one is set, instead of replacing its
    ''' contents.
    ''' </summary>
    Public Sub LoadTable(ByRef ds As DataSet, sTable As String, iYear As Integer)
        cmdTo.CommandText = "Select * From " & sTable & " Where DataYear = " & iYear
        daTo.SelectCommand = cmdTo
        daTo.Fill(ds, sTable)
    End Sub
    Public Sub LoadTable2(ByRef ds As DataSet, sTable As String)
        cmdTo.CommandText = "Select * From " & sTable
        daTo.SelectCommand = cmdTo
        daTo.Fill(ds, sTable)
    End Sub
    ''' <summary>
    ''' sFromCond is placed verbatim after From, so it may be a join expression, and sFields is the
    ''' select list. The pipe-separated conditions are combined with And.
    ''' </summary>
    Public Sub LoadTableCond(ByRef ds As DataSet, sTable As String, sFromCond As String,
                             sParams As String, sValues As String, sFields As String, sSort As String)
        Try

            Dim sSQL = "Select " & sFields & " From " & sFromCond & " where "

            cmdTo.Parameters.Clear()
            Dim bDone As Boolean = False
            Dim Pars As String = sParams
            Dim Vals As String = sValues
            Do Until bDone = True
                If Pars.Contains("|") = False Then
                    bDone = True
                    sSQL = sSQL & Pars & "=@" & Pars
                    cmdTo.Parameters.AddWithValue(Pars, Vals)
                Else
                    sSQL = sSQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & " And "
                    cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
                End If
                Pars = Pars.Substring(Pars.IndexOf("|") + 1)
                Vals = Vals.Substring(Vals.IndexOf("|") + 1)
            Loop
            ' Sorting is added only for strings longer than two characters. "Name" gives an Order
            ' by clause, while "ID" or "" adds none.
            If sSort.Length > 2 Then
                sSQL = sSQL & " Order by " & sSort
            End If
            cmdTo.CommandText = sSQL
            daTo.SelectCommand = cmdTo
            daTo.Fill(ds, sTable)
        Catch ex As Exception
            MessageBox.Show("Error occurred with table " & sTable, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Public Sub LoadTableCondOR(ByRef ds As DataSet, sTable As String, sFromCond As String,
                             sParams As String, sValues As String, sORParams As String, sORValues As String, sFields As String, sSort As String)
        Try
            Dim sSQL = "Select " & sFields & " From " & sFromCond & " where "

            cmdTo.Parameters.Clear()
            Dim bDone As Boolean = False
            Dim Pars As String = sParams
            Dim Vals As String = sValues
            Do Until bDone = True
                If Pars.Contains("|") = False Then
                    bDone = True
                    sSQL = sSQL & Pars & "=@" & Pars
                    cmdTo.Parameters.AddWithValue(Pars, Vals)
                Else
                    sSQL = sSQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & " And "
                    cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
                End If
                Pars = Pars.Substring(Pars.IndexOf("|") + 1)
                Vals = Vals.Substring(Vals.IndexOf("|") + 1)
            Loop
            bDone = False
            Pars = sORParams
            Vals = sORValues
            ' The counter suffix gives each OR placeholder a distinct name, so the same column can
            ' appear more than once in the group.
            Dim iCtr As Int16 = 1
            sSQL = sSQL & " And ( "
            Do Until bDone = True
                If Pars.Contains("|") = False Then
                    bDone = True
                    sSQL = sSQL & Pars & "=@" & Pars & iCtr
                    cmdTo.Parameters.AddWithValue(Pars & iCtr, Vals)
                Else
                    sSQL = sSQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & iCtr & " OR "
                    cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")) & iCtr, Vals.Substring(0, Vals.IndexOf("|")))
                End If
                Pars = Pars.Substring(Pars.IndexOf("|") + 1)
                Vals = Vals.Substring(Vals.IndexOf("|") + 1)
                iCtr += 1
            Loop
            sSQL = sSQL & " ) "
            If sSort.Length > 2 Then
                sSQL = sSQL & " Order by " & sSort
            End If
            cmdTo.CommandText = sSQL
            daTo.SelectCommand = cmdTo
            daTo.Fill(ds, sTable)
        Catch ex As Exception

            MessageBox.Show("Error occurred with table " & sTable, "Error", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Simpler overload that selects all columns from sTable with And conditions. It has no Try
    ''' block, so errors propagate to the caller.
    ''' </summary>
    Public Sub LoadTableCond(ByRef ds As DataSet, sTable As String, sParams As String, sValues As String)
        Dim sSQL = "Select * From " & sTable & " where "

        cmdTo.Parameters.Clear()
        Dim bDone As Boolean = False
        Dim Pars As String = sParams
        Dim Vals As String = sValues
        Do Until bDone = True
            If Pars.Contains("|") = False Then
                bDone = True
                sSQL = sSQL & Pars & "=@" & Pars
                cmdTo.Parameters.AddWithValue(Pars, Vals)
            Else
                sSQL = sSQL & Pars.Substring(0, Pars.IndexOf("|")) & "=@" & Pars.Substring(0, Pars.IndexOf("|")) & " And "
                cmdTo.Parameters.AddWithValue(Pars.Substring(0, Pars.IndexOf("|")), Vals.Substring(0, Vals.IndexOf("|")))
            End If
            Pars = Pars.Substring(Pars.IndexOf("|") + 1)
            Vals = Vals.Substring(Vals.IndexOf("|") + 1)
        Loop
        cmdTo.CommandText = sSQL
        daTo.SelectCommand = cmdTo
        daTo.Fill(ds, sTable)
    End Sub
    ''' <summary>
    ''' Returns the position of the first checked radio button within the group's whole Controls
    ''' collection, which can include non-radio controls, or -1 if none is checked.
    ''' </summary>
    Public Function SelectedRBIndex(ByVal rgGroup As GroupBox) As Int16
        SelectedRBIndex = -1
        Dim ctl As Control
        For Each ctl In rgGroup.Controls
            ' The exact full type name is compared, so controls of a class derived from
            ' RadioButton are not counted.
            If ctl.GetType.ToString = "System.Windows.Forms.RadioButton" Then
                If CType(ctl, RadioButton).Checked = True Then
                    SelectedRBIndex = rgGroup.Controls.IndexOf(ctl)
                    Exit For
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' A DBNull value leaves both buttons as they are. Otherwise CBool decides, so any non-zero
    ''' value or True checks rbYes.
    ''' </summary>
    Public Sub SetRBvals(ByVal rbYes As RadioButton, ByVal rbno As RadioButton, ByVal dbValue As Object)
        If IsDBNull(dbValue) = False Then
            If CBool(dbValue) = True Then
                rbYes.Checked = True
            Else
                rbno.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' "-1" and "0" are the integer forms of True and False, and SetRBvals converts them back with
    ''' CBool. An empty string means neither button is checked.
    ''' </summary>
    Public Function GetRBvals(ByVal rbYes As RadioButton, ByVal rbno As RadioButton) As String
        GetRBvals = ""
        If rbYes.Checked = True Then
            GetRBvals = "-1"
        ElseIf rbno.Checked = True Then
            GetRBvals = "0"
        End If
    End Function
End Module
