Imports System.Reflection
Imports System.Threading

''' <summary>
''' One UI thread with a message loop, as the program has; tests act on forms through it and
''' answer modal dialogs (message boxes, ShowDialog) the way a user would, by clicking them.
''' </summary>
Public Module Ui
    Private marshal As Control

    Public Sub Start()
        If marshal IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                marshal = New Control()
                                marshal.CreateControl()
                                Dim h = marshal.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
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
        marshal.BeginInvoke(a)
    End Sub

    ''' <summary>Waits for an open form that fits, up to 20 seconds.</summary>
    Public Function WaitFor(fits As Func(Of Form, Boolean), Optional what As String = "form") As Form
        Dim until = DateTime.Now.AddSeconds(20)
        Do
            Dim f = Run(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso fits(x)))
            If f IsNot Nothing Then Return f
            Thread.Sleep(100)
        Loop While DateTime.Now < until
        Throw New TimeoutException("no " & what & " opened")
    End Function

    ''' <summary>Waits for a message box, returns its text and presses the button with that text.</summary>
    Public Function AnswerMessage(Optional button As String = "OK") As String
        Dim box = WaitFor(Function(f) f.GetType().Name = "MessageBoxForm", "message box")
        Return Run(Function()
                       Dim text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                       Dim b = box.Controls.OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = button)
                       b.PerformClick()
                       Return text
                   End Function)
    End Function
End Module
