Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

' Test helper: an SMTP server on 127.0.0.1 (a free port) that answers the SMTP dialogue, accepts any
' AUTH LOGIN or PLAIN, and keeps every message it receives.
Public NotInheritable Class PostaDiProva
    Implements IDisposable

    ''' <summary>
    ''' One received message, together with the session details that came before it: the user who
    ''' authenticated, and the envelope sender and recipients.
    ''' </summary>
    Public Class Messaggio
        Public Utente As String = ""
        Public Mittente As String = ""
        Public ReadOnly Destinatari As New List(Of String)
        ' The DATA as sent: header lines, an empty line, the body.
        Public Testo As String = ""

        ''' <summary>
        ''' Looks only at the header block, stopping at the first empty line, and matches "name:"
        ''' without regard to case. It returns the trimmed value of the first match, or Nothing; for
        ''' example "Subject: Prova" asked for as "subject" gives "Prova".
        ''' </summary>
        Public Function Intestazione(nome As String) As String
            For Each linea In Testo.Split({vbCrLf}, StringSplitOptions.None)
                If linea = "" Then Exit For
                If linea.StartsWith(nome & ":", StringComparison.OrdinalIgnoreCase) Then Return linea.Substring(nome.Length + 1).Trim()
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Takes everything after the first blank line; TrimEnd drops the CRLF that Dialogo appends
        ''' after the last body line.
        ''' </summary>
        Public Function Corpo() As String
            Return Testo.Substring(Testo.IndexOf(vbCrLf & vbCrLf) + 4).TrimEnd()
        End Function
    End Class

    ''' <summary>
    ''' Port 0 lets the system pick a free port on loopback, and Porta reads that port back after
    ''' Start.
    ''' </summary>
    Private ReadOnly mAscolto As New TcpListener(IPAddress.Loopback, 0)
    ''' <summary>
    ''' The listener thread fills this list and the test thread reads it, so every access goes
    ''' through SyncLock on the list itself.
    ''' </summary>
    Private ReadOnly mRicevuti As New List(Of Messaggio)
    Public ReadOnly Porta As Integer

    Public Sub New()
        ' Start must come before reading LocalEndpoint, because the port is only bound once the
        ' listener starts.
        mAscolto.Start()
        Porta = CType(mAscolto.LocalEndpoint, IPEndPoint).Port
        ' A background thread, so a listener still blocked in accept never keeps the test process
        ' alive.
        Dim t As New Thread(AddressOf Ascolta) With {.IsBackground = True}
        t.Start()
    End Sub

    Public ReadOnly Property Ricevuti As List(Of Messaggio)
        Get
            SyncLock mRicevuti
                ' Returns a snapshot copy, so callers can enumerate it while the listener keeps
                ' adding messages.
                Return mRicevuti.ToList()
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Serves one connection at a time, so a second client waits until the current dialogue ends.
    ''' The loop ends only when Dispose stops the listener and the blocked accept throws.
    ''' </summary>
    Private Sub Ascolta()
        Try
            Do
                Using client = mAscolto.AcceptTcpClient()
                    Dialogo(client.GetStream())
                End Using
            Loop
        Catch ex As SocketException     ' stopped
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' Answers one SMTP session line by line, choosing the reply from the upper-cased first word.
    ''' The message being built stays in m across commands until DATA stores it.
    ''' </summary>
    Private Sub Dialogo(flusso As NetworkStream)
        Dim lettore As New StreamReader(flusso, Text.Encoding.UTF8)
        ' UTF8Encoding(False) writes no byte order mark in front of the greeting; CRLF and
        ' AutoFlush make each reply a complete SMTP line that is sent at once.
        Dim scrittore As New StreamWriter(flusso, New Text.UTF8Encoding(False)) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim m As New Messaggio
        scrittore.WriteLine("220 localhost SMTP di prova")
        Do
            Dim linea = lettore.ReadLine()
            If linea Is Nothing Then Return
            Dim parole = linea.Split(" "c)
            Select Case parole(0).ToUpperInvariant()
                Case "EHLO"
                    ' A multi-line EHLO reply: the "250-" line continues the reply and the "250 "
                    ' line ends it.
                    scrittore.WriteLine("250-localhost")
                    scrittore.WriteLine("250 AUTH LOGIN PLAIN")
                Case "AUTH"
                    If parole(1).ToUpperInvariant() = "PLAIN" Then
                        ' The PLAIN credentials come on the same line or, when they are missing,
                        ' after an empty 334 prompt.
                        Dim credenziali = If(parole.Length > 2, parole(2), Chiedi(lettore, scrittore, ""))
                        ' The decoded text is authorization id, user and password separated by
                        ' NUL, so element 1 is the user; NUL "u" NUL "p" gives "u".
                        m.Utente = Decodifica(credenziali).Split(ChrW(0))(1)
                    Else
                        ' For LOGIN the user comes on the same line or after a prompt; the
                        ' password is then asked for and thrown away.
                        m.Utente = Decodifica(If(parole.Length > 2, parole(2), Chiedi(lettore, scrittore, "VXNlcm5hbWU6")))
                        Chiedi(lettore, scrittore, "UGFzc3dvcmQ6")
                    End If
                    ' Any credentials are accepted.
                    scrittore.WriteLine("235 Authentication successful")
                Case "MAIL"
                    m.Mittente = Indirizzo(linea)
                    scrittore.WriteLine("250 OK")
                Case "RCPT"
                    m.Destinatari.Add(Indirizzo(linea))
                    scrittore.WriteLine("250 OK")
                Case "DATA"
                    scrittore.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Dim testo As New Text.StringBuilder
                    Do
                        Dim r = lettore.ReadLine()
                        ' A lone dot ends the data. A closed stream also ends it, and the partial
                        ' message is still stored.
                        If r Is Nothing OrElse r = "." Then Exit Do
                        ' Undoes dot-stuffing, so a line sent as "..x" is kept as ".x".
                        testo.Append(If(r.StartsWith("."), r.Substring(1), r)).Append(vbCrLf)
                    Loop
                    m.Testo = testo.ToString()
                    SyncLock mRicevuti
                        mRicevuti.Add(m)
                    End SyncLock
                    ' Starts a fresh message for a further DATA in the same session and keeps the
                    ' authenticated user.
                    m = New Messaggio With {.Utente = m.Utente}
                    scrittore.WriteLine("250 OK")
                Case "QUIT"
                    scrittore.WriteLine("221 Bye")
                    Return
                Case Else   ' HELO, RSET, NOOP
                    scrittore.WriteLine("250 OK")
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' Sends a 334 prompt with the given text and returns the client's one-line answer.
    ''' </summary>
    Private Shared Function Chiedi(lettore As StreamReader, scrittore As StreamWriter, domanda As String) As String
        scrittore.WriteLine("334 " & domanda)
        Return lettore.ReadLine()
    End Function

    Private Shared Function Decodifica(base64 As String) As String
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(base64))
    End Function

    Private Shared Function Indirizzo(linea As String) As String
        Dim inizio = linea.IndexOf("<"c) + 1
        ' Takes the text between the first "<" and the next ">", so "MAIL FROM:<x>" gives "x".
        Return linea.Substring(inizio, linea.IndexOf(">"c, inizio) - inizio)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping the listener makes the blocked AcceptTcpClient throw, which ends the listening
        ' thread.
        mAscolto.Stop()
    End Sub

End Class
