Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts the gateway stand-in from stubs/ on a free port, points the program's web calls at it
' through the proxy setting, and drives the program's forms, their default instances, on the test's thread.
' A timer on that thread closes each message box, keeping its text, and hands each dialog that shows to the
' step that the test gave for it.
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly Forms As Global.Demo.My.MyProject.MyForms = Global.Demo.My.MyProject.Forms
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly gateway As Process
    Private ReadOnly steps As New Dictionary(Of Form, Action)
    Private failure As Exception
    Private WithEvents ticker As New Timer With {.Interval = 50}

    Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim stub = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gateway.exe")
        gateway = Process.Start(New ProcessStartInfo("mono", """" & stub & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        gateway.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
        ticker.Start()
    End Sub

    ' The main window as the program shows it, with the stand-in's account set.
    Protected Function SignedIn() As Global.Demo.Demo
        Dim main = Forms.Demo
        main.Show()
        main.username_txt.Text = "demo"
        main.password_txt.Text = "secret"
        main.set_btn.PerformClick()
        Return main
    End Function

    ' Calls the stand-in as the program would.
    Protected Shared Function Ask(pathAndQuery As String) As String
        Return New WebClient().DownloadString("http://www.pelnefen.com.my/" & pathAndQuery)
    End Function

    Protected Shared Function Credit() As Integer
        Return CInt(Ask("pelnefen_balance.php?un=demo&pwd=secret"))
    End Function

    Protected Shared Function AddSchedule() As String
        Return Ask("pelnefen_scheduler.php?un=demo&pwd=secret&dstno=60129999999&msg=Call%20home&det=Weekly%20call&tr=Weekly" &
                   "&type=1&sendid=Demo&date=2026-12-20&hour=09&min=00&week=1&month=1&day=1")
    End Function

    ' Points the program's web calls at a port on this machine where nothing listens, and returns the error that a call meets.
    Protected Shared Function LoseTheGateway() As String
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", 1)
        Return Assert.Throws(Of WebException)(Function() Ask("pelnefen_balance.php")).Message
    End Function

    ' The next message in the stand-in's outbox.
    Protected Function Outbox() As String
        Dim line = gateway.StandardOutput.ReadLineAsync()
        Assert.True(line.Wait(5000), "nothing reached the outbox")
        Return line.Result
    End Function

    ' Each row of a grid, its cells joined by "|".
    Protected Shared Function Rows(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow) _
                   .Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    ' Raises a control's event as a user's click or key would.
    Protected Shared Sub Raise(control As Control, handler As String, e As EventArgs)
        control.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Protected Sub WhenShown(dialog As Form, stepAction As Action)
        steps(dialog) = stepAction
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)))
                form.Close()
            ElseIf form.Visible AndAlso steps.ContainsKey(form) Then
                Dim stepAction = steps(form)
                steps.Remove(form)
                form.BeginInvoke(New Action(Sub()
                                                Try
                                                    stepAction()
                                                Catch ex As Exception
                                                    failure = ex
                                                    form.Close()
                                                End Try
                                            End Sub))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
        Forms.Demo = Nothing
        Forms.Phonebook = Nothing
        Forms.GroupEditor = Nothing
        Forms.SchedularEditor = Nothing
        gateway.Kill()
        If failure IsNot Nothing Then Throw New Exception("A dialog's step failed", failure)
    End Sub
End Class
