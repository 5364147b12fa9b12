' A stand-in for the SMS gateway's web API that the Demo program calls. It listens on 127.0.0.1 at the
' port given on its command line, and the program reaches it through the http_proxy setting. Its
' account, contact groups and contacts are seeded from seed.txt and kept in memory; every message
' that it sends is written to standard output, its outbox, as OUTBOX|sender id|number|type|text.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Gateway
    Const Missing As String = "-1008 = MISSING PARAMETER"

    Class Contact
        Public Id, Name, Number, GroupId As String
    End Class

    Dim user, password As String
    Dim credit As Integer
    Dim groups As New Dictionary(Of String, String)
    Dim contacts As New List(Of Contact)
    Dim schedules As New Dictionary(Of String, Dictionary(Of String, String))
    Dim query As New Dictionary(Of String, String)
    Dim lastId As Integer
    ReadOnly scheduleFields As String() = {"dstno", "det", "msg", "tr", "date", "hour", "min", "week", "month", "day", "type", "sendid"}

    Sub Main(args As String())
        For Each line In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.txt"))
            Dim f = line.Split("|"c)
            Select Case f(0)
                Case "account" : user = f(1) : password = f(2) : credit = CInt(f(3))
                Case "group" : groups(f(1)) = f(2)
                Case "contact" : contacts.Add(New Contact With {.Id = f(1), .Name = f(2), .Number = f(3), .GroupId = f(4)})
            End Select
            If f.Length > 1 AndAlso IsNumeric(f(1)) Then lastId = Math.Max(lastId, CInt(f(1)))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Gateway stand-in listening on 127.0.0.1:" & args(0))
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim target = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim body = Encoding.UTF8.GetBytes(Answer(target))
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf &
                                                   "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

    ' Answers a request by its path's last part and its query, whatever host the URL names.
    Function Answer(target As String) As String
        Dim parts = target.Split("?"c)
        Dim page = parts(0).Substring(parts(0).LastIndexOf("/"c) + 1)
        query.Clear()
        If parts.Length > 1 Then
            For Each pair In parts(1).Split("&"c)
                Dim kv = pair.Split({"="c}, 2)
                query(kv(0)) = If(kv.Length > 1, Uri.UnescapeDataString(kv(1)), "")
            Next
        End If
        If Not Has("un", "pwd") OrElse Value("un") <> user OrElse Value("pwd") <> password Then Return Missing

        Select Case page
            Case "pelnefen_balance.php"
                Return CStr(credit)
            Case "pelnefen_send.php"
                If Not Has("dstno", "msg", "type", "sendid") Then Return Missing
                Return Send(Value("sendid"), Value("type"), Value("msg"), Value("dstno").Split({";"c}, StringSplitOptions.RemoveEmptyEntries))
            Case "api_send_sms_by_name.php"
                If Not Has("name", "msg", "type", "sendid") Then Return Missing
                Return Send(Value("sendid"), Value("type"), Value("msg"),
                            contacts.Where(Function(c) c.Name = Value("name")).Select(Function(c) c.Number).ToArray())
            Case "api_send_sms_by_group.php"
                If Not Has("groupid", "msg", "type", "sendid") Then Return Missing
                If Not groups.ContainsKey(Value("groupid")) Then Return "-1011 = NO SUCH GROUP"
                Return Send(Value("sendid"), Value("type"), Value("msg"),
                            contacts.Where(Function(c) c.GroupId = Value("groupid")).Select(Function(c) c.Number).ToArray())
            Case "api_list_of_contact_group.php"
                Return String.Concat(groups.Select(Function(g) g.Key & "|v|" & g.Value & "||"))
            Case "api_add_contact_group.php"
                If Not Has("name") Then Return Missing
                lastId += 1
                groups(CStr(lastId)) = Value("name")
                Return "2000 = GROUP ADDED " & lastId
            Case "api_edit_contact_group.php"
                If Not Has("name", "groupid") Then Return Missing
                If Not groups.ContainsKey(Value("groupid")) Then Return "-1011 = NO SUCH GROUP"
                groups(Value("groupid")) = Value("name")
                Return "2000 = GROUP UPDATED"
            Case "api_delete_contact_group.php"
                If Not Has("groupid") Then Return Missing
                If Not groups.Remove(Value("groupid")) Then Return "-1011 = NO SUCH GROUP"
                For Each c In contacts.Where(Function(x) x.GroupId = Value("groupid"))
                    c.GroupId = ""
                Next
                Return "2000 = GROUP DELETED"
            Case "api_list_of_contact.php"
                Return String.Concat(contacts.Where(Function(c) Value("groupid") = "" OrElse c.GroupId = Value("groupid")) _
                                             .Select(Function(c) c.Id & "|v|" & c.Name & "|v|" & c.Number & "||"))
            Case "api_list_of_schedule.php"
                Return String.Concat(schedules.Select(Function(s) s.Key & "|v|" &
                    String.Join("|v|", scheduleFields.Take(10).Select(Function(f) s.Value(f))) & "||"))
            Case "pelnefen_scheduler.php"
                If Value("action") = "" OrElse Value("action") = "update" Then
                    If Not Has(scheduleFields) Then Return Missing
                    Dim values = scheduleFields.ToDictionary(Function(f) f, AddressOf Value)
                    If Value("action") = "" Then
                        lastId += 1
                        schedules(CStr(lastId)) = values
                        Return CStr(lastId)
                    End If
                    If Not schedules.ContainsKey(Value("scid")) Then Return "-1012 = NO SUCH SCHEDULE"
                    schedules(Value("scid")) = values
                    Return "2000 = SCHEDULE UPDATED"
                End If
                If Value("action") <> "delete" Then Return "-1000 = UNKNOWN ACTION"
                If Not schedules.Remove(Value("scid")) Then Return "-1012 = NO SUCH SCHEDULE"
                Return "2000 = SCHEDULE DELETED"
        End Select
        Return "-1000 = UNKNOWN COMMAND"
    End Function

    Function Value(name As String) As String
        Return If(query.ContainsKey(name), query(name), "")
    End Function

    Function Has(ParamArray names As String()) As Boolean
        Return names.All(Function(n) Value(n) <> "")
    End Function

    ' Sends one message to each number, a credit each, and answers a line per recipient.
    Function Send(senderId As String, type As String, message As String, numbers As String()) As String
        If numbers.Length = 0 Then Return "-1010 = NO SUCH CONTACT"
        If credit < numbers.Length Then Return "-1013 = INSUFFICIENT CREDIT"
        Dim lines As New List(Of String)
        For Each number In numbers
            credit -= 1
            Console.WriteLine("OUTBOX|" & senderId & "|" & number & "|" & type & "|" & message)
            lines.Add("2000 = SENT TO " & number)
        Next
        Return String.Join(vbLf, lines)
    End Function
End Module
