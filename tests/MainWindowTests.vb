Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class MainWindowTests
    Inherits FormsTest

    ''' <summary>
    ''' Gives the Enabled flag of each tab page in order. The tests treat index 0 as the account
    ''' tab, 1 as the send tab, 2 as schedules, 3 as balance and 4 as the verification send.
    ''' </summary>
    Private Shared Function Tabs(main As Global.Demo.Demo) As Boolean()
        Return main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Enabled).ToArray()
    End Function

    ''' <summary>
    ''' Fills the send tab with a fixed message and sender ID, so the outbox lines can be matched
    ''' exactly. The recipient type must be one of the combo's items: "Phone Number", "Name" or
    ''' "Phonebook".
    ''' </summary>
    Private Shared Sub Compose(main As Global.Demo.Demo, recipientType As String, recipient As String)
        main.TabControl1.SelectedIndex = 1
        main.recipient1_cmb.SelectedItem = recipientType
        main.phoneno1_txt.Text = recipient
        main.message1_area.Text = "Hello there"
        main.senderid1_txt.Text = "Demo"
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithOnlyTheAccountTabEnabled()
        ' Calls the application framework's protected OnCreateMainForm through reflection and then
        ' reads MainForm, without running the message loop. The Same check shows that the startup
        ' form is the default instance that the other tests use.
        Dim app = Global.Demo.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Global.Demo.Demo)
        Assert.Same(Forms.Demo, main)
        main.Show()
        Assert.Equal("pelneFen VB.net Demo", main.Text)
        Assert.Equal({True, False, False, False, False}, Tabs(main))
    End Sub

    <Fact>
    Public Sub SetEnablesTheTabsAndFillsTheScheduleTable()
        Dim id = AddSchedule()
        Dim main = SignedIn()
        Assert.Equal({True, True, True, True, True}, Tabs(main))
        Assert.Equal({id & "|60129999999|Weekly call"}, Rows(main.DataGridView1))
    End Sub

    <Fact>
    Public Sub SetWithAnInvalidCredentialSaysSoAndKeepsTheTabsDisabled()
        Dim main = Forms.Demo
        main.Show()
        main.username_txt.Text = "demo"
        main.set_btn.PerformClick()
        Assert.Equal({"Invalid pelneFen credential inserted."}, Messages)
        Assert.Equal({True, False, False, False, False}, Tabs(main))
    End Sub

    <Fact>
    Public Sub ResetClearsTheAccountAndDisablesTheTabs()
        Dim main = SignedIn()
        main.reset_btn.PerformClick()
        ' The two boxes are joined so that one assert checks that both are empty.
        Assert.Equal("", main.username_txt.Text & main.password_txt.Text)
        Assert.Equal({True, False, False, False, False}, Tabs(main))
    End Sub

    <Fact>
    Public Sub SendsAnSmsToAPhoneNumber()
        Dim main = SignedIn()
        Compose(main, "Phone Number", "60127777777")
        main.send_btn.PerformClick()
        ' response_area logs each URL the program calls, which shows that the typed number went as
        ' dstno.
        Assert.Contains("/pelnefen_send.php?un=demo&pwd=secret&dstno=60127777777", main.response_area.Text)
        Assert.Equal("OUTBOX|Demo|60127777777|1|Hello there", Outbox())
        Assert.Equal(99, Credit())
    End Sub

    <Fact>
    Public Sub SendsAnSmsToEveryContactOfAName()
        Dim main = SignedIn()
        Compose(main, "Name", "Ali")
        main.send_btn.PerformClick()
        Assert.Contains("/api_send_sms_by_name.php?un=demo&pwd=secret&name=Ali", main.response_area.Text)
        Assert.Equal({"OUTBOX|Demo|60121111111|1|Hello there", "OUTBOX|Demo|60123333333|1|Hello there"}, {Outbox(), Outbox()})
    End Sub

    <Fact>
    Public Sub SendsAnSmsToAContactPickedFromThePhonebookAndThenOnlyToTheNumberTyped()
        Dim main = SignedIn()
        Compose(main, "Phonebook", "")
        Dim book = Forms.Phonebook
        ' The step is registered before the click that opens the phonebook, because the timer
        ' hands it to the dialog once the dialog is visible. DataGridView2 is the contact grid,
        ' and row 1 is Siti.
        WhenShown(book, Sub()
                            Raise(book.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                            book.set_btn.PerformClick()
                        End Sub)
        main.phonebook1_btn.PerformClick()
        main.send_btn.PerformClick()
        Assert.Contains("/api_send_sms_by_name.php?un=demo&pwd=secret&name=Siti", main.response_area.Text)
        Assert.Equal("OUTBOX|Demo|60122222222|1|Hello there", Outbox())
        ' After a phonebook pick, switching back to a typed number must send only to that number.
        ' Two single sends leave 100 - 2 = 98.
        Compose(main, "Phone Number", "60127777777")
        main.send_btn.PerformClick()
        Assert.Equal("OUTBOX|Demo|60127777777|1|Hello there", Outbox())
        Assert.Equal(98, Credit())
    End Sub

    <Fact>
    Public Sub SendAsksForWhatIsMissingAndSendsNothingWithoutIt()
        Dim main = SignedIn()
        ' Each send below lacks one thing: the message, the sender ID, the number, a phonebook
        ' pick, and then the verification tab's message. Each gives its own prompt in that order.
        Compose(main, "Phone Number", "60127777777")
        main.message1_area.Text = ""
        main.send_btn.PerformClick()
        Compose(main, "Phone Number", "60127777777")
        main.senderid1_txt.Text = ""
        main.send_btn.PerformClick()
        Compose(main, "Phone Number", "")
        main.send_btn.PerformClick()
        Compose(main, "Phonebook", "")
        main.send_btn.PerformClick()
        main.TabControl1.SelectedIndex = 4
        main.recipient2_cmb.SelectedItem = "Phone Number"
        main.phoneno2_txt.Text = "60127777777"
        main.message2_area.Text = ""
        main.send2_btn.PerformClick()
        Assert.Equal({"Please insert message", "Please insert sender ID", "Please insert recipient phone number",
                      "Please select recipient from phonebook", "Please insert message"}, Messages)
        Assert.DoesNotContain("pelnefen_send.php", main.response_area.Text)
        Assert.Equal(100, Credit())
    End Sub

    <Fact>
    Public Sub SaysSoWhenTheGatewayCantBeReached()
        Dim main = SignedIn()
        ' From here on every web call fails with the same WebException message, which later
        ' asserts match.
        Dim failure = LoseTheGateway()
        main.TabControl1.SelectedIndex = 3
        main.checkbalance_btn.PerformClick()
        ' The balance failure goes to the log as URL, error and newline, and not to a message box.
        Assert.Contains("/pelnefen_balance.php?un=demo&pwd=secret" & vbLf & failure & vbLf, main.response_area.Text)
        main.TabControl1.SelectedIndex = 0
        ' Signing in again meets the failure, which shows as the only message box, and the tabs
        ' stay disabled.
        main.reset_btn.PerformClick()
        SignedIn()
        Assert.Equal({failure}, Messages)
        Assert.Equal({True, False, False, False, False}, Tabs(main))
    End Sub

    <Fact>
    Public Sub CountsTheMessagesCharacters()
        Dim main = SignedIn()
        main.TabControl1.SelectedIndex = 1
        main.message1_area.Text = "Hello"
        ' The count is read after a key-up is raised on the box; "Hello" has 5 characters.
        Raise(main.message1_area, "OnKeyUp", New KeyEventArgs(Keys.O))
        Assert.Equal("5", main.countwords1_lbl.Text)
    End Sub

    <Fact>
    Public Sub ChecksTheBalance()
        Dim main = SignedIn()
        main.TabControl1.SelectedIndex = 3
        main.checkbalance_btn.PerformClick()
        ' The balance page answers with the bare credit, which is logged under its URL.
        Assert.Contains("/pelnefen_balance.php?un=demo&pwd=secret" & vbLf & "100" & vbLf, main.response_area.Text)
    End Sub

    <Fact>
    Public Sub SendsAVerificationCodeToAPhonebookGroup()
        Dim main = SignedIn()
        main.TabControl1.SelectedIndex = 4
        main.recipient2_cmb.SelectedItem = "Phonebook"
        main.message2_area.Text = "Your code is number"
        main.senderid2_txt.Text = "Demo"
        Dim book = Forms.Phonebook
        WhenShown(book, Sub()
                            ' DataGridView1 is the group grid, and row 1 is group 2, Office. Its
                            ' contacts are numbers 3 and 4.
                            Raise(book.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                            book.set_btn.PerformClick()
                        End Sub)
        main.phonebook2_btn.PerformClick()
        main.send2_btn.PerformClick()
        Assert.Contains("/api_send_sms_by_group.php?un=demo&pwd=secret&groupid=2", main.response_area.Text)
        Dim sent = {Outbox(), Outbox()}
        ' The code is taken from the first line and must be the same in the second, so one send
        ' carries one code to every member.
        Dim code = Regex.Match(sent(0), "^OUTBOX\|Demo\|60123333333\|1\|Your code is (\d+)$").Groups(1).Value
        Assert.InRange(CInt(code), 1, 100000)
        Assert.Equal("OUTBOX|Demo|60124444444|1|Your code is " & code, sent(1))
    End Sub
End Class
