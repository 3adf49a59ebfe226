' Choosing a city and refreshing from the stand-in weather site (jobs 3 to 6).
<Collection("Stazione")>
Public Class AggiornamentoTests

    ''' <summary>
    ''' The site fixture that xUnit shares across every class in the Stazione collection, so all
    ''' these tests use one server and one folder of pages; a page a test writes stays there for the
    ''' tests that run after it.
    ''' </summary>
    Private ReadOnly sito As Sito

    Public Sub New(sito As Sito)
        Me.sito = sito
    End Sub

    ''' <summary>
    ''' Reads the Text of the given labels in order, so one Assert.Equal can check several labels
    ''' against an array.
    ''' </summary>
    Private Shared Function Testi(ParamArray etichette() As Label) As String()
        Return etichette.Select(Function(e) e.Text).ToArray()
    End Function

    <Fact>
    Public Sub Citta_scelta_mostra_il_suo_meteo()
        Avvia()
        ScegliCitta("Roma")
        Dim f = Finestra
        Assert.Equal("Roma", f.Label5.Text)
        Assert.Equal({"14", "62", "18", "13:50"}, Testi(f.Label2, f.Label1, f.Label4, f.Label14))
        Assert.Equal({"07:29", "16:40", "11:02", "21:15"}, Testi(f.Label17, f.Label18, f.Label19, f.Label20))
        ' Each day: min, max, precipitation, day of the month.
        Assert.Equal({"8", "15", "0", "15"}, Testi(f.Label6, f.Label7, f.Label26, f.Label54))
        Assert.Equal({"9", "13", "6", "16"}, Testi(f.Label55, f.Label56, f.Label27, f.Label59))
        Assert.Equal({"6", "12", "1", "17"}, Testi(f.Label57, f.Label58, f.Label28, f.Label60))
        ' And rather than AndAlso reads every Visible property, and all four must be True.
        Assert.True(f.Label2.Visible And f.Label14.Visible And f.Label58.Visible And f.Label60.Visible)
        ' A ListBox1 row reads as the value, then " * ", then the row's label.
        Assert.Equal("1016 * Pressione", Riga(23))
        ' The wind arrows and weather icons are picked from the codes read.
        Assert.Equal("SW", d_vent)
        Assert.Equal(11, test_dir_vento)
        Assert.Equal({"SW", "SSE", "N"}, {d_vent_ogg(1), d_vent_ogg(2), d_vent_ogg(3)})
        ' In lettura_meteo_ico2's table, w108 shares image 8 + treds with w8, and w116 takes the
        ' last slot, 25 + treds.
        Assert.Equal({"w3", "w3", "w108", "w116"}, {ico_meteo0, ico_meteo1, ico_meteo2, ico_meteo3})
        ' This checks only that each picture box holds an image, not which image was chosen.
        Assert.True({f.PictureBox3, f.PictureBox4, f.PictureBox11, f.PictureBox12}.All(Function(p) p.Image IsNot Nothing))
    End Sub

    <Fact>
    Public Sub Update_scarica_di_nuovo_le_pagine()
        ' Roma's page is copied under a new city name, so this test can edit it without changing
        ' what other tests read for Roma.
        Dim pagina = File.ReadAllText(Path.Combine(sito.Cartella, "attuale", "Roma.html"))
        sito.Scrivi("attuale/Aggiornata.html", pagina)
        Avvia()
        ScegliCitta("Aggiornata")
        Assert.Equal("14", Finestra.Label2.Text)
        ' Only the temperature text changes, so Label2 moving from 14 to 21 shows that the Label16
        ' refresh fetched the page again.
        sito.Scrivi("attuale/Aggiornata.html", pagina.Replace(">14<", ">21<"))
        Clicca(Finestra.Label16)
        Assert.Equal("21", Finestra.Label2.Text)
    End Sub

    <Fact>
    Public Sub Pagine_senza_marcatore_danno_righe_NA()
        ' Every page the refresh reads for this city is replaced by one with none of the text the
        ' program searches for.
        For Each pagina In {"attuale", "astro", "aggiornamento", "giorni", "vento"}
            sito.Scrivi(pagina & "/Vuota.html", "<html><body>No data</body></html>")
        Next
        Avvia()
        ScegliCitta("Vuota")
        Assert.Equal("N/A * Temp. attuale", Riga(2))
        Assert.Equal("N/A * Sole sorge", Riga(8))
        Assert.Equal("N/A * Prossimo", Riga(14))
        Assert.Equal("N/A * Temp. min", Riga(17))
        Assert.Equal("N/A * Pressione", Riga(23))
        Assert.Equal("N/A * Altitudine", Riga(47))
        Assert.Equal("N/A", Finestra.Label2.Text)
        Assert.True(Finestra.Label2.Visible)
    End Sub

    <Fact>
    Public Sub Unita_scelte_convertono_velocita_e_temperatura()
        ' tip_vel 1 shows MPH, so Roma's wind of 18 km/h becomes 11.2 and shows as 11. tip_gra 1
        ' turns 14 into 14 × 9 / 5 + 32 = 57.2, shown as 57.
        Avvia(Impostazioni("tip_vel 1", "tip_gra 1"))
        ScegliCitta("Roma")
        Assert.Equal("11", Finestra.Label4.Text)
        Assert.Equal("57", Finestra.Label2.Text)
        ' tip_vel 2 shows M/S, so 18 / 3.6 = 5. tip_gra keeps its default, so the temperature
        ' stays 14.
        Avvia(Impostazioni("tip_vel 2"))
        ScegliCitta("Roma")
        Assert.Equal("5", Finestra.Label4.Text)
        Assert.Equal("14", Finestra.Label2.Text)
    End Sub

    <Fact>
    Public Sub Sito_spento_lascia_i_valori_mostrati()
        Avvia()
        ScegliCitta("Roma")
        sito.Ferma()
        ' The server is stopped only around the click. Finally starts it again even if the click
        ' throws, so later tests in the collection still find it running.
        Try
            Clicca(Finestra.Label16)
        Finally
            sito.Avvia()
        End Try
        ' A refresh that cannot reach the site leaves the values from the last good read on
        ' screen.
        Assert.Equal({"14", "13:50", "8"}, Testi(Finestra.Label2, Finestra.Label14, Finestra.Label6))
    End Sub

    <Fact>
    Public Sub Pagina_oraria_legge_il_blocco_dell_ora_attuale()
        ' Midnight counts as hour 24, after the page's last hour.
        Dim ora = If(Now.Hour = 0, 23, Now.Hour)
        Avvia()
        ScegliCitta("Milano")
        Assert.Equal(1, att_met_mod)
        ' The hourly refresh takes the place of the first one: the other pages are read once.
        Assert.Equal(1, Split(Finestra.RichTextBox1.Text, "vento min e max").Length - 1)
        ' The page holds one block per hour. At 09:xx, for example, the labels must read 09:00 and
        ' 69, which proves the current hour's block was read.
        Assert.Equal(ora.ToString("00") & ":00", Finestra.Label14.Text)
        Assert.Equal(CStr(60 + ora), Finestra.Label1.Text)
        Assert.Equal("120 * Altitudine", Riga(47))
        Assert.Equal({"07:55", "1", "6"}, Testi(Finestra.Label17, Finestra.Label6, Finestra.Label7))
    End Sub

    <Fact>
    Public Sub Opzione_GSM_legge_la_pagina_GSM()
        ' With radio1 False, the options window checks RadioButton2 and the refresh reads the GSM
        ' page.
        Avvia(Impostazioni("radio1 False"))
        ScegliCitta("Roma")
        Dim f = Finestra
        Assert.True(Opzioni.RadioButton2.Checked)
        Assert.Equal({"15", "58", "22", "14:10"}, Testi(f.Label2, f.Label1, f.Label4, f.Label14))
        Assert.Equal("14:00 * Aggiornato alle", Riga(13))
        Assert.Equal({"07:29", "6", "12", "17"}, Testi(f.Label17, f.Label57, f.Label58, f.Label60))
        ' On the GSM page, pressure sits in row 39 instead of 23, so row positions depend on which
        ' page was read.
        Assert.Equal("1021 * Pressione", Riga(39))
        Assert.Equal("WSW", d_vent)
    End Sub

End Class
