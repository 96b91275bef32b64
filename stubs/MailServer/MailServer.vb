''' <summary>
''' STAND-IN for the mail server that the contact and order windows send through
''' (SettingsStore.sendMail and sendOrderMail, server named by the SmtpHost and SmtpPort user
''' settings). It speaks just enough SMTP for one client at a time on 127.0.0.1 and keeps every
''' message it accepts as a file (.eml: envelope lines, then the message as sent) in a folder.
''' It delivers nothing onward.
''' Start by hand: mono MailServer.exe [port, default 2525] [folder, default ./mail-received]
''' </summary>
Public Class SmtpReceiver

    Private ReadOnly _listener As TcpListener
    Private ReadOnly _folder As String
    Private _received As Integer

    Public Sub New(ByVal port As Integer, ByVal folder As String)
        _listener = New TcpListener(IPAddress.Loopback, port)
        _folder = folder
    End Sub

    ''' <summary>
    ''' Starts listening; connections are served on a background thread until Stop.
    ''' </summary>
    Public Sub Start()
        Directory.CreateDirectory(_folder)
        _listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub Serve()
        Try
            Do
                Using client As TcpClient = _listener.AcceptTcpClient()
                    Talk(client.GetStream())
                End Using
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' One SMTP session: HELO/EHLO, MAIL FROM, RCPT TO, DATA, RSET, NOOP and QUIT.
    ''' </summary>
    Private Sub Talk(ByVal stream As NetworkStream)
        Dim reader As New StreamReader(stream, Encoding.UTF8)
        Dim writer As New StreamWriter(stream, New UTF8Encoding(False))
        writer.NewLine = vbCrLf
        writer.AutoFlush = True
        Dim sender As String = String.Empty
        Dim recipients As New List(Of String)

        writer.WriteLine("220 localhost mail stand-in ready")
        Do
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then Return
            Dim command As String = line.ToUpperInvariant()
            If command.StartsWith("HELO") OrElse command.StartsWith("EHLO") Then
                writer.WriteLine("250 localhost")
            ElseIf command.StartsWith("MAIL FROM:") Then
                sender = line.Substring(10).Trim()
                recipients.Clear()
                writer.WriteLine("250 OK")
            ElseIf command.StartsWith("RCPT TO:") Then
                recipients.Add(line.Substring(8).Trim())
                writer.WriteLine("250 OK")
            ElseIf command = "DATA" Then
                writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                Dim file As String = Keep(sender, recipients, reader)
                writer.WriteLine("250 OK kept as " & Path.GetFileName(file))
            ElseIf command = "RSET" Then
                sender = String.Empty
                recipients.Clear()
                writer.WriteLine("250 OK")
            ElseIf command = "NOOP" Then
                writer.WriteLine("250 OK")
            ElseIf command = "QUIT" Then
                writer.WriteLine("221 Bye")
                Return
            Else
                writer.WriteLine("502 Command not implemented")
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Reads the message up to the lone dot and writes it to a new file in the folder.
    ''' </summary>
    Private Function Keep(ByVal sender As String, ByVal recipients As List(Of String), ByVal reader As StreamReader) As String
        _received += 1
        Dim file As String = Path.Combine(_folder, Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & _received.ToString() & ".eml")
        Using output As New StreamWriter(file, False, New UTF8Encoding(False))
            output.WriteLine("X-Envelope-From: " & sender)
            output.WriteLine("X-Envelope-To: " & String.Join(", ", recipients))
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing OrElse line = "." Then Exit Do
                If line.StartsWith("..") Then line = line.Substring(1)
                output.WriteLine(line)
            Loop
        End Using
        Return file
    End Function

End Class

Module Program

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 2525)
        Dim folder As String = If(args.Length > 1, args(1), "mail-received")
        Dim receiver As New SmtpReceiver(port, folder)
        receiver.Start()
        Console.WriteLine("Mail stand-in on 127.0.0.1:" & port.ToString() & ", messages in " & Path.GetFullPath(folder))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
