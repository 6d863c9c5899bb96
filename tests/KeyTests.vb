Imports System.Net
Imports System.Net.Sockets

''' <summary>The registration key calls and the mail sender of the module key.</summary>
Public Class KeyTests
    Private Const ValidCharacters As String = "0123456789ABCDEFGHJKLMNPQRSTUVWXYZ"

    <Fact>
    Public Sub CreateKeyGivesAValidCharacterForEachAmpersandAndFollowsTheUserName()
        ' With no pattern given, the key comes back sixteen characters long.
        Dim jane = XAMN__Lite.key.CreateKey("test application", "jane@example.com")
        Assert.Equal(16, jane.Length)
        Assert.All(jane, Sub(c) Assert.Contains(CStr(c), ValidCharacters))
        ' This pattern has five ampersands and a hyphen, and the key comes back five characters
        ' long.
        Assert.Equal(5, XAMN__Lite.key.CreateKey("test application", "jane@example.com", "&&&-&&").Length)
        ' Only the user name differs between the two calls, so the key must depend on it.
        Assert.NotEqual(jane, XAMN__Lite.key.CreateKey("test application", "rick@example.com"))
    End Sub

    <Fact>
    Public Sub VerifyRefusesAKeyThatIsNotTheUsers()
        ' A key just made for this email still fails verify.
        Assert.False(XAMN__Lite.key.verify("jane@example.com", XAMN__Lite.key.CreateKey("test application", "jane@example.com")))
    End Sub

    <Fact>
    Public Sub CheckKeyReadsTheFirstMyInfoRowAndRefusesAKeyThatDoesNotFitTheEmail()
        NewDatabase()
        ' The two rows hold different people, and CheckKey must take the first row.
        Exec("insert into MyInfo (TID, FName, LName, Email, KKey) values (?, ?, ?, ?, ?)", 1, "Jane", "Doe", "jane@example.com", "0000-0000-0000-0000")
        Exec("insert into MyInfo (TID, FName, LName, Email, KKey) values (?, ?, ?, ?, ?)", 2, "Rick", "Roe", "rick@example.com", "1111-1111-1111-1111")
        Assert.False(XAMN__Lite.key.CheckKey())
        ' The K fields are filled from row 1 even though the check fails.
        Assert.Equal({"Jane", "Doe", "jane@example.com", "0000-0000-0000-0000"}, {XAMN__Lite.key.KFName, XAMN__Lite.key.KLName, XAMN__Lite.key.KEmail, XAMN__Lite.key.KKey})
    End Sub

    <Fact>
    Public Sub SendMailDeliversToTheHostThatSmtpHostNames()
        ' SendMail takes its server from the SmtpHost setting, so pointing it at loopback delivers
        ' the message to the listener below.
        MySettings.Default("SmtpHost") = "127.0.0.1"
        ' Port 25 is the standard SMTP port.
        Dim listener As New TcpListener(IPAddress.Loopback, 25)
        listener.Start()
        Dim received As String = ""
        Dim server As New Threading.Thread(
            Sub()
                ' The thread serves one connection and answers each command the way a minimal SMTP
                ' server would.
                Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    writer.WriteLine("220 localhost")
                    Dim inData As Boolean = False
                    Do
                        Dim line = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        received &= line & vbLf
                        If inData Then
                            ' A line holding only a dot ends the message body, and after it
                            ' commands are answered again.
                            If line = "." Then inData = False : writer.WriteLine("250 queued")
                        ElseIf line.StartsWith("DATA") Then
                            inData = True : writer.WriteLine("354 go on")
                        ElseIf line.StartsWith("QUIT") Then
                            writer.WriteLine("221 bye") : Exit Do
                        Else
                            ' Every other command, such as EHLO, MAIL FROM and RCPT TO, is
                            ' accepted with 250.
                            writer.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            End Sub)
        server.Start()
        ' The last argument asks for an HTML body, which the check for text/html below confirms.
        XAMN__Lite.key.SendMail("register@example.com", "jane@example.com", "Your key", "<p>Welcome</p>", True)
        ' The ten-second limit keeps a stuck exchange from hanging the test run.
        server.Join(10000)
        listener.Stop()
        InOrder(received, "MAIL FROM:<register@example.com>", "RCPT TO:<jane@example.com>", "DATA", "Subject: Your key", "text/html", "<p>Welcome</p>", vbLf & "." & vbLf)
    End Sub
End Class
