Imports System.Reflection
Imports System.Threading

''' <summary>
''' One UI thread with a message loop, as the program has; tests act on forms through it and
''' answer modal dialogs (message boxes, ShowDialog) the way a user would, by clicking them.
''' </summary>
Public Module Ui
    Private marshal As Control
    Private uiThread As Thread

    ''' <summary>Exceptions raised on the UI thread, recorded rather than ending its loop.</summary>
    Public ReadOnly Errors As New List(Of Exception)

    Public Sub Start()
        If marshal IsNot Nothing Then Return
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(s, e)
                                                     Errors.Add(e.Exception)
                                                     Console.Error.WriteLine(e.Exception)
                                                 End Sub
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  marshal = New Control()
                                  marshal.CreateControl()
                                  Dim h = marshal.Handle
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Disposes every form (no closing questions) and ends the UI thread's loop.</summary>
    Public Sub [Stop]()
        If marshal Is Nothing Then Return
        Post(Sub()
                 For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                     f.Dispose()
                 Next
                 Application.ExitThread()
             End Sub)
        uiThread.Join(10000)
    End Sub

    ''' <summary>Closes dialogs a failed test left open, so the next test starts from the main window.</summary>
    Public Sub CloseDialogs()
        If marshal Is Nothing Then Return
        For attempt = 1 To 5
            Dim left = Run(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).Reverse().ToList())
            If left.Count = 0 Then Return
            Post(Sub() left.ForEach(Sub(f) f.Close()))
            Thread.Sleep(300)
        Next
    End Sub

    ''' <summary>Runs f on the UI thread and waits for it.</summary>
    Public Function Run(Of T)(f As Func(Of T)) As T
        Return DirectCast(marshal.Invoke(f), T)
    End Function

    Public Sub Run(a As Action)
        marshal.Invoke(a)
    End Sub

    ''' <summary>Starts a on the UI thread without waiting (for what opens a modal dialog).</summary>
    Public Sub Post(a As Action)
        marshal.BeginInvoke(Sub()
                                Try
                                    a()
                                Catch ex As Exception
                                    Errors.Add(ex)
                                    Console.Error.WriteLine(ex)
                                End Try
                            End Sub)
    End Sub

    ''' <summary>Waits for an open form that fits, up to 60 seconds (a cold machine is slow).</summary>
    Public Function WaitFor(fits As Func(Of Form, Boolean), Optional what As String = "form") As Form
        Dim until = DateTime.Now.AddSeconds(60)
        Do
            Dim f = Run(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso fits(x)))
            If f IsNot Nothing Then Return f
            Thread.Sleep(100)
        Loop While DateTime.Now < until
        Throw New TimeoutException("no " & what & " opened")
    End Function

    ''' <summary>Waits for an open form of type T.</summary>
    Public Function WaitFor(Of T As Form)() As T
        Return DirectCast(WaitFor(Function(f) TypeOf f Is T, GetType(T).Name), T)
    End Function

    ''' <summary>Clicks a menu element of the form's accordion (its group must be expanded), without waiting.</summary>
    Public Sub ClickElement(owner As Form, element As Object)
        Dim row = Run(Function() AllControls(owner).OfType(Of Button)().First(Function(b) b.Tag Is element))
        Post(Sub() row.PerformClick())
    End Sub

    ''' <summary>Clicks a grid cell as a user does (CellClick, CellContentClick, then CellMouseClick), without waiting; the handle is set once the click's handlers have returned.</summary>
    Public Function ClickCell(grid As DataGridView, col As Integer, row As Integer) As WaitHandle
        Dim done As New ManualResetEvent(False)
        Post(Sub()
                 Try
                     ' A click closes a row menu left open by an earlier one, so that it opens anew (Opening) for this row.
                     Dim owner = grid.FindForm()
                     For Each menu In owner.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) GetType(ContextMenuStrip).IsAssignableFrom(x.FieldType)).Select(Function(x) TryCast(x.GetValue(owner), ContextMenuStrip))
                         If menu IsNot Nothing AndAlso menu.Visible Then menu.Close()
                     Next
                     grid.CurrentCell = grid.Rows(row).Cells(col)
                     Dim e As New DataGridViewCellEventArgs(col, row)
                     For Each m In {"OnCellClick", "OnCellContentClick"}
                         GetType(DataGridView).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {e})
                     Next
                     GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(col, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                 Finally
                     done.Set()
                 End Try
             End Sub)
        Return done
    End Function

    ''' <summary>A user's click on a control, raised as the control raises it, also on a form that is not shown (where PerformClick does nothing).</summary>
    Public Sub RaiseClick(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>A user's edit of a grid cell: the value typed, then CellEndEdit as the grid raises it.</summary>
    Public Sub EditCell(grid As DataGridView, row As Integer, col As Integer, value As String)
        Run(Sub()
                grid.Rows(row).Cells(col).Value = value
                GetType(DataGridView).GetMethod("OnCellEndEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
            End Sub)
    End Sub

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Waits for a message box, returns its text, presses the button with that text and waits until the box is gone.</summary>
    Public Function AnswerMessage(Optional button As String = "OK") As String
        Dim box = WaitFor(Function(f) f.GetType().Name = "MessageBoxForm", "message box")
        Dim answered = Run(Function()
                               Dim text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                               Dim b = box.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = button)
                               If b Is Nothing Then Throw New InvalidOperationException("no " & button & " button on: " & text)
                               b.PerformClick()
                               Return text
                           End Function)
        ' The code that showed the box goes on (e.g. clears its form) once the box's modal loop has ended, not when it is hidden
        ' (Mono runs calls from here inside that loop until then): wait for that.
        Do While Run(Function() box.Visible OrElse box.Modal) : Thread.Sleep(20) : Loop
        Return answered
    End Function

    ''' <summary>Closes a form shown with ShowDialog and waits until that ShowDialog has returned, so the form can be shown again.</summary>
    Public Sub CloseDialog(f As Form)
        Run(Sub() f.Close())
        WaitUntil(Function() Not Run(Function() f.Modal))
    End Sub

    ''' <summary>Waits for the print preview, returns its page line ("Pages: n" or the error), then closes it as CloseDialog does.</summary>
    Public Function ClosePreview() As String
        Dim p = WaitFor(Of frm_Repot_Print_Preview)()
        Dim info = Run(Function() AllControls(p).OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Name = "PageInfo").Text)
        CloseDialog(p)
        Return info
    End Function

    ''' <summary>Waits until cond holds, up to the seconds given; the caller's own assertion tells if it never did.</summary>
    Public Sub WaitUntil(cond As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until cond() OrElse DateTime.Now > until
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Answers an open file dialog with the file, as a user types its name and clicks Open.</summary>
    Public Sub PickFile(file As String)
        Dim dlg = WaitFor(Function(x) x.GetType().Name = "DialogForm", "file dialog")
        ' The file's folder is opened first, as Mono refuses a pick while the dialog shows a folder that is gone (a stale last folder).
        For Each typed In {IO.Path.GetDirectoryName(file), file}
            ' Mono's file view makes picture thumbnails on a thread that calls the UI thread under a lock
            ' that changing the folder or closing the dialog waits for: stop it and let a call under way end first.
            Run(Sub()
                    Dim view = AllControls(dlg).First(Function(c) c.GetType().Name = "MWFFileView")
                    Dim creator = view.GetType().GetField("thumbCreator", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(view)
                    If creator IsNot Nothing Then creator.GetType().GetField("stopped", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(creator, True)
                End Sub)
            Threading.Thread.Sleep(300)
            Run(Sub()
                    AllControls(dlg).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = typed
                    AllControls(dlg).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                End Sub)
        Next
        Do While Run(Function() dlg.Visible)
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>A print document's first page as its PrintPage handler draws it, on a white A4 bitmap of one pixel per page unit (a preview needs a printer, and there is none here).</summary>
    Public Function DrawPage(doc As Printing.PrintDocument) As Bitmap
        Dim page As New Bitmap(827, 1169)
        Run(Sub()
                Using g = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    GetType(Printing.PrintDocument).GetMethod("OnPrintPage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(doc, {New Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Nothing)})
                End Using
            End Sub)
        Return page
    End Function

    ''' <summary>The y of each horizontal rule drawn unbroken from x0 to x1 on a page, top down.</summary>
    Public Function Rules(page As Bitmap, x0 As Integer, x1 As Integer) As List(Of Integer)
        Dim full = Function(y As Integer) Enumerable.Range(x0, x1 - x0 + 1).All(Function(x) page.GetPixel(x, y).GetBrightness() < 0.5)
        Return Enumerable.Range(1, page.Height - 1).Where(Function(y) full(y) AndAlso Not full(y - 1)).ToList()
    End Function

    ''' <summary>Whether anything is drawn inside the rectangle of a page.</summary>
    Public Function Inked(page As Bitmap, r As Rectangle) As Boolean
        Return Enumerable.Range(r.Top, r.Height).Any(Function(y) Enumerable.Range(r.Left, r.Width).Any(Function(x) page.GetPixel(x, y).GetBrightness() < 0.5))
    End Function
End Module
