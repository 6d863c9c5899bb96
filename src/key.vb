''' <summary>
''' Builds license keys by mixing a user name with an application key string, checks stored keys
''' against them, and sends mail over SMTP. CreateKey emits one character per ampersand that
''' CountAmpersands finds in the format. CheckKey must call KUserData first, because it derives the
''' key from KEmail and compares it with KKey.
''' </summary>
Module key
    Private Const VALID_CHARACTERS As String = "0123456789ABCDEFGHJKLMNPQRSTUVWXYZ"
    Private Const DEFAULT_FORMAT As String = "&&&&-&&&&-&&&&-&&&&"
    ''' <summary>
    ''' KUserData fills these shared fields, and CheckKey reads KEmail and KKey from them.
    ''' </summary>
    Public KFName, KLName, KEmail, KKey As String

    Public Function CreateKey(ByVal ApplicationKey As String, _
               ByVal UserName As String, _
               Optional ByVal sFormat As String = DEFAULT_FORMAT, _
               Optional ByVal ValidCharacters As String = VALID_CHARACTERS) As String
        Dim ch, tmp, result, cc, ptr As String
        Dim sc, lc, kc As Integer

        ' Convert identifier to lowercase and clean it
        tmp = LCase$(Trim$(UserName))

        ' Count the number of ampersand characters in Format
        sc = CountAmpersands(sFormat)

        ' Separators in the format are never copied, so the default format yields a bare
        ' 16-character key. An empty or all-blank user name makes Len(tmp) zero, and the Mod
        ' throws.
        For lc = 1 To sc
            ' Get the next char to process
            ch = Mid$(tmp, lc Mod Len(tmp) + 1, 1)

            ' Get a character from AppKey
            cc = Mid(ApplicationKey, lc Mod Len(ApplicationKey) + 1, 1)

            ' Create the 'randomizer'
            kc = ((Asc(cc) * lc * Len(ApplicationKey)) + 1) Mod Len(ValidCharacters) + 1

            ' XOR the character against 'kc'
            ch = Chr(Asc(ch) Xor kc)

            ' This uses the untrimmed UserName length, so surrounding spaces change the key even
            ' though tmp is trimmed.
            kc = ((Asc(cc) * lc * Len(UserName)) + 1) Mod Len(ValidCharacters) + 1

            'XOR again
            ch = Chr(Asc(ch) Xor kc)

            ' Now XOR the character against cc
            ptr = CStr((Asc(ch) Xor Asc(cc)) Mod Len(ValidCharacters) + 1)

            ' Finally, use the result as a pointer into Validchars
            result = result & Mid$(ValidCharacters, ptr, 1)
        Next

        ' Return it
        Return result

    End Function

    Private Function CountAmpersands(ByVal Format As String) As Integer
        Dim count, lc As Integer

        count = 0
        For lc = 1 To Len(Format)
            If Mid$(Format, lc, 1) = "&" Then
                count = count + 1
            End If
        Next
        CountAmpersands = count

    End Function

    Public Function verify(ByVal username As String, ByVal skey As String)
        Dim t As Boolean = False

        If skey = CreateKey("123456987987654321", username, DEFAULT_FORMAT, VALID_CHARACTERS) Then
            verify = True
        Else
            verify = False
        End If

    End Function
    Public Sub KUserData()

        Connect()
        sel("Select * FROM MyInfo WHERE TID=1")
        ' Each row overwrites the fields, so the last row read wins.
        Do While dr.Read = True
            KFName = dr("FName").ToString()
            KLName = dr("LName").ToString()
            KEmail = dr("Email").ToString()
            KKey = dr("KKey").ToString()
        Loop
        Disconnect()
    End Sub
    Public Function CheckKey()
        KUserData()
        Const ak As Long = 123456987987654321
        Dim cnkeyval As String

        ' The Long constant is passed as its decimal text, the same digits verify uses.
        cnkeyval = CreateKey(ak, KEmail, DEFAULT_FORMAT, VALID_CHARACTERS)

        If KKey = cnkeyval Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Sub SendMail(ByVal StrMailfrom As String, ByVal StrMailTo As String, ByVal StrMailSubj As String, ByVal StrMailBody As String, ByVal FlagMailformat As Boolean)
        Try
            Using client As New System.Net.Mail.SmtpClient
                client.Host = My.Settings.SmtpHost
                client.Credentials = New System.Net.NetworkCredential("register@mailer.example", "YOUR_SMTP_PASSWORD")
                client.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.Network

                Using mail As New System.Net.Mail.MailMessage()
                    mail.From = New System.Net.Mail.MailAddress(StrMailfrom)
                    mail.To.Add(StrMailTo)
                    mail.Subject = StrMailSubj
                    mail.IsBodyHtml = FlagMailformat ' True for Email in HTML format, False for plain text
                    mail.DeliveryNotificationOptions = System.Net.Mail.DeliveryNotificationOptions.OnFailure
                    mail.Body = StrMailBody
                    ' Any failure is rethrown after both Using blocks dispose the message and
                    ' client.
                    client.Send(mail)
                End Using
            End Using
        Catch ex As Exception
            ' The caller learns that the mail was not sent.
            Throw
        End Try
    End Sub
End Module
