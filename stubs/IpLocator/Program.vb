' Stand-in for the internet locator service that the IP Locator's hidden browser reads, which
' these machines cannot reach. It listens on 127.0.0.1 only (port: the first argument, 8931 by
' default) and answers GET /IpLocator.htm?GetLocation&IpAddress=<address>, also with the full URL
' in the request line, as a proxy receives it, with a page of the nine input fields the program
' reads. Their values come from the row of locations.csv whose range holds the address; an
' address in no range gets the nine fields empty.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Const Query As String = "/IpLocator.htm?GetLocation&IpAddress="

    ' The page's field numbers, in the order of locations.csv's columns after the range.
    ReadOnly FieldNumbers As Integer() = {13, 15, 17, 8, 7, 9, 11, 10, 19}

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8931)
        Dim rows = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "locations.csv")).Skip(1).Select(Function(line) line.Split(","c)).ToArray()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream)
                Dim target As String = If(reader.ReadLine(), "").Split(" "c).ElementAtOrDefault(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim at As Integer = If(target, "").IndexOf(Query)
                Dim status As String = If(at < 0, "404 Not Found", "200 OK")
                Dim body As String = ""
                If at >= 0 Then body = Page(Find(rows, Uri.UnescapeDataString(target.Substring(at + Query.Length))))
                Dim bytes = Encoding.UTF8.GetBytes(body)
                Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf &
                                                   "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(bytes, 0, bytes.Length)
            End Using
        Loop
    End Sub

    ''' <summary>The row whose range holds the address, or Nothing.</summary>
    Function Find(rows As String()(), address As String) As String()
        Dim value As Long = Number(address)
        Return rows.FirstOrDefault(Function(row) value >= 0 AndAlso Number(row(0)) <= value AndAlso value <= Number(row(1)))
    End Function

    ''' <summary>An IPv4 address as a number, or -1 for anything else.</summary>
    Function Number(address As String) As Long
        Dim parsed As IPAddress = Nothing
        If Not IPAddress.TryParse(address, parsed) OrElse parsed.AddressFamily <> AddressFamily.InterNetwork Then Return -1
        Return parsed.GetAddressBytes().Aggregate(0L, Function(total, part) total * 256 + part)
    End Function

    Function Page(row As String()) As String
        Dim html As New StringBuilder("<html><body><form>" & vbCrLf)
        For i = 0 To FieldNumbers.Length - 1
            Dim value As String = If(row Is Nothing, "", WebUtility.HtmlEncode(row(i + 2)))
            html.AppendFormat("<input name=""ro-no_bots_pls{0}"" value=""{1}"">", FieldNumbers(i), value).AppendLine()
        Next
        Return html.Append("</form></body></html>").ToString()
    End Function

End Module
