Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

' One UI thread for the whole run: the program's forms are made and driven on it, as in the program.
' Modal windows that open meanwhile (message boxes, the program's dialogs) are answered by the handlers
' the test has given; a message box nobody handles is answered with its first button and its text kept.
Public Module Ui
    Private ReadOnly Started As New ManualResetEvent(False)
    Private Holder As Control
    Private WithEvents Watch As Windows.Forms.Timer
    Public ReadOnly Handlers As New List(Of Func(Of Form, Boolean))
    Public ReadOnly Messages As New List(Of String)
    Public MessageAnswer As DialogResult = DialogResult.OK
    Private Abandoned As Boolean

    Private Sub EnsureStarted()
        SyncLock Started
            If Holder IsNot Nothing Then Return
            ' The program reads its files (images, reports) relative to its own folder.
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            ' Mono's file dialogs open on the user's desktop folder, which a user's home has and a new CI home lacks
            ' (the dialog then repeats its "does not exist" message and is never answered).
            IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
            Dim t As New Thread(Sub()
                                    Application.EnableVisualStyles()
                                    ' An exception the UI thread leaves (a grid's paint) is kept with the messages; Mono's modal error window would stop the thread.
                                    AddHandler Application.ThreadException, Sub(s, e) Messages.Add(e.Exception.ToString())
                                    Holder = New Control()
                                    Dim handle = Holder.Handle
                                    ' Mono posts every await's and background worker's return to one control, made on the thread that
                                    ' made the process's first control: in the program that is its UI thread, here it is this one.
                                    GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.NonPublic Or BindingFlags.Static)?.SetValue(Nothing, Holder)
                                    Watch = New Windows.Forms.Timer With {.Interval = 150}
                                    Watch.Start()
                                    Started.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            Started.WaitOne()
        End SyncLock
    End Sub

    ' Runs the body on the UI thread and waits for it; its exception is the caller's.
    Public Sub [Do](body As Action, Optional seconds As Integer = 60)
        EnsureStarted()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Holder.BeginInvoke(New Action(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub))
        If Not done.WaitOne(seconds * 1000) Then
            ' The modal windows left open are closed so that the next test finds the UI thread free.
            Abandoned = True
            done.WaitOne(30000)
            Abandoned = False
            Throw New TimeoutException("the UI did not finish: " & String.Join(" | ", Messages))
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function [Get](Of T)(body As Func(Of T)) As T
        Dim result As T
        [Do](Sub() result = body())
        Return result
    End Function

    ' Clears what a previous test left: its handlers, its messages and its open windows.
    Public Sub Reset()
        [Do](Sub()
                 Handlers.Clear()
                 Messages.Clear()
                 MessageAnswer = DialogResult.OK
                 For Each f In Application.OpenForms.Cast(Of Form).ToList()
                     f.Dispose()
                 Next
                 ' Mono keeps a modal window as its thread's main form after it closed; one disposed here
                 ' would be asked for its handle by the next drop-down that opens.
                 Dim any = BindingFlags.Public Or BindingFlags.NonPublic
                 Dim thread = GetType(Application).GetNestedType("MWFThread", any)
                 Dim current = thread?.GetProperty("Current", any Or BindingFlags.Static)?.GetValue(Nothing)
                 Dim context = TryCast(If(current Is Nothing, Nothing, thread.GetProperty("Context", any Or BindingFlags.Instance).GetValue(current)), ApplicationContext)
                 If context?.MainForm IsNot Nothing AndAlso context.MainForm.IsDisposed Then context.MainForm = Nothing
             End Sub)
    End Sub

    ' The windows whose handler is running.
    Private ReadOnly Answering As New HashSet(Of Form)

    ' The scan runs after the tick has returned: Mono's timer does not tick again inside its own tick, so a
    ' message box that a handler's action opens would otherwise wait unanswered.
    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        Holder.BeginInvoke(New Action(AddressOf Scan))
    End Sub

    Private Sub Scan()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse f.IsDisposed Then Continue For
            If Abandoned AndAlso f.Modal Then
                f.DialogResult = DialogResult.Cancel
                Continue For
            End If
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)
                Messages.Add(CStr(text))
                f.DialogResult = MessageAnswer
                Continue For
            End If
            If Not Answering.Add(f) Then Continue For
            Try
                For Each h In Handlers.ToList()
                    If h(f) Then Exit For
                Next
            Finally
                Answering.Remove(f)
            End Try
        Next
    End Sub

    ' A click of the mouse on a cell of a grid view, as the view's grid gets it: near the cell's left edge, or near its
    ' right edge, where an in-cell editor shows its button.
    Public Sub ClickCell(view As DevExpress.XtraGrid.Views.Grid.GridView, row As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, Optional onButton As Boolean = False)
        Dim grid = GridOf(view.GridControl)
        Dim r = grid.GetCellDisplayRectangle(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Tag Is column).Index, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, If(onButton, r.Right - 6, r.X + 6), r.Y + r.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {e})
        Next
    End Sub

    ' A key typed on a grid view while its grid has the focus: the key-down and character messages the grid gets.
    Public Sub TypeOnGrid(view As DevExpress.XtraGrid.Views.Grid.GridView, key As Char)
        Dim grid = GridOf(view.GridControl)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each m In {Message.Create(grid.Handle, &H100, New IntPtr(AscW(Char.ToUpper(key))), IntPtr.Zero), Message.Create(grid.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)}
            wndProc.Invoke(grid, {m})
        Next
    End Sub

    Private Function GridOf(c As Control) As DataGridView
        If TypeOf c Is DataGridView Then Return CType(c, DataGridView)
        Return c.Controls.Cast(Of Control)().Select(AddressOf GridOf).FirstOrDefault(Function(g) g IsNot Nothing)
    End Function

    ' The first control of the given type and name inside a window.
    Public Function Find(Of T As Control)(root As Control, name As String) As T
        If TypeOf root Is T AndAlso root.Name = name Then Return CType(root, T)
        For Each c As Control In root.Controls
            Dim found = Find(Of T)(c, name)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ' A click of the left mouse button on a control, put in the UI thread's message queue as the display sends it,
    ' and the queue then emptied (on the UI thread).
    Public Sub ClickOn(c As Control)
        Dim winforms = GetType(Control).Assembly
        Dim msg = winforms.GetType("System.Windows.Forms.Msg")
        Dim post = winforms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        For Each m In {&H201, &H202}
            post.Invoke(Nothing, {c.Handle, [Enum].ToObject(msg, m), New IntPtr(1), IntPtr.Zero})
        Next
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub
End Module
