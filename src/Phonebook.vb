''' <summary>
''' Form that loads a user's contact groups and contacts from an SMS gateway's HTTP API and shows
''' them in two grids. Each response is parsed into parallel lists, one row per record. Clicking a
''' grid cell stores the chosen group ID or contact name, and Set copies both onto Demo before
''' closing. The add, edit and delete group buttons each send one request, write the URL and reply
''' to response_area, then rebuild the group grid through setGroupTable. username and password must
''' be assigned before the form loads, and the add and edit requests read groupname after
''' GroupEditor returns OK.
''' </summary>
Public Class Phonebook

    ' ------------------------------
    ' ----- LOADING PHONEBOOK -----
    ' ------------------------------

    ' Login details
    Public username As String
    Public password As String

    ' Initiate arraylist for groupname, groupid, contactname, contactid and contactno
    Dim groupid_list As New ArrayList()
    Dim groupname_list As New ArrayList()
    Dim contactid_list As New ArrayList()
    Dim contactname_list As New ArrayList()
    Dim contactno_list As New ArrayList()

    ' WebClient & String result
    Dim webClient As New System.Net.WebClient
    Dim result As String

    ' Selected row from datagridview
    Dim selected_groupid As Object = ""
    Dim selected_contactname As Object = ""

    ' Group name entered in the group editor
    Public groupname As String


    Private Sub Phonebook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' For example, "john smith" becomes "john%20smith". No other character is escaped.
        username = username.Replace(" ", "%20")
        password = password.Replace(" ", "%20")

        ' Adding title to contact groups table
        DataGridView1.ColumnCount = 2
        DataGridView1.Columns(0).Name = "Group ID"
        DataGridView1.Columns(1).Name = "Group Name"

        ' Set groups into table
        setGroupTable("http://www.smsgateway.example/api_list_of_contact_group.php?un=" & username & "&pwd=" & password & "")

        ' Adding title to contacts table
        DataGridView2.ColumnCount = 3
        DataGridView2.Columns(0).Name = "Contact Name"
        DataGridView2.Columns(1).Name = "Contact No."
        DataGridView2.Columns(2).Name = "Contact ID"

        ' Set contacts into table
        setContactTable("http://www.smsgateway.example/api_list_of_contact.php?un=" & username & "&pwd=" & password & "")

        ' Set default selected index for search_cmb
        search_cmb.SelectedIndex = 0

    End Sub

    ' When users hit "Set" button
    Private Sub set_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set_btn.Click
        ' If the user clicked no row, these pass empty strings.
        Demo.groupid_phonebook = selected_groupid.ToString
        Demo.contactname_phonebook = selected_contactname.ToString
        Me.Close()
    End Sub

    ' When users hit "Cancel" button
    Private Sub cancel_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_btn.Click
        ' Resets both selections and closes without copying anything to Demo.
        selected_groupid = ""
        selected_contactname = ""
        Me.Close()
    End Sub

    Private Sub setGroupTable(ByVal url As String)

        ' Clear arraylist for groupid, groupname
        ' Also clear datagridview for groups
        groupid_list.Clear()
        groupname_list.Clear()
        DataGridView1.Rows.Clear()

        ' WebClient process
        Try
            result = webClient.DownloadString(url)
        Catch ex As System.Net.WebException
            ' On a WebException, the message text is parsed like a reply. It normally holds no
            ' "|v|", so the grid stays empty. Other exception types are not caught here.
            result = ex.Message
        End Try

        ' Write on server response monitor
        response_area.AppendText("----- Command Breaker -----" & Chr(10))
        response_area.AppendText(url & Chr(10))
        response_area.AppendText(result & Chr(10))
        response_area.SelectionStart = response_area.Text.Length
        response_area.ScrollToCaret()

        ' Initiate variables
        Dim i As Integer = -1
        Dim tempString, currentString As String

        ' Store delimeters into the arraylist
        currentString = result

        ' Step 0 keeps j at 0, so the loop ends only through Exit For. The reply is read as
        ' "id|v|name||" records. For "3|v|Friends||7|v|Work||", the first pass takes "3", leaving
        ' "Friends||7|v|Work||". It then takes "Friends", leaving "7|v|Work||". The second pass
        ' takes "7" and "Work", and the third finds nothing and exits.
        For j As Integer = 0 To 1 Step 0
            i = currentString.IndexOf("|v|")
            If i > -1 Then
                groupid_list.Add(currentString.Substring(0, i))
                ' i + 3 removes the ID together with the three-character "|v|" delimiter.
                currentString = currentString.Remove(0, i + 3)

                i = currentString.IndexOf("||")
                If i > -1 Then
                    groupname_list.Add(currentString.Substring(0, i))
                    currentString = currentString.Remove(0, i + 2)
                    i = -1
                End If

            Else
                Exit For
            End If
        Next

        ' Clear search combobox and add "Show all"
        search_cmb.Items.Clear()
        ' "Show all" stays at index 0. search_btn compares the selected text against it to decide
        ' whether to filter by group.
        search_cmb.Items.Add("Show all")

        ' For each groupid
        ' Add data from several arraylist (groupid, groupname) into groups datagridview
        ' Add groupid into search combobox
        Dim groupid_index As Integer = 0
        ' groupid_index follows the same position as tempString, so the matching name comes from
        ' groupname_list.
        For Each tempString In groupid_list

            Dim arr = {CStr(groupid_list(groupid_index)), CStr(groupname_list(groupid_index))}
            DataGridView1.Rows.Add(arr)

            ' IDs rather than names go into the combo box, so the selected text can be sent
            ' directly as the groupid parameter.
            search_cmb.Items.Add(tempString)

            groupid_index = groupid_index + 1
        Next
        search_cmb.SelectedIndex = 0

        ' Clear the defaulted selected row
        DataGridView1.ClearSelection()

    End Sub

    Private Sub setContactTable(ByVal url As String)

        ' Clear arraylist, also datagridview for contacts
        contactid_list.Clear()
        contactname_list.Clear()
        contactno_list.Clear()
        DataGridView2.Rows.Clear()

        ' WebClient process
        Try
            result = webClient.DownloadString(url)
        Catch ex As System.Net.WebException
            result = ex.Message
        End Try

        ' Write on server response monitor
        response_area.AppendText("----- Command Breaker -----" & Chr(10))
        response_area.AppendText(url & Chr(10))
        response_area.AppendText(result & Chr(10))
        response_area.SelectionStart = response_area.Text.Length
        response_area.ScrollToCaret()

        ' Initiate variables
        Dim i As Integer = -1
        Dim tempString, currentString As String

        ' Store delimeters into the arraylist
        currentString = result

        ' Contact records read as "id|v|name|v|number||". For "12|v|Ann|v|555||", this gives ID
        ' 12, name Ann and number 555. If no "|v|" follows an ID, parsing stops, but that ID has
        ' already been added.
        For j As Integer = 0 To 1 Step 0
            i = currentString.IndexOf("|v|")
            If i > -1 Then
                contactid_list.Add(currentString.Substring(0, i))
                currentString = currentString.Remove(0, i + 3)

                i = currentString.IndexOf("|v|")
                If i > -1 Then
                    contactname_list.Add(currentString.Substring(0, i))
                    currentString = currentString.Remove(0, i + 3)

                    i = currentString.IndexOf("||")
                    If i > -1 Then
                        contactno_list.Add(currentString.Substring(0, i))
                        currentString = currentString.Remove(0, i + 2)
                        i = -1
                    End If

                Else
                    Exit For
                End If
            Else
                Exit For
            End If
        Next

        ' For each contactname
        ' Add data from several arraylist into contacts datagridview
        Dim contactid_index As Integer = 0
        ' The loop runs once per parsed name, and contactid_index picks the same record from all
        ' three lists. Columns follow the header order: name, number, ID.
        For Each tempString In contactname_list

            Dim arr = {CStr(contactname_list(contactid_index)), CStr(contactno_list(contactid_index)), CStr(contactid_list(contactid_index))}
            DataGridView2.Rows.Add(arr)
            contactid_index = contactid_index + 1

        Next

        ' Clear default selected row
        DataGridView2.ClearSelection()

    End Sub

    Private Sub search_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_btn.Click
        ' "Show all" requests every contact. Any other item is a group ID appended as groupid, so
        ' selecting 7 adds "&groupid=7".
        If search_cmb.SelectedItem.ToString = "Show all" Then
            setContactTable("http://www.smsgateway.example/api_list_of_contact.php?un=" & username & "&pwd=" & password & "")
        Else
            setContactTable("http://www.smsgateway.example/api_list_of_contact.php?un=" & username & "&pwd=" & password & "&groupid=" & search_cmb.SelectedItem.ToString & "")
        End If
    End Sub

    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Only column 0, the contact name, is stored. The contact ID is not kept.
        selected_contactname = DataGridView2.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 of the group grid holds the group ID.
        selected_groupid = DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    Private Sub removegroup_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removegroup_btn.Click
        ' The stored Object is compared as a string with "". An empty value means no group row has
        ' been clicked.
        If selected_groupid <> "" Then

            Try
                result = webClient.DownloadString("http://www.smsgateway.example/api_delete_contact_group.php?un=" & username & "&pwd=" & password & "&groupid=" & selected_groupid.ToString & "")
            Catch ex As System.Net.WebException
                result = ex.Message
            End Try

            response_area.AppendText("----- Command Breaker -----" & Chr(10))
            ' This handler does not scroll the log itself. The setGroupTable call below appends
            ' its own entry and scrolls to the end.
            response_area.AppendText("http://www.smsgateway.example/api_delete_contact_group.php?un=" & username & "&pwd=" & password & "&groupid=" & selected_groupid.ToString & "" & Chr(10))
            response_area.AppendText(result & Chr(10))

            ' Reload group table
            setGroupTable("http://www.smsgateway.example/api_list_of_contact_group.php?un=" & username & "&pwd=" & password & "")

        Else
            MsgBox("Please select a group from the table.")
            Exit Sub
        End If
    End Sub

    Private Sub updategroup_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updategroup_btn.Click
        If selected_groupid = "" Then
            MsgBox("Please select a group from the table.")
        Else
            ' Any result other than OK aborts before a request is sent. On OK, groupname becomes
            ' the new name of the selected group.
            If GroupEditor.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

            Try
                ' Here + joins the strings the same way & does.
                result = webClient.DownloadString("http://www.smsgateway.example/api_edit_contact_group.php?un=" & username & "&pwd=" & password & "&name=" & groupname + "&groupid=" & selected_groupid + "")
            Catch ex As System.Net.WebException
                result = ex.Message
            End Try

            response_area.AppendText("----- Command Breaker -----" & Chr(10))
            response_area.AppendText("http://www.smsgateway.example/api_edit_contact_group.php?un=" & username & "&pwd=" & password & "&name=" & groupname + "&groupid=" & selected_groupid + "" & Chr(10))
            response_area.AppendText(result & Chr(10))

            ' Reload group table
            setGroupTable("http://www.smsgateway.example/api_list_of_contact_group.php?un=" & username & "&pwd=" & password & "")
        End If
    End Sub

    Private Sub newgroup_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newgroup_btn.Click
        ' Adding a group needs no selected row, only an OK result from GroupEditor.
        If GroupEditor.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            result = webClient.DownloadString("http://www.smsgateway.example/api_add_contact_group.php?un=" & username & "&pwd=" & password & "&name=" & groupname & "")
        Catch ex As System.Net.WebException
            result = ex.Message
        End Try

        response_area.AppendText("----- Command Breaker -----" & Chr(10))
        response_area.AppendText("http://www.smsgateway.example/api_add_contact_group.php?un=" & username & "&pwd=" & password & "&name=" & groupname & "" & Chr(10))
        response_area.AppendText(result & Chr(10))

        ' Reload group table
        setGroupTable("http://www.smsgateway.example/api_list_of_contact_group.php?un=" & username & "&pwd=" & password & "")

    End Sub
End Class
