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
