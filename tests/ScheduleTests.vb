Imports System.Windows.Forms
Imports Xunit

Public Class ScheduleTests
    Inherits FormsTest

    ' Fills the schedular editor when it shows, sends, runs the check given, and closes it.
    Private Sub Edit(number As String, description As String, Optional check As Action = Nothing)
        ' The check runs after sending and before Cancel, while the editor's fields and log are
        ' still there.
        Dim editor = Forms.SchedularEditor
        WhenShown(editor, Sub()
                              editor.phoneno1_txt.Text = number
                              editor.message1_area.Text = "Team meeting"
                              editor.senderid1_txt.Text = "Demo"
                              editor.taskdescription1_txt.Text = description
                              editor.send_btn.PerformClick()
                              check?.Invoke()
                              editor.cancel_btn.PerformClick()
                          End Sub)
    End Sub

    Private Function OnScheduleTab() As Global.Demo.Demo
        Dim main = SignedIn()
        main.TabControl1.SelectedIndex = 2
        Return main
    End Function

    ''' <summary>
    ''' The schedule grid is picked through a content click on row 0, not the plain cell click that
    ''' the phonebook tests raise.
    ''' </summary>
    Private Shared Sub Pick(main As Global.Demo.Demo)
        Raise(main.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
    End Sub

    <Fact>
    Public Sub AddsAScheduleAndCountsItsCharacters()
        Dim main = OnScheduleTab()
        Dim editor = Forms.SchedularEditor
        Dim counted = "", monitor = ""
        Edit("60128888888", "Mon & Tue meeting", Sub()
                                                     Raise(editor.message1_area, "OnKeyUp", New KeyEventArgs(Keys.G))
                                                     counted = editor.countwords1_lbl.Text
                                                     monitor = editor.response_area.Text
                                                 End Sub)
        main.add_btn.PerformClick()
        ' "Team meeting" has 12 characters.
        Assert.Equal("12", counted)
        Assert.Contains("/pelnefen_scheduler.php?un=demo&pwd=secret&dstno=60128888888", monitor)
        Assert.Equal({"6|60128888888|Mon & Tue meeting"}, Rows(main.DataGridView1))
    End Sub

    <Fact>
    Public Sub UpdatesThePickedSchedule()
        Dim id = AddSchedule()
        Dim main = OnScheduleTab()
        Pick(main)
        Edit("60126666666", "Moved meeting")
        main.update_btn.PerformClick()
        ' The update keeps the picked id and replaces the number and description.
        Assert.Equal({id & "|60126666666|Moved meeting"}, Rows(main.DataGridView1))
    End Sub

    <Fact>
    Public Sub RemovesThePickedSchedule()
        AddSchedule()
        Dim main = OnScheduleTab()
        Pick(main)
        main.remove_btn.PerformClick()
        Assert.Empty(Rows(main.DataGridView1))
    End Sub

    <Fact>
    Public Sub ScheduleChangesAskForWhatIsMissing()
        AddSchedule()
        Dim main = OnScheduleTab()
        ' Update and remove with nothing picked each prompt. The empty description then stops the
        ' editor before any scheduler call, so only the pre-added row remains.
        main.update_btn.PerformClick()
        main.remove_btn.PerformClick()
        Dim monitor = ""
        Edit("60128888888", "", Sub() monitor = Forms.SchedularEditor.response_area.Text)
        main.add_btn.PerformClick()
        Assert.Equal({"Please select a schedule from the table", "Please select a schedule from the table", "Please task description"}, Messages)
        Assert.DoesNotContain("pelnefen_scheduler.php", monitor)
        Assert.Single(Rows(main.DataGridView1))
    End Sub

    <Fact>
    Public Sub SaysSoWhenTheGatewayCantBeReached()
        Dim main = OnScheduleTab()
        Dim failure = LoseTheGateway()
        Dim monitor = ""
        Edit("60128888888", "Monday meeting", Sub() monitor = Forms.SchedularEditor.response_area.Text)
        main.add_btn.PerformClick()
        ' day is the last parameter of the scheduler URL, and the failure is logged right after
        ' it.
        Assert.Contains("&day=1" & vbLf & failure & vbLf, monitor)
        ' After the editor closes, the main window reloads the schedule list, which fails in the
        ' same way.
        Assert.Contains("/api_list_of_schedule.php?un=demo&pwd=secret" & vbLf & failure & vbLf, main.response_area.Text)
    End Sub
End Class
