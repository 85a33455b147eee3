' Stand-in for the diving portal that "Hlášení na SP" posts a dive to (CUtils.DEFAULT_REP2SP_URL),
' which can't be reached from here: a small HTTP server on 127.0.0.1. The program reaches it by
' http_proxy, so each request names the portal's absolute address. The home page hands out a session
' cookie; the form address (CUtils.DEFAULT_REP2SP_FILENAME), asked with a cookie given out here,
' records the dive's parameters, decoded, as one line of the record file and answers OK; asked
' without one, it refuses (403). Anything else is not found (404). Each connection is closed after one
' answer, which Mono's client, reaching it as a proxy, reads from Proxy-Connection.
' Usage: mono Portal.exe PORT RECORD-FILE
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Web

Module Portal
    Private Const SESSION_COOKIE As String = "ASPSESSIONID"
    Private ReadOnly m_oSessions As New HashSet(Of String)

    Sub Main(ByVal vasArgs() As String)
        Dim oListener As New TcpListener(IPAddress.Loopback, CInt(vasArgs(0)))
        oListener.Start()
        Console.WriteLine("Portal stand-in on 127.0.0.1:" & vasArgs(0) & ", recording dives in " & vasArgs(1))
        Do
            Using oClient As TcpClient = oListener.AcceptTcpClient()
                Answer(oClient.GetStream(), vasArgs(1))
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal voStream As NetworkStream, ByVal vsRecordFile As String)
        Dim oReader As New StreamReader(voStream, Encoding.ASCII)
        Dim oAddress As New Uri(New Uri("http://localhost/"), oReader.ReadLine().Split(" "c)(1))
        Dim sSession As String = ""
        Dim sHeader As String = oReader.ReadLine()
        Do While Not String.IsNullOrEmpty(sHeader)
            If sHeader.StartsWith("Cookie:", StringComparison.OrdinalIgnoreCase) Then
                sSession = sHeader.Substring(7).Split(";"c).Select(Function(s) s.Trim()) _
                    .Where(Function(s) s.StartsWith(SESSION_COOKIE & "=")).Select(Function(s) s.Substring(SESSION_COOKIE.Length + 1)).FirstOrDefault()
            End If
            sHeader = oReader.ReadLine()
        Loop

        Dim sStatus As String = "404 Not Found"
        Dim sCookie As String = ""
        If oAddress.AbsolutePath = "/" Then
            Dim sNew As String = Guid.NewGuid().ToString("N")
            m_oSessions.Add(sNew)
            sStatus = "200 OK"
            sCookie = "Set-Cookie: " & SESSION_COOKIE & "=" & sNew & "; path=/" & vbCrLf
        ElseIf oAddress.AbsolutePath = "/lokality/lokstfrm.asp" Then
            If sSession IsNot Nothing AndAlso m_oSessions.Contains(sSession) Then
                Dim oQuery = HttpUtility.ParseQueryString(oAddress.Query)
                File.AppendAllText(vsRecordFile, String.Join(vbTab, oQuery.AllKeys.Select(Function(k) k & "=" & oQuery(k))) & vbLf)
                sStatus = "200 OK"
            Else
                sStatus = "403 Forbidden"
            End If
        End If

        Dim abBody As Byte() = Encoding.UTF8.GetBytes("<html><body>" & sStatus & "</body></html>")
        Dim abHead As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & sStatus & vbCrLf & sCookie &
            "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & abBody.Length & vbCrLf & "Connection: close" & vbCrLf &
            "Proxy-Connection: close" & vbCrLf & vbCrLf)
        voStream.Write(abHead, 0, abHead.Length)
        voStream.Write(abBody, 0, abBody.Length)
    End Sub
End Module
