Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Fresh data folders built from the shipped schema scripts, direct reads of the SQLite files, and
''' answers to the message boxes and dialogs that the forms open while a test drives them.
''' </summary>
Public Module TestSupport

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of MsgBoxResult)
    Private ReadOnly FormActions As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents DialogTimer As Timer

    Public ReadOnly Property StartupFolder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    Public Function SchemaScript(ByVal sName As String) As String
        Dim dir As New DirectoryInfo(StartupFolder)
        Do Until File.Exists(Path.Combine(dir.FullName, "002_JobBooks101", "src", "Database", sName & ".sql"))
            dir = dir.Parent
        Loop
        Return Path.Combine(dir.FullName, "002_JobBooks101", "src", "Database", sName & ".sql")
    End Function

    ''' <summary>Builds an SQLite file from a schema script, as the build does.</summary>
    Public Sub MakeDatabase(ByVal sSchema As String, ByVal sFile As String)
        If File.Exists(sFile) Then File.Delete(sFile)
        Dim psi As New ProcessStartInfo("sqlite3", """" & sFile & """") With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using p As Process = Process.Start(psi)
            p.StandardInput.Write(File.ReadAllText(SchemaScript(sSchema)))
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
    End Sub

    Public Function Query(ByVal sFile As String, ByVal sSQL As String) As DataTable
        Using cn As New SqliteConnection("Data Source=" & sFile)
            cn.Open()
            Dim dt As New DataTable
            Using cmd As New SqliteCommand(sSQL, cn)
                dt.Load(cmd.ExecuteReader())
            End Using
            Return dt
        End Using
    End Function

    Public Function Scalar(ByVal sFile As String, ByVal sSQL As String) As Object
        Dim dt As DataTable = Query(sFile, sSQL)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)(0)
    End Function

    ''' <summary>Answers the next message boxes in turn (default: OK/Cancel as the box closes).</summary>
    Public Sub Answer(ByVal ParamArray results() As MsgBoxResult)
        For Each r In results
            Answers.Enqueue(r)
        Next
    End Sub

    ''' <summary>Runs an action on each form of type T that opens while dialogs are watched.</summary>
    Public Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        FormActions.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(CType(f, T))))
    End Sub

    ''' <summary>Starts watching message boxes and dialogs; clears what earlier tests left.</summary>
    Public Sub WatchDialogs()
        Messages.Clear()
        Answers.Clear()
        FormActions.Clear()
        If DialogTimer Is Nothing Then
            DialogTimer = New Timer With {.Interval = 30}
            DialogTimer.Start()
        End If
    End Sub

    Private ReadOnly Handled As New HashSet(Of Form)

    Private Sub DialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DialogTimer.Tick
        ' A dialog closed by hiding (a default instance) is handled again when it is shown again.
        Handled.RemoveWhere(Function(x) Not x.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                If Handled.Add(f) Then
                    Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                    f.DialogResult = If(Answers.Count > 0, CType(Answers.Dequeue(), DialogResult), DialogResult.OK)
                    f.Close()
                End If
            ElseIf f.Modal AndAlso Handled.Add(f) Then
                For Each kv In FormActions.ToList
                    ' Run after this tick returns: a message box the action opens needs the next ticks.
                    Dim act As Action(Of Form) = kv.Value
                    If kv.Key.IsInstanceOfType(f) Then f.BeginInvoke(New MethodInvoker(Sub() act.Invoke(f)))
                Next
            End If
        Next
    End Sub

    ''' <summary>Raises a control's Click as a user's click does, also for a control the form keeps hidden.</summary>
    Public Sub RaiseClick(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the forms' messages and timers run.</summary>
    Public Sub Pump(Optional ByVal iTimes As Integer = 5)
        For i = 1 To iTimes
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

End Module
