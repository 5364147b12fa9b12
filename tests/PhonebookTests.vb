Imports System.Windows.Forms
Imports Xunit

Public Class PhonebookTests
    Inherits FormsTest

    ' Opens the phonebook from the main window's send tab and runs the step in it.
    Private Sub InPhonebook(stepAction As Action(Of Global.Demo.Phonebook))
        ' The send tab with the Phonebook recipient is where the main window opens the phonebook
        ' from.
        Dim main = SignedIn()
        main.TabControl1.SelectedIndex = 1
        main.recipient1_cmb.SelectedItem = "Phonebook"
        Dim book = Forms.Phonebook
        ' Cancel closes the dialog, so the click that opened it can return. The step's results are
        ' kept in the caller's locals and asserted after that.
        WhenShown(book, Sub()
                            stepAction(book)
                            book.cancel_btn.PerformClick()
                        End Sub)
        main.phonebook1_btn.PerformClick()
    End Sub

    ''' <summary>
    ''' Column 0 of the given row, counted from 0, is clicked as a user would.
    ''' </summary>
    Private Sub Pick(grid As DataGridView, row As Integer)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    ''' <summary>
    ''' Registers a step for the group editor that types the name and presses OK. It must be called
    ''' before the button that opens the editor.
    ''' </summary>
    Private Sub NameGroup(name As String)
        Dim editor = Forms.GroupEditor
        WhenShown(editor, Sub()
                              editor.groupname_txt.Text = name
                              editor.OK_Button.PerformClick()
                          End Sub)
    End Sub

    <Fact>
    Public Sub ShowsTheGroupsAndTheContactsAndFiltersThemByGroup()
        Dim groups, contacts, office As New List(Of String)
        InPhonebook(Sub(book)
                        groups = Rows(book.DataGridView1)
                        contacts = Rows(book.DataGridView2)
                        book.TabControl1.SelectedIndex = 1
                        ' "2" is Office's group id, so the filter keeps contacts 3 and 4 only.
                        book.search_cmb.SelectedItem = "2"
                        book.search_btn.PerformClick()
                        office = Rows(book.DataGridView2)
                    End Sub)
        Assert.Equal({"1|Family", "2|Office", "3|Friends"}, groups)
        ' The column order is name, number, id, which is the order of each row string.
        Assert.Equal({"Contact Name", "Contact No.", "Contact ID"}, Forms.Phonebook.DataGridView2.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
        Assert.Equal({"Ali|60121111111|1", "Siti|60122222222|2", "Ali|60123333333|3", "Kumar|60124444444|4", "Mei Ling|60125555555|5"}, contacts)
        Assert.Equal({"Ali|60123333333|3", "Kumar|60124444444|4"}, office)
    End Sub

    Private Sub CancelGroup()
        WhenShown(Forms.GroupEditor, Sub() Forms.GroupEditor.Cancel_Button.PerformClick())
    End Sub

    <Fact>
    Public Sub AddsRenamesAndRemovesAGroupAndThenSearchesAllContacts()
        Dim added, cancelled, renamed, removed, contacts As New List(Of String)
        InPhonebook(Sub(book)
                        NameGroup("Choir & Band")
                        book.newgroup_btn.PerformClick()
                        added = Rows(book.DataGridView1)
                        ' Cancelling the editor, whether for a new group or an update, changes
                        ' nothing, so cancelled equals added.
                        CancelGroup()
                        book.newgroup_btn.PerformClick()
                        Pick(book.DataGridView1, 0)
                        CancelGroup()
                        book.updategroup_btn.PerformClick()
                        cancelled = Rows(book.DataGridView1)
                        ' Row 3 is the group just added, id 6.
                        Pick(book.DataGridView1, 3)
                        NameGroup("Church")
                        book.updategroup_btn.PerformClick()
                        renamed = Rows(book.DataGridView1)
                        Pick(book.DataGridView1, 0)
                        book.removegroup_btn.PerformClick()
                        removed = Rows(book.DataGridView1)
                        book.TabControl1.SelectedIndex = 1
                        book.search_btn.PerformClick()
                        contacts = Rows(book.DataGridView2)
                    End Sub)
        Assert.Equal({"1|Family", "2|Office", "3|Friends", "6|Choir & Band"}, added)
        Assert.Equal(added, cancelled)
        Assert.Equal({"1|Family", "2|Office", "3|Friends", "6|Church"}, renamed)
        Assert.Equal({"2|Office", "3|Friends", "6|Church"}, removed)
        Assert.Equal(5, contacts.Count)
    End Sub

    <Fact>
    Public Sub GroupChangesNeedAPickedGroupAndAName()
        Dim monitor = ""
        InPhonebook(Sub(book)
                        book.updategroup_btn.PerformClick()
                        book.removegroup_btn.PerformClick()
                        NameGroup("")
                        book.newgroup_btn.PerformClick()
                        monitor = book.response_area.Text
                    End Sub)
        Assert.Equal({"Please select a group from the table.", "Please select a group from the table."}, Messages)
        Assert.Contains("/api_add_contact_group.php?un=demo&pwd=secret&name=" & vbLf & "-1008 = MISSING PARAMETER", monitor)
    End Sub

    <Fact>
    Public Sub SaysSoWhenTheGatewayCantBeReached()
        Dim monitor = "", failure = ""
        InPhonebook(Sub(book)
                        failure = LoseTheGateway()
                        NameGroup("Choir")
                        book.newgroup_btn.PerformClick()
                        monitor = book.response_area.Text
                    End Sub)
        ' The group list is requested again after the failed add, and that request is the last one
        ' logged.
        Assert.Contains("&name=Choir" & vbLf & failure & vbLf, monitor)
        Assert.EndsWith("/api_list_of_contact_group.php?un=demo&pwd=secret" & vbLf & failure & vbLf, monitor)
    End Sub
End Class
