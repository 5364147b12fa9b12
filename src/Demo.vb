Imports System.Net
Imports System.Security.Cryptography

Public Class Demo
    ''' <summary>
    ''' Holds the username after Uri.EscapeDataString, so every later URL can append it directly
    ''' without escaping it again.
    ''' </summary>
    Dim username As String = ""
    Dim password As String = ""
    ''' <summary>
    ''' The three schedule lists are filled in parallel by setScheduleTable: entry N of each list
    ''' belongs to the same schedule record and becomes row N of DataGridView1.
    ''' </summary>
    Dim scheduleid_list As New ArrayList
    Dim schedulename_list As New ArrayList
    Dim scheduledesc_list As New ArrayList
    ''' <summary>
    ''' One WebClient is shared by every request in the form, and result holds the most recent
    ''' response body or WebException message.
    ''' </summary>
    Dim webClient As New WebClient
    Dim result As String

    ''' <summary>
    ''' Nothing in this class assigns these two fields. They are only read by the send handlers. In
    ''' VB an unassigned (Nothing) string compares equal to "", so they count as empty until set
    ''' from outside.
    ''' </summary>
    Public groupid_phonebook As String
    Public contactname_phonebook As String

    Private Sub Demo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Changing SelectedIndex from -1 to 0 raises SelectedIndexChanged, so the recipient
        ' handlers set the label, text box and phonebook button to match the first item before the
        ' form is shown.
        recipient1_cmb.SelectedIndex = 0
        messagetype1_cmb.SelectedIndex = 0
        recipient2_cmb.SelectedIndex = 0
        messagetype2_cmb.SelectedIndex = 0
        ' Tab pages 1 to 4 stay disabled until set_btn gets a balance response that is not the
        ' missing-parameter error.
        TabControl1.TabPages(1).Enabled = False
        TabControl1.TabPages(2).Enabled = False
        TabControl1.TabPages(3).Enabled = False
        TabControl1.TabPages(4).Enabled = False

        DataGridView1.ColumnCount = 3
        DataGridView1.Columns(0).Name = "Schedule ID"
        DataGridView1.Columns(1).Name = "Schedule Name"
        DataGridView1.Columns(2).Name = "Schedule Description"
    End Sub

    ''' <summary>
    ''' Downloads the schedule list, logs the request and reply to response_area, then parses the
    ''' reply into the three lists and the grid. A WebException message is parsed like a reply; it
    ''' usually contains no "|v|", so the table ends up empty.
    ''' </summary>
    Private Sub setScheduleTable(url As String)
        scheduleid_list.Clear()
        schedulename_list.Clear()
        scheduledesc_list.Clear()
        ' The old rows and lists are cleared first, so a failed or empty reply leaves an empty
        ' table rather than stale rows.
        DataGridView1.Rows.Clear()
        Try
            result = webClient.DownloadString(url)
        Catch ex As WebException
            result = ex.Message
        End Try
        response_area.AppendText("----- Command Breaker -----" + vbLf)
        response_area.AppendText(url + vbLf)
        response_area.AppendText(result + vbLf)
        ' Moving the caret to the end and scrolling keeps the newest log entry in view.
        response_area.SelectionStart = response_area.Text.Length()
        response_area.ScrollToCaret()

        Dim index As Integer = -1
        Dim res As String = result
        Dim j As Integer = 0
        ' Step 0 makes this loop endless; the only way out is the Exit For when the remaining text
        ' has no "|v|" left.
        For j = 0 To 1 Step 0
            ' Each record is ten "|v|"-terminated fields followed by a field ended by "||". Only
            ' the first three fields (id, name, description) are kept. For example,
            ' "1|v|A|v|B|v|x1|v|...|v|x7|v|end||" adds "1", "A" and "B", skips x1 to x7, then
            ' drops "end||" so the next pass starts at the next record.
            index = res.IndexOf("|v|")
            If index > -1 Then
                scheduleid_list.Add(res.Substring(0, index))
                res = res.Remove(0, index + 3)
                index = res.IndexOf("|v|")

                If index > -1 Then
                    schedulename_list.Add(res.Substring(0, index))
                    res = res.Remove(0, index + 3)
                    index = res.IndexOf("|v|")

                    If index > -1 Then
                        scheduledesc_list.Add(res.Substring(0, index))
                        res = res.Remove(0, index + 3)
                        index = res.IndexOf("|v|")

                        ' These seven nested steps each discard one field and its three-character
                        ' separator without storing it.
                        If index > -1 Then
                            res = res.Remove(0, index + 3)
                            index = res.IndexOf("|v|")

                            If index > -1 Then
                                res = res.Remove(0, index + 3)
                                index = res.IndexOf("|v|")

                                If index > -1 Then
                                    res = res.Remove(0, index + 3)
                                    index = res.IndexOf("|v|")

                                    If index > -1 Then
                                        res = res.Remove(0, index + 3)
                                        index = res.IndexOf("|v|")

                                        If index > -1 Then
                                            res = res.Remove(0, index + 3)
                                            index = res.IndexOf("|v|")

                                            If index > -1 Then
                                                res = res.Remove(0, index + 3)
                                                index = res.IndexOf("|v|")

                                                If index > -1 Then
                                                    res = res.Remove(0, index + 3)
                                                    ' The record terminator is "||", which is two
                                                    ' characters, hence index + 2 below. It cannot match
                                                    ' inside "|v|".
                                                    index = res.IndexOf("||")

                                                    If index > -1 Then
                                                        res = res.Remove(0, index + 2)
                                                        index = -1
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Reached when no "|v|" remains, including trailing text after the last record or
                ' a reply with no records at all.
                Exit For
            End If

        Next

        ' Rows are built by position, so row z takes entry z from each of the three lists.
        Dim z As Integer = 0
        For Each row As String In scheduleid_list
            Dim data(2) As String
            data(0) = scheduleid_list.Item(z)
            data(1) = schedulename_list.Item(z)
            data(2) = scheduledesc_list.Item(z)
            DataGridView1.Rows.Add(data)
            z = z + 1
        Next

        ' Clearing the selection means no row looks chosen, but schedular_id is only set by
        ' clicking a cell.
        DataGridView1.ClearSelection()

    End Sub

    ''' <summary>
    ''' Only the text boxes and tab pages are reset. The escaped username and password fields keep
    ''' their last values.
    ''' </summary>
    Private Sub reset_btn_Click(sender As Object, e As EventArgs) Handles reset_btn.Click
        username_txt.Text = ""
        password_txt.Text = ""
        TabControl1.TabPages(1).Enabled = False
        TabControl1.TabPages(2).Enabled = False
        TabControl1.TabPages(3).Enabled = False
        TabControl1.TabPages(4).Enabled = False

    End Sub

    Private Sub set_btn_Click(sender As Object, e As EventArgs) Handles set_btn.Click
        ' Values are trimmed and escaped once here and stored, so every later request reuses these
        ' exact strings.
        username = Uri.EscapeDataString(username_txt.Text.Trim)
        password = Uri.EscapeDataString(password_txt.Text.Trim)
        ' Login is checked by asking for the account balance. A WebException shows its message and
        ' returns, leaving the tab pages as they were.
        Try
            result = webClient.DownloadString("http://www.pelnefen.com.my/pelnefen_balance.php?un=" + username + "&pwd=" + password + "")
        Catch ex As WebException
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Only this exact reply counts as a failed login. Any other text, including other error
        ' codes, enables the tabs and loads the schedule table.
        If result = "-1008 = MISSING PARAMETER" Then
            MsgBox("Invalid pelneFen credential inserted.")
            TabControl1.TabPages(1).Enabled = False
            TabControl1.TabPages(2).Enabled = False
            TabControl1.TabPages(3).Enabled = False
            TabControl1.TabPages(4).Enabled = False
        Else
            TabControl1.TabPages(1).Enabled = True
            TabControl1.TabPages(2).Enabled = True
            TabControl1.TabPages(3).Enabled = True
            TabControl1.TabPages(4).Enabled = True
            setScheduleTable("http://www.pelnefen.com.my/api_list_of_schedule.php?un=" + username + "&pwd=" + password + "")
        End If
    End Sub

    Private Sub message1_area_KeyUP(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles message1_area.KeyUp
        ' TextLength counts characters, not words. The Integer is converted implicitly to the
        ' label text.
        countwords1_lbl.Text = message1_area.TextLength
    End Sub

    Private Sub recipient1_cmb_IndexChanged(sender As Object, e As EventArgs) Handles recipient1_cmb.SelectedIndexChanged
        ' The item texts must match the combo box entries exactly; an item matching none of the
        ' three leaves the controls unchanged.
        If recipient1_cmb.SelectedItem.ToString = "Name" Then
            recipient_lbl.Text = "Recipient name"
            phonebook1_btn.Enabled = False
            phoneno1_txt.Enabled = True
        End If

        If recipient1_cmb.SelectedItem.ToString = "Phone Number" Then
            recipient_lbl.Text = "Recipient phone number"

            phonebook1_btn.Enabled = False
            phoneno1_txt.Enabled = True
        End If

        If recipient1_cmb.SelectedItem.ToString = "Phonebook" Then
            recipient_lbl.Text = "Phonebook"
            phonebook1_btn.Enabled = True
            phoneno1_txt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' These four fields are shared by send_btn_Click and send2_btn_Click. Each handler overwrites
    ''' them before building its URLs.
    ''' </summary>
    Dim recipient1 As String = ""
    Dim message1 As String = ""
    Dim senderid1 As String = ""
    Dim type1 As String = ""

    Private Sub send_btn_Click(sender As Object, e As EventArgs) Handles send_btn.Click
        ' Only this exact item text selects type 1; any other selection sends type 2.
        If messagetype1_cmb.SelectedItem.ToString = "1 - ASCII (English, Bahasa Melayu, etc)" Then
            type1 = "1"
        Else
            type1 = "2"
        End If

        message1 = Uri.EscapeDataString(message1_area.Text.Trim)
        ' The emptiness check happens after trimming and escaping, so a message of only spaces is
        ' rejected.
        If message1 = "" Then
            MsgBox("Please insert message")
            Exit Sub
        End If

        senderid1 = Uri.EscapeDataString(senderid1_txt.Text.Trim)
        If senderid1 = "" Then
            MsgBox("Please insert sender ID")
            Exit Sub
        End If

        ' A phonebook send needs at least one of the group id or contact name. If both are set,
        ' two requests are sent: one by group and one by name.
        If (recipient1_cmb.SelectedItem.ToString = "Phonebook" And groupid_phonebook = "" And contactname_phonebook = "") Then
            MsgBox("Please select recipient from phonebook")
        ElseIf recipient1_cmb.SelectedItem.ToString = "Phonebook" Then
            If groupid_phonebook <> "" Then
                ' Unlike the typed recipient below, the phonebook values are inserted without
                ' escaping.
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_group.php?un=" + username + "&pwd=" + password + "&groupid=" + groupid_phonebook + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If

            If contactname_phonebook <> "" Then
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_name.php?un=" + username + "&pwd=" + password + "&name=" + contactname_phonebook + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If

        ' In "Name" mode the phone number text box holds the contact name. It is checked before
        ' trimming, so a value of only spaces passes and is sent empty.
        If recipient1_cmb.SelectedItem.ToString = "Name" Then
            If phoneno1_txt.Text = "" Then
                MsgBox("Please insert recipient contact name")
            Else
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_name.php?un=" + username + "&pwd=" + password + "&name=" + Uri.EscapeDataString(phoneno1_txt.Text.Trim) + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If

        If recipient1_cmb.SelectedItem.ToString = "Phone Number" Then
            If phoneno1_txt.Text = "" Then
                MsgBox("Please insert recipient phone number")
            Else
                setResponse("http://www.pelnefen.com.my/pelnefen_send.php?un=" + username + "&pwd=" + password + "&dstno=" + Uri.EscapeDataString(phoneno1_txt.Text.Trim) + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If

    End Sub

    Private Sub phonebook1_btn_Click(sender As Object, e As EventArgs) Handles phonebook1_btn.Click
        ' The escaped credentials are passed on, and ShowDialog blocks until the phonebook form
        ' closes.
        Phonebook.username = username
        Phonebook.password = password
        Phonebook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends a request and appends the URL and reply to response_area. A WebException is caught and
    ''' its message logged as the reply, so a failed request never stops the calling handler.
    ''' </summary>
    Private Sub setResponse(url As String)
        Try
            result = webClient.DownloadString(url)
        Catch ex As WebException
            result = ex.Message
        End Try
        response_area.AppendText("----- Command Breaker -----" + vbLf)
        response_area.AppendText(url + vbLf)
        response_area.AppendText(result + vbLf)
        response_area.SelectionStart = response_area.Text.Length()
        response_area.ScrollToCaret()
    End Sub

    Private Sub checkbalance_btn_Click(sender As Object, e As EventArgs) Handles checkbalance_btn.Click

        ' Uses the same balance URL as the login check, but here only shows the result.
        setResponse("http://www.pelnefen.com.my/pelnefen_balance.php?un=" + username + "&pwd=" + password + "")

    End Sub

    Private Sub recipient2_cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles recipient2_cmb.SelectedIndexChanged
        If recipient2_cmb.SelectedItem.ToString = "Name" Then
            recipient2_lbl.Text = "Recipient name"
            phonebook2_btn.Enabled = False
            phoneno2_txt.Enabled = True
        End If

        If recipient2_cmb.SelectedItem.ToString = "Phone Number" Then
            recipient2_lbl.Text = "Recipient phone number"

            phonebook2_btn.Enabled = False
            phoneno2_txt.Enabled = True
        End If

        If recipient2_cmb.SelectedItem.ToString = "Phonebook" Then
            recipient2_lbl.Text = "Phonebook"
            phonebook2_btn.Enabled = True
            phoneno2_txt.Enabled = False
        End If
    End Sub

    Private Sub phonebook2_btn_Click(sender As Object, e As EventArgs) Handles phonebook2_btn.Click
        Phonebook.username = username
        Phonebook.password = password
        Phonebook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turns four random bytes into an unsigned 32-bit value and maps it to 1 through 100000. For
    ''' example, 123456789 Mod 100000 is 56789, which returns 56790.
    ''' </summary>
    Private Function verificationCode() As Integer
        Dim bytes(3) As Byte
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(bytes)
        End Using
        ' Mod is applied to the UInt32 before CInt, so the value always fits in an Integer.
        Return CInt(BitConverter.ToUInt32(bytes, 0) Mod 100000UI) + 1
    End Function

    Private Sub send2_btn_Click(sender As Object, e As EventArgs) Handles send2_btn.Click
        If messagetype2_cmb.SelectedItem.ToString = "1 - ASCII (English, Bahasa Melayu, etc)" Then
            type1 = "1"
        Else
            type1 = "2"
        End If

        ' verificationCode is called once, so every "number" in the text is replaced with the same
        ' code. Replacement happens before escaping, so the code's digits go out unchanged.
        message1 = message2_area.Text.Trim.Replace("number", CStr(verificationCode()))
        message1 = Uri.EscapeDataString(message1)
        If message1 = "" Then
            MsgBox("Please insert message")
            Exit Sub
        End If

        senderid1 = Uri.EscapeDataString(senderid2_txt.Text.Trim)
        If senderid1 = "" Then
            MsgBox("Please insert sender ID")
            Exit Sub
        End If

        ' Follows the same recipient rules as send_btn_Click but reads the second tab's controls,
        ' and writes into the same shared fields.
        If (recipient2_cmb.SelectedItem.ToString = "Phonebook" And groupid_phonebook = "" And contactname_phonebook = "") Then
            MsgBox("Please select recipient from phonebook")
        ElseIf recipient2_cmb.SelectedItem.ToString = "Phonebook" Then
            If groupid_phonebook <> "" Then
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_group.php?un=" + username + "&pwd=" + password + "&groupid=" + groupid_phonebook + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If

            If contactname_phonebook <> "" Then
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_name.php?un=" + username + "&pwd=" + password + "&name=" + contactname_phonebook + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If

        If recipient2_cmb.SelectedItem.ToString = "Name" Then
            If phoneno2_txt.Text = "" Then
                MsgBox("Please insert recipient contact name")
            Else
                setResponse("http://www.pelnefen.com.my/api_send_sms_by_name.php?un=" + username + "&pwd=" + password + "&name=" + Uri.EscapeDataString(phoneno2_txt.Text.Trim) + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If

        If recipient2_cmb.SelectedItem.ToString = "Phone Number" Then
            If phoneno2_txt.Text = "" Then
                MsgBox("Please insert recipient phone number")
            Else
                setResponse("http://www.pelnefen.com.my/pelnefen_send.php?un=" + username + "&pwd=" + password + "&dstno=" + Uri.EscapeDataString(phoneno2_txt.Text.Trim) + "&msg=" + message1 + "&type=" + type1 + "&sendid=" + senderid1 + "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Set by clicking a grid cell and read by the remove and update handlers. It keeps its value
    ''' after a delete or table reload.
    ''' </summary>
    Dim schedular_id As String

    Private Sub remove_btn_Click(sender As Object, e As EventArgs) Handles remove_btn.Click
        ' Nothing compares equal to "" in VB, so this also catches the state before any cell has
        ' been clicked.
        If schedular_id = "" Then
            MsgBox("Please select a schedule from the table")
        Else
            Try
                result = webClient.DownloadString("http://www.pelnefen.com.my/pelnefen_scheduler.php?un=" + username + "&pwd=" + password + "&scid=" + schedular_id + "&action=delete")
            Catch ex As WebException
                result = ex.Message
            End Try
            response_area.AppendText("----- Command Breaker -----" + vbLf)
            ' The delete URL is logged after the request. Unlike setResponse, no scroll-to-end
            ' happens here, but the setScheduleTable call below does scroll.
            response_area.AppendText("http://www.pelnefen.com.my/pelnefen_scheduler.php?un=" + username + "&pwd=" + password + "&scid=" + schedular_id + "&action=delete" + vbLf)
            response_area.AppendText(result + vbLf)

            ' Reloading the list makes the grid reflect the deletion, or show the unchanged list
            ' if the delete failed.
            setScheduleTable("http://www.pelnefen.com.my/api_list_of_schedule.php?un=" + username + "&pwd=" + password + "")
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Column 0 holds the schedule id, so clicking any cell in a row selects that row's
        ' schedule.
        schedular_id = DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    Private Sub add_btn_Click(sender As Object, e As EventArgs) Handles add_btn.Click
        SchedularEditor.username = username
        SchedularEditor.password = password
        ' The editor reads action to decide between adding and updating. Because ShowDialog
        ' blocks, the reload below runs only after the editor closes.
        SchedularEditor.action = "add"
        SchedularEditor.ShowDialog()

        setScheduleTable("http://www.pelnefen.com.my/api_list_of_schedule.php?un=" + username + "&pwd=" + password + "")
    End Sub

    Private Sub update_btn_Click(sender As Object, e As EventArgs) Handles update_btn.Click
        If schedular_id = "" Then
            MsgBox("Please select a schedule from the table")
        Else
            SchedularEditor.username = username
            SchedularEditor.password = password
            SchedularEditor.action = "update"
            ' The update path also passes the selected id. The add path leaves scheduleid as it
            ' was.
            SchedularEditor.scheduleid = schedular_id
            SchedularEditor.ShowDialog()

            setScheduleTable("http://www.pelnefen.com.my/api_list_of_schedule.php?un=" + username + "&pwd=" + password + "")
        End If
    End Sub
End Class
