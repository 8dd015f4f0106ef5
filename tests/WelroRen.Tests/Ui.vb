Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms the way the program does: on one thread with a message loop, so that
''' VB's default form instances (MDIprincipal, FrmBalcao ...) are the same for every test. Message
''' boxes that a handler shows are answered with OK and their text is kept in Messages.
''' </summary>
Public Module Ui
    Private host As Form
    Public ReadOnly Messages As New List(Of String)

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                Dim watch As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler watch.Tick, AddressOf CloseMessageBoxes
                                watch.Start()
                                host.CreateControl()
                                Dim h = host.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs an action on the forms' thread and waits for it.</summary>
    Public Sub Run(action As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim done = host.BeginInvoke(Sub()
                                        Try
                                            action()
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                    End Sub)
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the forms' thread is blocked")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Raises a control's Click as a user's click does.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets queued window messages and timers run for a while.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Module

''' <summary>
''' Tests run in the run folder that test.sh lays out (WELROREN_RUN), where the program finds the
''' files it reads at fixed paths; the console runner starts them in the assembly's folder.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("WELROREN_RUN")
    End Sub
End Class
