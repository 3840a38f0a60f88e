Imports System.Net
Imports System.Xml
Imports System.Text

Namespace zenmeVan
Public Class StartFRM
    ''' <summary>
    ''' Both fields are filled once, when the form is built and before Load runs. The network
    ''' lookups happen at that point, and all three reports from this form send the same address and
    ''' location text.
    ''' </summary>
    Dim IpAdress As String = GetExternalIP()
    Dim GeoInfo As String = getGeoLocation(IpAdress)

    ''' <summary>
    ''' Reports the connect event and shows the remote-desktop form modally, then reports the close
    ''' event once it returns. The follow-up form comes only after that, and this form closes last.
    ''' </summary>
    Private Sub ButtonStart_Click(sender As Object, e As EventArgs) Handles ButtonStart.Click
        Dim RdpForm As New RdpFRM
        ' The form is hidden rather than closed so this handler can carry on with the close report
        ' and follow-up form after the modal dialog returns.
        Me.Hide()
        Try
            GV.norvetraWebService.DemoraumStatistik(norvetraLizenz.DemoraumZeitpunkt.Connect, GV.SessionGUID, IpAdress, GeoInfo)
        Catch ex As Exception
        End Try
        RdpForm.ShowDialog()
        RdpForm.Dispose()
        Try
            GV.norvetraWebService.DemoraumStatistik(norvetraLizenz.DemoraumZeitpunkt.Close, GV.SessionGUID, IpAdress, GeoInfo)
        Catch ex As Exception
        End Try
        Dim NewFRM As New RückfrageFRM
        NewFRM.ShowDialog()
        NewFRM.Dispose()
        Me.Close()
    End Sub

    Private Sub LabelURL_Click(sender As Object, e As EventArgs) Handles LabelURL.Click
        Process.Start("http://www.zentara.de")
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
    Private Sub StartFRM_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Start-Statistik
        GV.SessionGUID = Guid.NewGuid
        GV.norvetraWebService = New norvetraLizenz.norvetraLizenz
        ' Load sets the GUID and client that the Start button's reports reuse. A report that
        ' can't be sent is left out, here and in ButtonStart_Click, and the demo goes on.
        Try
            GV.norvetraWebService.DemoraumStatistik(norvetraLizenz.DemoraumZeitpunkt.Start, GV.SessionGUID, IpAdress, GeoInfo)
        Catch ex As Exception
        End Try

        ButtonExit.Focus()
        ' The end year of the range follows the system clock at load time.
        LabelCopyright.Text = Chr(169) & " BrariTix GmbH 1999 - " & Now.Year
    End Sub
    Private Function GetExternalIP() As String
        'http://stackoverflow.com/questions/3253701/get-public-external-ip-address

        'http://www.softwareverify.com/high-performance-web-service-for-discovering-your-ip.php    
        'http://myexternalip.com/raw

        Dim aResult As String = getIPByHostname("https://api.ipify.org/?format=xml").ToString
        If aResult = "127.0.0.1" Then Return getIPByHostname("http://myexternalip.com/raw").ToString
        Return aResult
    End Function

    Private Function getIPByHostname(ByVal host As String) As System.Net.IPAddress
        Try
            Using aWebClient As WebClient = New WebClient()
                ' Whitespace is trimmed and question marks are removed before parsing. A reply
                ' that still isn't a valid address throws and falls to the catch.
                Return System.Net.IPAddress.Parse(aWebClient.DownloadString(host).Trim.Replace("?", String.Empty))
            End Using
        Catch ex As Exception
            Return System.Net.IPAddress.Parse("127.0.0.1")
        End Try
    End Function


    ''' <summary>
    ''' Get Geolocation for a given valid IP
    ''' </summary>
    ''' <param name="IP">Valid IP</param>
    ''' <returns>City and Country acronym for a Valid IP</returns>
    Private Function getGeoLocation(ByVal IP As String) As String
        Dim retVal As String = "Geolocation Failed for IP=" & IP
        If IP = "127.0.0.1" Or String.IsNullOrWhiteSpace(IP) Then Return retVal

        Dim gP_City As String = String.Empty
        Dim gP_CountryCode As String = String.Empty

        Try
            Using aWebClient As WebClient = New WebClient()
                Dim aResult As String = System.Text.Encoding.UTF8.GetString(aWebClient.DownloadData(String.Format("http://www.geoplugin.net/xml.gp?ip={0}", IP)))
                Dim aXMLDoc As New Xml.XmlDocument()
                ' Setting XmlResolver to Nothing stops LoadXml from fetching external entities or
                ' DTDs named in the reply.
                aXMLDoc.XmlResolver = Nothing
                aXMLDoc.LoadXml(aResult)

                Dim aNode = aXMLDoc.SelectSingleNode("//geoplugin_status")
                If aNode Is Nothing Then Return retVal
                ' Only statuses 200 and 206 count as success. Missing nodes leave their parts
                ' empty, so city "Berlin" with code "DE" gives "Berlin,DE", and a reply without a
                ' city gives ",DE".
                If aNode.InnerText = "200" Or aNode.InnerText = "206" Then
                    aNode = aXMLDoc.SelectSingleNode("//geoplugin_city")
                    If aNode IsNot Nothing Then gP_City = aNode.InnerText
                    aNode = aXMLDoc.SelectSingleNode("//geoplugin_countryCode")
                    If aNode IsNot Nothing Then gP_CountryCode = aNode.InnerText
                    Return String.Format("{0},{1}", gP_City, gP_CountryCode)
                Else
                    Return retVal
                End If

            End Using
        Catch es As Exception
            ' On a download or XML error, the full exception text becomes the location string that
            ' every report sends.
            Return es.ToString
        End Try

    End Function
End Class
End Namespace
