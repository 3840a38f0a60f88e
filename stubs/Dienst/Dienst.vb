' Stand-in for the licence and telemetry SOAP web service (DemoraumStatistik and FeedBackMeldung)
' and for the three outside lookups of StartFRM: the external address (http://myexternalip.com/raw;
' the https lookup is refused) and the geolocation (http://www.geoplugin.net/xml.gp?ip=...). It
' listens on 127.0.0.1 only; the program reaches the lookups through its http proxy setting.
' Each call is written as one line to the output and to the log file.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Xml

Public Class Dienst
    ''' <summary>The public address that this machine is given.</summary>
    Public Adresse As String
    Private ReadOnly listener As TcpListener
    Private ReadOnly geoDatei As String
    Private ReadOnly logDatei As String

    Public Sub New(port As Integer, adresse As String, logDatei As String, geoDatei As String)
        Me.Adresse = adresse
        Me.logDatei = logDatei
        Me.geoDatei = geoDatei
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    ''' <summary>Arguments: port, public address, log file, geolocation data file.</summary>
    Public Shared Sub Main(args As String())
        Dim arg = Function(i As Integer, standard As String) If(args.Length > i, args(i), standard)
        Dim dienst As New Dienst(CInt(arg(0, "8780")), arg(1, "198.51.100.7"), arg(2, "demoraum.log"),
                                 arg(3, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "geodaten.txt")))
        dienst.Starten()
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Starten()
        listener.Start()
        Dim t As New Thread(AddressOf Annehmen) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Annehmen()
        Do
            Using client = listener.AcceptTcpClient()
                Try
                    Bedienen(client.GetStream())
                Catch ex As Exception
                    Protokoll("Fehler: " & ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Bedienen(stream As NetworkStream)
        Dim erste = ZeileLesen(stream)
        If erste Is Nothing Then Return
        Dim kopf = erste.Split(" "c)
        Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Do
            Dim zeile = ZeileLesen(stream)
            If String.IsNullOrEmpty(zeile) Then Exit Do
            Dim i = zeile.IndexOf(":"c)
            headers(zeile.Substring(0, i).Trim()) = zeile.Substring(i + 1).Trim()
        Loop
        If kopf(0) = "CONNECT" Then
            Protokoll("CONNECT " & kopf(1) & " abgelehnt")
            Antworten(stream, "403 Forbidden", "text/plain", "")
            Return
        End If
        Dim ziel = If(kopf(1).StartsWith("http://"), New Uri(kopf(1)), New Uri("http://" & headers("Host") & kopf(1)))
        If ziel.Host = "myexternalip.com" AndAlso ziel.AbsolutePath = "/raw" Then
            Protokoll("myexternalip " & Adresse)
            Antworten(stream, "200 OK", "text/plain", Adresse)
        ElseIf ziel.Host = "www.geoplugin.net" AndAlso ziel.AbsolutePath = "/xml.gp" Then
            Antworten(stream, "200 OK", "application/xml", Geolocation(ziel.Query.Substring(ziel.Query.IndexOf("ip=") + 3)))
        ElseIf kopf(0) = "POST" Then
            If headers.ContainsKey("Expect") Then
                Dim weiter = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                stream.Write(weiter, 0, weiter.Length)
            End If
            Dim body(CInt(headers("Content-Length")) - 1) As Byte
            Dim gelesen = 0
            While gelesen < body.Length
                Dim n = stream.Read(body, gelesen, body.Length - gelesen)
                If n = 0 Then Throw New IOException("Anfrage unvollständig")
                gelesen += n
            End While
            Soap(stream, Encoding.UTF8.GetString(body))
        Else
            Antworten(stream, "404 Not Found", "text/plain", "")
        End If
    End Sub

    Private Function Geolocation(ip As String) As String
        Dim status = "404", stadt = "", land = ""
        For Each zeile In File.ReadAllLines(geoDatei)
            Dim teile = zeile.Split(";"c)
            If teile.Length = 3 AndAlso teile(0) = ip Then
                stadt = teile(1)
                land = teile(2)
                status = If(stadt = "", "206", "200")
            End If
        Next
        Protokoll("geoplugin " & ip & " " & status & " " & stadt & "," & land)
        ' The reply holds only request, status, city and country code, whereas geoPlugin's own XML
        ' also carries fields such as region, country name and coordinates.
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><geoPlugin><geoplugin_request>" & ip &
            "</geoplugin_request><geoplugin_status>" & status & "</geoplugin_status><geoplugin_city>" & stadt &
            "</geoplugin_city><geoplugin_countryCode>" & land & "</geoplugin_countryCode></geoPlugin>"
    End Function

    Private Sub Soap(stream As NetworkStream, anfrage As String)
        Dim doc As New XmlDocument()
        doc.LoadXml(anfrage)
        Dim operation = doc.DocumentElement.SelectSingleNode("*[local-name()='Body']/*")
        Dim zeile As New StringBuilder(operation.LocalName)
        For Each feld As XmlNode In operation.SelectNodes("*")
            zeile.AppendFormat(" {0}=""{1}""", feld.LocalName, feld.InnerText.Replace(vbCr, "").Replace(vbLf, "\n"))
        Next
        Const Umschlag = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>{0}</soap:Body></soap:Envelope>"
        If operation.LocalName = "DemoraumStatistik" OrElse operation.LocalName = "FeedBackMeldung" Then
            Protokoll(zeile.ToString())
            Antworten(stream, "200 OK", "text/xml; charset=utf-8", String.Format(Umschlag, "<" & operation.LocalName & "Response xmlns=""http://tempuri.org/"" />"))
        Else
            Protokoll("nicht bedient: " & zeile.ToString())
            Antworten(stream, "500 Internal Server Error", "text/xml; charset=utf-8", String.Format(Umschlag,
                "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & operation.LocalName & " wird hier nicht bedient</faultstring></soap:Fault>"))
        End If
    End Sub

    Private Shared Function ZeileLesen(stream As NetworkStream) As String
        Dim zeile As New StringBuilder()
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Return Nothing
            If b = 10 Then Return zeile.ToString().TrimEnd(ChrW(13))
            zeile.Append(ChrW(b))
        Loop
    End Function

    Private Shared Sub Antworten(stream As NetworkStream, status As String, typ As String, inhalt As String)
        Dim daten = Encoding.UTF8.GetBytes(inhalt)
        Dim kopf = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & typ & vbCrLf &
            "Content-Length: " & daten.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(kopf, 0, kopf.Length)
        stream.Write(daten, 0, daten.Length)
    End Sub

    Private Sub Protokoll(zeile As String)
        Console.WriteLine(zeile)
        SyncLock Me
            File.AppendAllText(logDatei, zeile & Environment.NewLine)
        End SyncLock
    End Sub
End Class
