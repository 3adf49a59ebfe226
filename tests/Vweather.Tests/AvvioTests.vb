' Start, settings, options, an empty city and exit (jobs 1, 2, 3 and 7).
<Collection("Stazione")>
Public Class AvvioTests

    <Fact>
    Public Sub Primo_avvio_scrive_le_impostazioni_predefinite_e_centra_la_finestra()
        ' With no Set.txt, the first start writes the 56 default lines.
        Avvia()
        Dim righe = File.ReadAllLines(FileImpostazioni)
        Dim schermo = Screen.PrimaryScreen.Bounds
        Assert.Equal(56, righe.Length)
        ' Each line is the name padded to eight characters, then the value. The position is half
        ' the screen size minus 256 and 215, rounded by CInt.
        Assert.Equal("posx    " & CInt(schermo.Width / 2 - 256), righe(4))
        Assert.Equal("posy    " & CInt(schermo.Height / 2 - 215), righe(5))
        Assert.Equal("langua  1", righe(7))
        Assert.Equal("NO CITY", Finestra.Label5.Text)
        ' Other tests click these labels for CITY, options, update and exit. And checks all four.
        Assert.True(Finestra.Label3.Visible And Finestra.Label24.Visible And Finestra.Label16.Visible And Finestra.Label12.Visible)
        Assert.Equal("KMH", Finestra.Label72.Text)
    End Sub

    <Fact>
    Public Sub Avvio_applica_il_file_delle_impostazioni()
        ' Impostazioni first runs a start of its own to get the default file, then Avvia starts
        ' again with the edited text.
        Avvia(Impostazioni("tip_vel 1", "langua 0", "moon_vis 1", "posx 100", "posy 60"))
        Assert.Equal("MPH", Finestra.Label72.Text)
        Assert.True(Finestra.ItalianoToolStripMenuItem.Checked)
        Assert.False(Finestra.IngleseToolStripMenuItem.Checked)
        ' The array is indexed by DayOfWeek, where Sunday is 0.
        Assert.Equal({"Domenica", "Lunedì", "Martedì", "Mercoledì", "Giovedì", "Venerdì", "Sabato"}(Today.DayOfWeek), Finestra.Label21.Text)
        Assert.True(Finestra.PictureBox62.Visible And Finestra.PictureBox63.Visible And Finestra.PictureBox64.Visible)
        ' moon_vis 1 shows PictureBox62 to 64 and hides the day-of-month labels Label54, Label59
        ' and Label60.
        Assert.False(Finestra.Label54.Visible Or Finestra.Label59.Visible Or Finestra.Label60.Visible)
        Assert.Equal(100, posx)
        Assert.Equal(60, posy)
    End Sub

    <Fact>
    Public Sub File_illeggibile_prende_i_predefiniti_e_lo_riscrive()
        ' Garbled numeric lines: each takes its default, the other settings stay and the file is
        ' rewritten.
        Avvia(Impostazioni("tip_gra x", "moon_vis x", "sel_ski x", "tip_vel 2"))
        ' Avvia cleared tip_gra to Nothing, so "0" can only come from the default applied to the
        ' garbled line.
        Assert.Equal("0", tip_gra)
        Dim righe = File.ReadAllLines(FileImpostazioni)
        ' moon_vis is already eight characters long, so no space separates its name from its
        ' value.
        Assert.Equal({"tip_gra 0", "moon_vis0", "sel_ski 1"}, {righe(10), righe(45), righe(9)})
        Assert.Equal("M/S", Finestra.Label72.Text)
        ' A file that is not a settings file at all: its lines read as empty, each checked setting
        ' takes its default, and the file is written back in full.
        Avvia("not a settings file")
        righe = File.ReadAllLines(FileImpostazioni)
        ' The last of the 56 lines is text10 with its default of 30.
        Assert.Equal(56, righe.Length)
        Assert.Equal("sel_ski 1", righe(9))
        Assert.Equal("text10  30", righe(55))
        Assert.Equal("KMH", Finestra.Label72.Text)
    End Sub

    <Fact>
    Public Sub Opzioni_chiuse_restano_al_prossimo_avvio()
        Avvia()
        Clicca(Finestra.Label24)
        Assert.True(Opzioni.Visible)
        Opzioni.CheckBox4.Checked = True
        Opzioni.CheckBox1.Checked = True
        Opzioni.RadioButton2.Checked = True
        Opzioni.TextBox10.Text = "45"
        ' Closing Form5 writes the choices to Set.txt, and ssound is already 1 from the choices
        ' made.
        Opzioni.Close()
        Assert.False(Opzioni.Visible)
        Assert.Equal(1, ssound)
        ' Avvia deletes Set.txt and writes this saved text back, so the next start reads exactly
        ' what closing the options stored.
        Avvia(File.ReadAllText(FileImpostazioni))
        Assert.True(Opzioni.CheckBox4.Checked)
        Assert.True(Opzioni.CheckBox1.Checked)
        Assert.True(Opzioni.RadioButton2.Checked)
        Assert.Equal("45", Opzioni.TextBox10.Text)
    End Sub

    <Fact>
    Public Sub Citta_vuota_non_scarica_nulla()
        Avvia()
        ' An empty answer in the CITY box keeps NO CITY and leaves ListBox1 without rows, so no
        ' refresh ran.
        ScegliCitta("")
        Assert.Equal("NO CITY", Finestra.Label5.Text)
        Assert.Equal(0, Finestra.ListBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub Exit_salva_le_impostazioni_e_chiude_la_finestra()
        Avvia()
        Dim stazione = Finestra
        Opzioni.CheckBox5.Checked = True
        ' The options window is never closed here, so the check5 line can only have been saved by
        ' the exit through Label12.
        Clicca(stazione.Label12)
        Assert.True(stazione.IsDisposed)
        Assert.Contains("check5  True", File.ReadAllLines(FileImpostazioni))
    End Sub

End Class
