Imports System.Net

''' <summary>
''' Form that gathers one message schedule, sends it to a remote scheduler as an HTTP GET query
''' string, and logs each request and its reply.
''' </summary>
Public Class SchedularEditor
    ''' <summary>
    ''' The caller must set username and password before the form loads, because Load calls Replace
    ''' on both.
    ''' </summary>
    Public username As String
    Public password As String
    ''' <summary>
    ''' Only the exact value "add" creates a schedule; any other value sends an update for
    ''' scheduleid.
    ''' </summary>
    Public action As String
    Public scheduleid As String

    Dim webClient As New System.Net.WebClient()
    Dim result As String
    Dim recipient1 As String = ""
    Dim message1 As String = ""
    Dim senderid1 As String = ""
    Dim type1 As String = ""
    Dim taskdescription1 As String = ""
    Dim senddate As String = ""


    Private Sub SchedularEditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These are joined into the query unescaped, so only spaces are encoded here; Load runs
        ' once, so this happens once per form.
        username = username.Replace(" ", "%20")
        password = password.Replace(" ", "%20")
        ' Starting every dropdown at its first item keeps SelectedItem from being Nothing when
        ' send_btn_Click builds the query.
        messagetype1_cmb.SelectedIndex = 0
        trigger1_cmb.SelectedIndex = 0
        hour1_cmb.SelectedIndex = 0
        minute1_cmb.SelectedIndex = 0
        week1_cmb.SelectedIndex = 0
        month1_cmb.SelectedIndex = 0
        day1_cmb.SelectedIndex = 0

    End Sub

    Private Sub cancel_btn_Click(sender As System.Object, e As System.EventArgs) Handles cancel_btn.Click
        Me.Close()
    End Sub

    Private Sub send_btn_Click(sender As System.Object, e As System.EventArgs) Handles send_btn.Click
        ' Each field is trimmed, then percent-escaped, so "a b&c" becomes "a%20b%26c"; empty input
        ' stays empty, so the check after escaping still works.
        recipient1 = Uri.EscapeDataString(phoneno1_txt.Text.Trim())
        If recipient1 = "" Then
            MsgBox("Please insert phone number")
            Exit Sub
        End If
        ' Only this exact item text gives type 1; any other selection sends type 2.
        If messagetype1_cmb.SelectedItem.ToString() = "1 - ASCII (English, Bahasa Melayu, etc)" Then
            type1 = "1"
        Else
            type1 = "2"
        End If
        message1 = Uri.EscapeDataString(message1_area.Text.Trim())
        If message1 = "" Then
            MsgBox("Please insert message")
            Exit Sub
        End If
        senderid1 = Uri.EscapeDataString(senderid1_txt.Text.Trim())
        If senderid1 = "" Then
            MsgBox("Please insert sender ID")
            Exit Sub
        End If
        taskdescription1 = Uri.EscapeDataString(taskdescription1_txt.Text.Trim())
        If taskdescription1 = "" Then
            MsgBox("Please task description")
            Exit Sub
        End If
        ' Only the date part is used; the time comes from the hour and minute dropdowns.
        senddate = DateTimePicker.Value.ToString("yyyy-MM-dd")
        If action = "add" Then
            setResponse("http://www.pelnefen.com.my/pelnefen_scheduler.php?un=" + username + "&pwd=" + password + "&dstno=" + recipient1 + "&msg=" + message1 + "&det=" + taskdescription1 + "&tr=" + trigger1_cmb.SelectedItem.ToString() + "&type=" + type1 + "&sendid=" + senderid1 + "&date=" + senddate + "&hour=" + hour1_cmb.SelectedItem.ToString() + "&min=" + minute1_cmb.SelectedItem.ToString() + "&week=" + week1_cmb.SelectedItem.ToString() + "&month=" + month1_cmb.SelectedItem.ToString() + "&day=" + day1_cmb.SelectedItem.ToString() + "")
        Else
            setResponse("http://www.pelnefen.com.my/pelnefen_scheduler.php?un=" + username + "&pwd=" + password + "&dstno=" + recipient1 + "&msg=" + message1 + "&det=" + taskdescription1 + "&tr=" + trigger1_cmb.SelectedItem.ToString() + "&type=" + type1 + "&sendid=" + senderid1 + "&date=" + senddate + "&hour=" + hour1_cmb.SelectedItem.ToString() + "&min=" + minute1_cmb.SelectedItem.ToString() + "&week=" + week1_cmb.SelectedItem.ToString() + "&month=" + month1_cmb.SelectedItem.ToString() + "&day=" + day1_cmb.SelectedItem.ToString() + "&scid=" + scheduleid + "&action=update")
        End If
    End Sub
    Private Sub setResponse(url As String)
        Try
            ' A WebException's message is logged in place of the reply, so a failed request does
            ' not close the form; other exceptions still propagate.
            result = webClient.DownloadString(url)
        Catch ex As WebException
            result = ex.Message
        End Try
        response_area.AppendText("----- Command Breaker -----" + Chr(10))
        response_area.AppendText(url + Chr(10))
        response_area.AppendText(result + Chr(10))
        ' Moves the caret to the end so the newest entry scrolls into view.
        response_area.SelectionStart = response_area.Text.Length
        response_area.ScrollToCaret()
    End Sub

    Private Sub message1_area_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles message1_area.KeyUp
        ' Shows the character count, updated on key release.
        countwords1_lbl.Text = CStr(message1_area.TextLength)
    End Sub
End Class
