Imports System.Reflection
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

Namespace Tests

    ''' <summary>
    ''' Runs every Public Sub whose name starts with "Test" in the classes of this namespace, each on
    ''' the program's default form instances, and ends with the line "N passed, N failed".
    ''' </summary>
    Public Module TestRunner
        Public Const SamsKey As String = "Software\VB and VBA Program Settings\MivatiaEmis\Startup"

        <STAThread()>
        Public Function Main(ByVal args As String()) As Integer
            Dim iPassed As Integer = 0, iFailed As Integer = 0
            Dim sHome As String = Environment.CurrentDirectory
            Dim tests = From t In GetType(TestRunner).Assembly.GetTypes()
                        Where t.Namespace = "AnnualAcademicReport.Tests" AndAlso t.IsClass
                        From m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                        Where m.Name.StartsWith("Test") AndAlso (args.Length = 0 OrElse args.Contains(m.Name))
                        Order By t.Name, m.Name Select m
            For Each m As MethodInfo In tests
                ' Each test starts in an empty working folder, with fresh default forms and no
                ' report file open.
                Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "aapr-test-" & Guid.NewGuid.ToString("N"))).FullName
                ' A test that hangs on a dialog ends the run instead of CI's time.
                Dim sName As String = m.DeclaringType.Name & "." & m.Name
                Dim watchdog As New Threading.Timer(Sub()
                                                        Console.WriteLine("FAIL " & sName & ": no end after 180 s")
                                                        Console.WriteLine(iPassed & " passed, " & (iFailed + 1) & " failed")
                                                        Environment.Exit(1)
                                                    End Sub, Nothing, 180000, Threading.Timeout.Infinite)
                Try
                    m.Invoke(If(m.IsStatic, Nothing, Activator.CreateInstance(m.DeclaringType)), Nothing)
                    iPassed += 1
                    Console.WriteLine("PASS " & m.DeclaringType.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    iFailed += 1
                    Console.WriteLine("FAIL " & m.DeclaringType.Name & "." & m.Name & ": " & ex.InnerException.ToString)
                Finally
                    watchdog.Dispose()
                    Modal.Reset()
                    ResetForms()
                    Environment.CurrentDirectory = sHome
                End Try
            Next
            Console.WriteLine(iPassed & " passed, " & iFailed & " failed")
            Return If(iFailed = 0, 0, 1)
        End Function

        Private Sub ResetForms()
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                f.Dispose()
            Next
            My.Forms.fExportScreen = Nothing
            My.Forms.fMenu = Nothing
            My.Forms.fMain = Nothing
            My.Forms.frmReport = Nothing
            modProc.cnnTo.Close()
            modProc.dsTo.Tables.Clear()
            Application.DoEvents()
        End Sub

        Public Sub Check(ByVal bOk As Boolean, ByVal sWhat As String)
            If Not bOk Then Throw New Exception("Check failed: " & sWhat)
        End Sub

        Public Sub CheckEqual(ByVal expected As Object, ByVal actual As Object, ByVal sWhat As String)
            If Not Object.Equals(Convert.ToString(expected), Convert.ToString(actual)) Then
                Throw New Exception("Check failed: " & sWhat & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
            End If
        End Sub

        ''' <summary>
        ''' Makes a SA-SAMS database in the working folder from the stand-in's schema and the given
        ''' statements, and points the registry value at it; Nothing removes the value's key.
        ''' </summary>
        Public Function MakeSams(ByVal sData As String) As String
            Registry.CurrentUser.DeleteSubKeyTree(SamsKey, False)
            If sData Is Nothing Then Return Nothing
            Dim sPath As String = IO.Path.Combine(Environment.CurrentDirectory, "SASAMS.mdb")
            RunSql(sPath, My.Computer.FileSystem.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "schema.sql")) & sData)
            Registry.CurrentUser.CreateSubKey(SamsKey).SetValue("Database", sPath)
            Return sPath
        End Function

        Public Sub RunSql(ByVal sPath As String, ByVal sSql As String)
            Using cnn As New SqliteConnection("Data Source=" & sPath)
                cnn.Open()
                Using cmd As New SqliteCommand(sSql, cnn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Public Function Query(ByVal sPath As String, ByVal sSql As String) As DataTable
            Dim tbl As New DataTable
            Using cnn As New SqliteConnection("Data Source=" & sPath)
                cnn.Open()
                Using da As New SqliteDataAdapter(sSql, cnn)
                    da.Fill(tbl)
                End Using
            End Using
            Return tbl
        End Function
    End Module

    ''' <summary>
    ''' Answers the message boxes and drives the modal forms that the program opens, so that no
    ''' test waits on one: a timer, which ticks inside every modal loop, records each box's text
    ''' and answers it with the next queued result (OK, or Yes, when none is queued), and hands
    ''' any other newly shown modal form to OnModal.
    ''' </summary>
    Public Class Modal
        Public Shared ReadOnly Boxes As New List(Of String)
        Public Shared ReadOnly Answers As New Queue(Of DialogResult)
        Public Shared OnModal As Action(Of Form)
        Private Shared WithEvents tmrWatch As Timer
        Private Shared ReadOnly seen As New HashSet(Of Form)
        Private Shared ReadOnly shown As New HashSet(Of Form)

        Public Shared Sub Start()
            If tmrWatch Is Nothing Then tmrWatch = New Timer With {.Interval = 50}
            tmrWatch.Start()
        End Sub

        Public Shared Sub Reset()
            Boxes.Clear()
            Answers.Clear()
            OnModal = Nothing
            seen.Clear()
            shown.Clear()
        End Sub

        Private Shared Sub tmrWatch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrWatch.Tick
            ' A form is handled on the second tick that sees it, inside its own modal loop. A dialog
            ' closed with Close is only hidden, and is new again when it is shown again.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Not f.Visible OrElse seen.Contains(f) OrElse shown.Add(f) Then Continue For
                shown.Remove(f)
                seen.Add(f)
                AddHandler f.VisibleChanged, AddressOf Forget
                If f.GetType.Name = "MessageBoxForm" Then
                    AnswerBox(f)
                ElseIf f.Modal AndAlso OnModal IsNot Nothing Then
                    ' Run outside the tick, so that the boxes and forms it opens are handled too.
                    Dim handler As Action(Of Form) = OnModal
                    f.BeginInvoke(Sub() handler(f))
                End If
            Next
        End Sub

        Private Shared Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As Form = CType(sender, Form)
            If f.Visible Then Return
            seen.Remove(f)
            RemoveHandler f.VisibleChanged, AddressOf Forget
        End Sub

        Private Shared Sub AnswerBox(ByVal f As Form)
            Dim fld = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Boxes.Add(f.Text & ": " & Convert.ToString(If(fld Is Nothing, "", fld.GetValue(f))))
            ' The box's buttons are told apart by their text: Yes, No, OK.
            Dim sAnswer As String = If(Answers.Count > 0, Answers.Dequeue().ToString, "")
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim btn = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = sAnswer), buttons(0))
            btn.PerformClick()
        End Sub

        ''' <summary>Pumps messages until the condition holds, for at most the given seconds.</summary>
        Public Shared Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal iSeconds As Integer = 20) As Boolean
            Dim sw = Stopwatch.StartNew()
            Do Until cond()
                If sw.Elapsed.TotalSeconds > iSeconds Then Return False
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            Return True
        End Function
    End Class

End Namespace
