Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program as a user does: its own windows, clicks on its labels, its InputBox answered.
Friend Module Stazione

    Friend ReadOnly Property Finestra As Form1
        Get
            Return Vweather.My.MyProject.Forms.Form1
        End Get
    End Property

    Friend ReadOnly Property Opzioni As Form5
        Get
            Return Vweather.My.MyProject.Forms.Form5
        End Get
    End Property

    Friend ReadOnly Property FileImpostazioni As String
        Get
            Return Path.Combine(Application.StartupPath, "VWS", "Set.txt")
        End Get
    End Property

    ' Starts the program anew: new windows, Set.txt holding impostazioni (no file when Nothing),
    ' then the station window shown, which loads the settings.
    Sub Avvia(Optional impostazioni As String = Nothing)
        Vweather.My.MyProject.Forms.Form1 = Nothing
        Vweather.My.MyProject.Forms.Form5 = Nothing
        ' A new process has no temperature unit yet, and the default settings do not set one.
        tip_gra = Nothing
        If File.Exists(FileImpostazioni) Then File.Delete(FileImpostazioni)
        If impostazioni IsNot Nothing Then
            Directory.CreateDirectory(Path.GetDirectoryName(FileImpostazioni))
            File.WriteAllText(FileImpostazioni, impostazioni)
        End If
        Finestra.Show()
        Application.DoEvents()
    End Sub

    ' The Set.txt of a first start, with the named lines given other values, as "tip_vel 1".
    Function Impostazioni(ParamArray modifiche() As String) As String
        Avvia()
        Dim righe = File.ReadAllLines(FileImpostazioni)
        For Each modifica In modifiche
            Dim nome = modifica.Split(" "c)(0)
            Dim i = Array.FindIndex(righe, Function(r) r.Substring(0, 8).TrimEnd() = nome)
            righe(i) = nome.PadRight(8) & modifica.Substring(nome.Length + 1)
        Next
        Return String.Join(vbLf, righe)
    End Function

    Sub Clicca(controllo As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controllo, {EventArgs.Empty})
    End Sub

    ' Clicks CITY and types citta into the InputBox the program opens, then OK.
    Sub ScegliCitta(citta As String)
        Dim risposta As New Timer With {.Interval = 100}
        AddHandler risposta.Tick,
            Sub()
                Dim domanda = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Text = "CITY")
                If domanda Is Nothing Then Exit Sub
                risposta.Stop()
                Dim controlli = Tutti(domanda)
                controlli.OfType(Of TextBox).First().Text = citta
                controlli.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        risposta.Start()
        Clicca(Finestra.Label3)
        risposta.Dispose()
    End Sub

    Private Function Tutti(contenitore As Control) As IEnumerable(Of Control)
        Return contenitore.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Tutti(c)))
    End Function

    ' The value of row riga of ListBox1, the refresh's rows.
    Function Riga(n As Integer) As String
        Return Finestra.ListBox1.Items(n).ToString()
    End Function

End Module

' The stand-in weather site, served from a copy of stubs/site that a test may change.
Public Class Sito
    Implements IDisposable

    Private processo As Process
    Friend ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "vweather-sito-" & Process.GetCurrentProcess().Id)

    Public Sub New()
        Dim radice = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(radice, "stubs", "site"))
            radice = Path.GetDirectoryName(radice.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Dim origine = Path.Combine(radice, "stubs", "site")
        For Each pagina In Directory.GetFiles(origine, "*", SearchOption.AllDirectories)
            Scrivi(pagina.Substring(origine.Length + 1), File.ReadAllText(pagina))
        Next
        Avvia()
    End Sub

    ' Puts a page on the site, as "attuale/Roma.html".
    Sub Scrivi(indirizzo As String, testo As String)
        Dim destinazione = Path.Combine(Cartella, indirizzo)
        Directory.CreateDirectory(Path.GetDirectoryName(destinazione))
        File.WriteAllText(destinazione, testo)
    End Sub

    Sub Avvia()
        Dim avvio As New ProcessStartInfo("python3", "-m http.server 8765 --bind 127.0.0.1 --directory """ & Cartella & """") With
            {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        processo = Process.Start(avvio)
        processo.BeginErrorReadLine()
        processo.BeginOutputReadLine()
        For tentativo = 1 To 100
            Try
                Using prova As New Net.Sockets.TcpClient("127.0.0.1", 8765)
                    Exit Sub
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Sub Ferma()
        processo.Kill()
        processo.WaitForExit()
    End Sub

    ' Stops the site when the tests end, and removes its copy and the settings the tests wrote.
    Public Sub Dispose() Implements IDisposable.Dispose
        Ferma()
        Directory.Delete(Cartella, True)
        Directory.Delete(Path.GetDirectoryName(FileImpostazioni), True)
    End Sub

End Class

<CollectionDefinition("Stazione")>
Public Class CollezioneStazione
    Implements ICollectionFixture(Of Sito)
End Class
