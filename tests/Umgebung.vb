Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the stand-in service of stubs/Dienst once, on the port of the service address in
''' App.config, and sends the program's http requests to it as their proxy, as start.sh does.
''' </summary>
Friend Module Umgebung
    Friend ReadOnly Log As String = Path.Combine(Path.GetTempPath(), "demoraum-tests.log")
    Private dienst As Dienst

    Friend Sub Vorbereiten(Optional adresse As String = "198.51.100.7")
        If dienst Is Nothing Then
            Dim port = New Uri(New norvetraLizenz.norvetraLizenz().Url).Port
            dienst = New Dienst(port, adresse, Log, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "geodaten.txt"))
            dienst.Starten()
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
            Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
            Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
            Environment.SetEnvironmentVariable("DEMORAUM_LOG", Log)
        End If
        dienst.Adresse = adresse
        File.Delete(Log)
    End Sub

    Friend Function Zeilen(Optional beginn As String = "") As String()
        If Not File.Exists(Log) Then Return New String() {}
        Return File.ReadAllLines(Log).Where(Function(z) z.StartsWith(beginn)).ToArray()
    End Function

    Friend Sub Warten(bedingung As Func(Of Boolean))
        Dim ende = Now.AddSeconds(10)
        While Not bedingung() AndAlso Now < ende
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>A click as the user makes it, through the control's OnClick.</summary>
    Friend Sub Klicken(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs aktion while a timer hands each modal window that opens to antwort, outside the timer's own
    ''' Tick so that a window antwort opens is seen too; returns the windows in order.
    ''' </summary>
    Friend Function MitDialogen(aktion As Action, antwort As Action(Of Form)) As List(Of Form)
        Dim gesehen As New List(Of Form)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso Not gesehen.Contains(f) Then
                                           gesehen.Add(f)
                                           f.BeginInvoke(Sub() antwort(f))
                                       End If
                                   Next
                               End Sub
            t.Start()
            aktion()
        End Using
        Return gesehen
    End Function
End Module
