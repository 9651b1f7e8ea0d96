''' <summary>
''' Test helpers: the program's folder with fresh databases made from the shipped schema, the main
''' window as the program opens it, and answers to the dialogs that a job opens.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public Module Helpers

    ''' <summary>
    ''' Points the program at the test's build folder (the program's files are copied there) and
    ''' makes both databases anew from src/Data.
    ''' </summary>
    Public Sub NewDatabases()
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "Data")
        strPathStatment = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        strConn = "Data Source=" & Path.Combine(strPathStatment, "TheScore.db")
        strConn1 = "Data Source=" & Path.Combine(strPathStatment, "Cards.db")
        For Each pair In {({strConn, "TheScore.sql"}), ({strConn1, "Cards.sql"})}
            File.Delete(pair(0).Substring("Data Source=".Length))
            Dim conn As New ADODB.Connection
            conn.Open(pair(0))
            conn.Execute(File.ReadAllText(Path.Combine(schema, pair(1))))
            conn.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs SQL of the test's own on the scores database.
    ''' </summary>
    Public Function Query(ByVal sql As String) As DataTable
        Dim conn As New ADODB.Connection
        conn.Open(strConn)
        Dim rs As ADODB.Recordset = conn.Execute(sql)
        Dim table As New DataTable
        If rs.State = ADODB.ObjectStateEnum.adStateOpen Then table = CType(CType(rs, System.ComponentModel.IListSource).GetList(), DataView).Table
        conn.Close()
        Return table
    End Function

    ''' <summary>
    ''' Fresh databases, then the main window as Sub Main opens it.
    ''' </summary>
    Public Function OpenMain() As frmMain
        NewDatabases()
        frmX = New frmMain
        frmX.Show()
        Return frmX
    End Function

    Private ReadOnly pending As New List(Of Timer)

    ''' <summary>
    ''' Closes every window; a recorder whose game is on is told to close without saving.
    ''' </summary>
    Public Sub CloseAll()
        pending.ForEach(Sub(t) t.Stop())
        Answer(Reply(DialogResult.OK))
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            f.Close()
        Next
        pending.ForEach(Sub(t) t.Stop())
        pending.Clear()
        frmX = Nothing
    End Sub

    ''' <summary>
    ''' Answers the next windows other than MDI children that open while the job runs, one step
    ''' each, in order.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray steps() As Action(Of Form))
        Dim queue As New Queue(Of Action(Of Form))(steps)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim tmr As New Timer With {.Interval = 50}
        Dim started As Date = Date.Now
        pending.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 ' A window that the job should have closed by now is closed here,
                                 ' so that the test fails rather than waits.
                                 If Date.Now - started > TimeSpan.FromSeconds(10) Then
                                     tmr.Stop()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Visible And w.Modal).ToList()
                                         f.DialogResult = DialogResult.Cancel
                                     Next
                                 End If
                                 If queue.Count = 0 Then Return
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If f.Visible And Not f.IsMdiChild And Not seen.Contains(f) Then
                                         seen.Add(f)
                                         f.BeginInvoke(queue.Dequeue(), f)
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>
    ''' A step that closes a message box or dialog with the given answer.
    ''' </summary>
    Public Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>
    ''' A step that types the enemy's name into frmName and accepts it.
    ''' </summary>
    Public Function EnemyName(ByVal name As String) As Action(Of Form)
        Return Sub(f)
                   CType(f, frmName).txtName.Text = name
                   CType(f, frmName).cmdEdit.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Enter released in a box, as the user's key press raises it.
    ''' </summary>
    Public Sub PressEnter(ByVal box As Control)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' The text of a message box.
    ''' </summary>
    Public Function MessageText(ByVal f As Form) As String
        Return f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function

    Public Function Child(Of T As Form)() As T
        Return frmX.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function
End Module
