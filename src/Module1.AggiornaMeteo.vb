Partial Module Module1

    ' Blocks cut from the downloaded pages: 1 current conditions, 2 sun and moon, 3 update times,
    ' 4 to 6 the three forecast days, 8 to 10 their wind and pressure.
    Public dati(15) As String
    ' Page markers, set by mapas.
    Public marcatori(12) As String
    Public a1 As Integer
    Public a2 As Integer
    Public a3 As Integer
    Public ddati As Integer
    Public tot_giorni As Integer
    Public att_mod As Integer
    Public att_met_mod As Integer
    Public in_aggi As Integer
    Public web_on As Integer
    Public nofileweb As Integer
    Public sifileweb As Integer
    ' Nonzero until the first refresh, which therefore does not beep.
    Public primavv As Integer = 1
    Public stringa As String
    Public citta_scelta As String
    ' Page addresses: each page is the first part, the city, then the second part.
    Public meta As String
    Public meta1 As String
    Public metb As String
    Public metb1 As String
    Public metc As String
    Public metc1 As String
    Public metd As String
    Public metd1 As String
    Public mete As String
    Public mete1 As String
    Public metgsm As String
    Public metgsm1 As String
    Public pagina_oraria As String
    Public fine_ora As String
    Public inizio_ora As String
    Public link_orario As String

    Public Sub aggiorna_meteo()
        ' The GSM option has its own refresh, and nothing below runs for it.
        If Form5.RadioButton2.Checked = True Then
            aggiorna_meteo_gsm()
            Exit Sub
        End If

        mapas()
        nofileweb = 0
        sifileweb = 0
        Form1.Timer28.Enabled = True

        Threading.Thread.Sleep(150)

        ' From here on, any runtime error skips to the next statement. A Mid with a zero or
        ' negative start or length, or a ListBox1 index past the last row, is passed over
        ' silently.
        On Error Resume Next
        If Form5.CheckBox12.Checked = True Then
            disattiva_offus()
        End If

        If web_on = 0 Then
            Form1.PictureBox13.Visible = False
            Exit Sub
        End If

        ' No city chosen: the update flag is cleared and nothing is downloaded.
        If Form1.Label5.Text = "NO CITY" Then
            Form1.PictureBox13.Visible = False
            in_aggi = 0
            Exit Sub
        End If

        in_aggi = 1
        prepara_listbox()
        ddati = 1

        ' This clears dati(0) to dati(15). This run fills only slots 1 to 6 and 8 to 10.
        Dim i As Integer = 0
        While i < 16
            dati(i) = ""
            i = i + 1
        End While

        ' No beep when primavv is nonzero. It is cleared right after, so later refreshes beep if
        ' the option and ssound allow it.
        If primavv = 0 Then
            If Form5.CheckBox4.Checked = True Then
                If ssound = 1 Then
                    My.Computer.Audio.Play(My.Resources.beep_23, AudioPlayMode.Background)
                End If
            End If
        End If

        primavv = 0
        Dim wdata As String = Nothing

        ' A request for the alternate method is used by one run only. The next refresh goes back
        ' to method 0 unless the page again shows link_orario.
        If att_mod = 0 Then
            att_met_mod = 0
        Else
            att_met_mod = 1
            att_mod = 0
        End If

        change_metod()

        Select Case att_met_mod

            Case 0
                Form1.RichTextBox3.Text = ""
                stringa = meta & citta_scelta & meta1
                wdata = DownloadHTMLPage(stringa)
                Form1.TextBox1.Text = ""

                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " dati meteo attuale                       " & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

                If wdata IsNot Nothing Then

                    Form1.TextBox1.Text = wdata
                    ' DoEvents lets pending paint messages run so the PictureBox13 change shows
                    ' before the UI thread is held again.
                    Application.DoEvents()

                    Form1.PictureBox13.Visible = False
                    Threading.Thread.Sleep(150)

                    If InStr(Form1.TextBox1.Text, link_orario) <> 0 Then
                        att_mod = 1
                        ' The page holds the link_orario marker, so the whole refresh reruns with
                        ' att_mod = 1, taking the Case 1 download. That call does the whole
                        ' refresh, so this call ends when it returns.
                        aggiorna_meteo()
                        Exit Sub
                    End If

                    If InStr(Form1.TextBox1.Text, marcatori(1)) <> 0 Then

                        a1 = InStr(Form1.TextBox1.Text, marcatori(1))

                        If InStr(Form1.TextBox1.Text, marcatori(2)) <> 0 Then

                            ' The end marker is searched from a1. If marcatori(2) occurs only before
                            ' a1, a2 is 0 and the Mid below fails.
                            a2 = InStr(a1, Form1.TextBox1.Text, marcatori(2))
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, a1, a2 - a1)
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                            dati(1) = Mid(Form1.TextBox1.Text, a1, a2 - a1)
                            dati(1) = Form1.TextBox1.Text

                        End If
                    Else

                        ' Assigning Items.Item replaces an existing row and never adds one. Rows
                        ' beyond the list's count are skipped by the error handler.
                        Form1.ListBox1.Items.Item(1) = "N/A * Icona meteo"
                        Form1.ListBox1.Items.Item(2) = "N/A * Temp. attuale"
                        Form1.ListBox1.Items.Item(3) = "N/A * Umidita attuale"
                        Form1.ListBox1.Items.Item(4) = "N/A * Direzione vento"
                        Form1.ListBox1.Items.Item(5) = "N/A * Velocità vento"
                        Form1.ListBox1.Items.Item(6) = "N/A * Aggiornato alle"

                    End If
                End If

            Case 1
                att_mod = 0
                Form1.RichTextBox3.Text = ""

                stringa = pagina_oraria & citta_scelta
                wdata = DownloadHTMLPage(stringa)
                Form1.TextBox1.Text = ""

                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " dati meteo attuale                       " & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

                ' The current hour as two digits, for example "14" at 14:30:05.
                Dim orario As String = Format(TimeOfDay, "HH")

                If wdata IsNot Nothing Then
                    Form1.TextBox1.Text = wdata
                End If


                Form1.ListBox3.Items.Clear()

                For i = 1 To Len(Form1.TextBox1.Text)

                    ' The slice is exactly 10 characters, so inizio_ora can only match if it is
                    ' 10 characters long. The two characters after it must be numeric to
                    ' count as an hour label.
                    If Mid(Form1.TextBox1.Text, i, 10) = inizio_ora Then

                        ' inizio controllo ora

                        If IsNumeric(Mid(Form1.TextBox1.Text, i + 10, 2)) = True Then

                            Form1.ListBox3.Items.Add(Mid(Form1.TextBox1.Text, i + 10, 2))

                        End If

                    End If
                Next

                ' This removes repeated hour labels and keeps the first occurrence of each in page
                ' order.
                Dim coll As New ArrayList

                For i = 0 To Form1.ListBox3.Items.Count - 1

                    Dim gia_presente As Boolean = False

                    For b As Integer = 0 To i - 1

                        If Form1.ListBox3.Items.Item(i) = Form1.ListBox3.Items.Item(b) Then
                            gia_presente = True
                            Exit For
                        End If

                    Next

                    If gia_presente = False Then
                        coll.Add(Form1.ListBox3.Items.Item(i))
                    End If

                Next

                Form1.ListBox3.Items.Clear()
                Form1.ListBox3.Items.AddRange(coll.ToArray)
                coll = Nothing

                ' *********************

                Dim inizio_blocco As String

                ' Midnight compares as 24 and not 0, so it does not fall below every listed hour.
                If orario = "00" Then
                    orario = "24"
                End If

                Select Case Form1.ListBox3.Items.Count

                    ' With no hour labels found, this step is skipped and dati(1) stays empty.
                    Case 0
                        GoTo fine_caso1

                    Case 1
                        inizio_blocco = inizio_ora & Form1.ListBox3.Items.Item(0)

                    Case Is > 1

                        For i = 0 To Form1.ListBox3.Items.Count - 1
                            If orario = Form1.ListBox3.Items.Item(i) Then
                                inizio_blocco = inizio_ora & Form1.ListBox3.Items.Item(i)
                                GoTo procced
                            End If
                        Next

                        ' Before the first listed hour, the first one is used. Otherwise the last
                        ' label in list order that is numerically below the current hour is kept.
                        ' An exact match was already taken above.
                        If Val(orario) < Val(Form1.ListBox3.Items.Item(0)) Then
                            inizio_blocco = inizio_ora & Form1.ListBox3.Items.Item(0)
                        Else

                            For i = 0 To Form1.ListBox3.Items.Count - 1
                                If Val(orario) > Val(Form1.ListBox3.Items.Item(i)) Then
                                    inizio_blocco = inizio_ora & Form1.ListBox3.Items.Item(i)
                                End If
                            Next
                        End If

                End Select

procced:

                If InStr(Form1.TextBox1.Text, inizio_blocco) <> 0 Then

                    Application.DoEvents()
                    a1 = InStr(Form1.TextBox1.Text, inizio_blocco)
                    a2 = InStr(a1, Form1.TextBox1.Text, fine_ora)

                    If a2 <> 0 Then

                        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, a1, a2 - a1)
                        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                        dati(1) = Mid(Form1.TextBox1.Text, a1, a2 - a1)
                    End If
                Else

                    Form1.ListBox1.Items.Item(1) = "N/A - Icona meteo"
                    Form1.ListBox1.Items.Item(2) = "N/A - Temp. attuale"
                    Form1.ListBox1.Items.Item(3) = "N/A - Umidita attuale"
                    Form1.ListBox1.Items.Item(4) = "N/A - Direzione vento"
                    Form1.ListBox1.Items.Item(5) = "N/A - Velocità vento"
                    Form1.ListBox1.Items.Item(6) = "N/A - Aggiornato alle"

                End If

fine_caso1:
        End Select


        ' *********************

        Application.DoEvents()
        Form1.PictureBox13.Visible = True
        Threading.Thread.Sleep(150)

        Form1.TextBox1.Text = ""
        Form1.RichTextBox3.Text = ""
        stringa = metb & citta_scelta & metb1

        wdata = DownloadHTMLPage(stringa)
        Form1.TextBox1.Text = ""
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " Sole e luna                              " & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

        If wdata IsNot Nothing Then

            Form1.TextBox1.Text = wdata
            Application.DoEvents()

            Form1.PictureBox13.Visible = False
            Threading.Thread.Sleep(150)

            If InStr(Form1.TextBox1.Text, marcatori(3)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, marcatori(3))
                a2 = InStr(a1, Form1.TextBox1.Text, marcatori(4))

                If a2 <> 0 Then

                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, a1, a2 - a1)
                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                    dati(2) = Mid(Form1.TextBox1.Text, a1, a2 - a1)
                End If
            Else

                Form1.ListBox1.Items.Item(8) = "N/A * Sole sorge"
                Form1.ListBox1.Items.Item(9) = "N/A * Sole tramonta"
                Form1.ListBox1.Items.Item(10) = "N/A * Luna leva"
                Form1.ListBox1.Items.Item(11) = "N/A * Luna cala"

            End If

        End If

        ' *********************

        Application.DoEvents()
        Form1.PictureBox13.Visible = True
        Threading.Thread.Sleep(150)

        Form1.TextBox1.Text = ""
        Form1.RichTextBox3.Text = ""
        stringa = metc & citta_scelta & metc1

        wdata = DownloadHTMLPage(stringa)
        Form1.TextBox1.Text = ""
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " Aggiornamento                            " & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

        If wdata IsNot Nothing Then

            Form1.TextBox1.Text = wdata
            Application.DoEvents()

            Form1.PictureBox13.Visible = False
            Threading.Thread.Sleep(150)

            If InStr(Form1.TextBox1.Text, marcatori(5)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, marcatori(5))
                a2 = InStr(a1, Form1.TextBox1.Text, marcatori(6))

                If a2 <> 0 Then

                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, a1, a2 - a1)
                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                    Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                    dati(3) = Mid(Form1.TextBox1.Text, a1, a2 - a1)
                End If
            Else

                Form1.ListBox1.Items.Item(13) = "N/A * Aggiornato alle"
                Form1.ListBox1.Items.Item(14) = "N/A * Prossimo"
            End If

        End If

        If InStr(Form1.TextBox1.Text, marcatori(5)) <> 0 Then
            a1 = InStr(Form1.TextBox1.Text, marcatori(5))

            If InStr(a1, Form1.TextBox1.Text, marcatori(7)) <> 0 Then

            End If
        Else
            Form1.ListBox1.Items.Item(47) = "N/A * Altitudine"
        End If

        '*********************

        Application.DoEvents()
        Form1.PictureBox13.Visible = True
        Threading.Thread.Sleep(150)

        Form1.TextBox1.Text = ""
        Form1.RichTextBox3.Text = ""
        stringa = metd & citta_scelta & metd1

        wdata = DownloadHTMLPage(stringa)
        Form1.TextBox1.Text = ""
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -------------------------------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " Icona meteo,Temp. min,Temp. max,Precipitazione,Direzione vento                          " & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -------------------------------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

        ' Forecast days go into dati(4) to dati(6). The loop stops after three.
        ddati = 4

        If wdata IsNot Nothing Then

            Form1.TextBox1.Text = wdata
            Application.DoEvents()

            Form1.PictureBox13.Visible = False
            Threading.Thread.Sleep(150)

            If InStr(Form1.TextBox1.Text, marcatori(2)) Then

                a1 = InStr(Form1.TextBox1.Text, marcatori(2))
                tot_giorni = 0
                Form1.RichTextBox2.Text = Form1.TextBox1.Text

                For i = 1 To Len(Form1.TextBox1.Text)

                    ' marcatori(8) is compared on a 10-character slice, so it must be 10 characters
                    ' long to ever match.
                    If Mid(Form1.TextBox1.Text, i, 10) = marcatori(8) Then
                        If InStr(i, Form1.TextBox1.Text, marcatori(9)) <> 0 Then
                            a2 = InStr(i, Form1.TextBox1.Text, marcatori(9)) + 7
                            ' The slice starts 10 characters before the marcatori(8) marker and
                            ' ends 11 before a2. Example: i = 100 and marcatori(9) at 150 gives
                            ' a2 = 157, a length of 57, and characters 90 to 146. If i <= 10 the
                            ' start is not positive and the error is passed over.
                            dati(ddati) = Mid(Form1.TextBox1.Text, i - 10, a2 - i)

                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, i - 10, a2 - i)
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

                            ddati = ddati + 1
                            tot_giorni = tot_giorni + 1
                        End If

                    End If

                    If tot_giorni = 3 Then
                        Exit For
                    End If
                Next
            Else

                Form1.ListBox1.Items.Item(16) = "N/A * Icona meteo"
                Form1.ListBox1.Items.Item(17) = "N/A * Temp. min"
                Form1.ListBox1.Items.Item(18) = "N/A * Temp. max"
                Form1.ListBox1.Items.Item(19) = "N/A * Precipitazione"
                Form1.ListBox1.Items.Item(20) = "N/A * Direzione vento"

                Form1.ListBox1.Items.Item(43) = "N/A * Data oggi"
                Form1.ListBox1.Items.Item(44) = "N/A * Data domani"
                Form1.ListBox1.Items.Item(45) = "N/A * Data dopo domani"


            End If

        End If

        ' *********************

        Application.DoEvents()
        Form1.PictureBox13.Visible = True
        Threading.Thread.Sleep(150)

        Form1.TextBox1.Text = ""
        Form1.RichTextBox3.Text = ""

        stringa = mete & citta_scelta & mete1
        wdata = DownloadHTMLPage(stringa)

        Form1.TextBox1.Text = ""
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -------------------------------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " vento min e max,pressione                                    " & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -------------------------------------------------------------" & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

        ' Wind and pressure days go into dati(8) to dati(10).
        ddati = 8

        If wdata IsNot Nothing Then

            Form1.TextBox1.Text = wdata
            Application.DoEvents()

            Form1.PictureBox13.Visible = False
            Threading.Thread.Sleep(150)

            If InStr(Form1.TextBox1.Text, marcatori(10)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, marcatori(10))
                tot_giorni = 0

                For i = a1 To Len(Form1.TextBox1.Text)
                    ' The loop counter is not used. Each hit moves a1 past the block. If
                    ' marcatori(12) is missing, a1 stays put and the For bound alone limits the
                    ' repeats.
                    If InStr(a1, Form1.TextBox1.Text, marcatori(11)) <> 0 Then
                        a2 = InStr(a1, Form1.TextBox1.Text, marcatori(11))
                        If InStr(a2, Form1.TextBox1.Text, marcatori(12)) <> 0 Then
                            a3 = InStr(a2, Form1.TextBox1.Text, marcatori(12))

                            ' The slice runs from the marcatori(11) match through the 10th
                            ' character counted from the start of the marcatori(12) match.
                            ' Example: a2 = 200 and a3 = 260 gives a length of 70, characters 200
                            ' to 269, and the next search starts at 270.
                            dati(ddati) = Mid(Form1.TextBox1.Text, a2, a3 - a2 + 10)
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & Mid(Form1.TextBox1.Text, a2, a3 - a2 + 10)
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                            Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

                            tot_giorni = tot_giorni + 1
                            ddati = ddati + 1

                            a1 = a3 + 10
                        End If

                        If tot_giorni = 3 Then
                            Exit For
                        End If

                    End If
                Next
            Else

                Form1.ListBox1.Items.Item(21) = "N/A * Vel. vento min"
                Form1.ListBox1.Items.Item(22) = "N/A * Vel. vento max"
                Form1.ListBox1.Items.Item(23) = "N/A * Pressione"

            End If

        End If

        Application.DoEvents()
        Form1.PictureBox13.Visible = True
        Threading.Thread.Sleep(150)
        Form1.TextBox1.Text = ""

        ' ****************************************************************
        Select Case att_met_mod

            ' The reader for current conditions and altitude follows the same att_met_mod that
            ' chose the download above.
            Case 0
                lettura_meteo_attuale()

            Case 1
                lettura_meteo_attuale_tot()
                lettura_alt1()

        End Select


        lettura_sole_luna()
        lettura_aggiornamento()
        ' Method 0 reads altitude here, after the update time. Method 1 already read it with
        ' lettura_alt1.
        If att_met_mod = 0 Then lettura_alt()
        lettura_primo_giorno_A()
        lettura_primo_giorno_B()

        visualizza_dati()

    End Sub

    ''' <summary>
    ''' Sets the weather site's page addresses from the setting sito_meteo in App.config, and the
    ''' markers of the pages' format that aggiorna_meteo and the readers cut the pages with.
    ''' </summary>
    Sub mapas()
        Dim sito As String = System.Configuration.ConfigurationManager.AppSettings("sito_meteo")
        If sito = "" Then sito = "http://127.0.0.1:8765/"
        meta = sito & "attuale/"
        meta1 = ".html"
        metb = sito & "astro/"
        metb1 = ".html"
        metc = sito & "aggiornamento/"
        metc1 = ".html"
        metd = sito & "giorni/"
        metd1 = ".html"
        mete = sito & "vento/"
        mete1 = ".html"
        metgsm = sito & "gsm/"
        metgsm1 = ".html"
        pagina_oraria = sito & "orario/"
        marcatori(1) = "<div class=""attuale"">"
        marcatori(2) = "</div>"
        marcatori(3) = "<div class=""astro"">"
        marcatori(4) = "</div>"
        marcatori(5) = "<div class=""aggiornamento"">"
        marcatori(6) = "</div>"
        ' The altitude field of the update block.
        marcatori(7) = "class=""alt"">"
        ' A forecast day: its date (10 characters, dd/mm/yyyy) just before this 10-character
        ' marker, its fields, then the end of the day.
        marcatori(8) = "<!--gio-->"
        marcatori(9) = "</li>"
        ' The wind page, and each of its days; the day's end marker is 10 characters long.
        marcatori(10) = "<div class=""vento"">"
        marcatori(11) = "<section>"
        marcatori(12) = "</section>"
        ' The hourly page: each hour starts with inizio_ora (10 characters) and its two digits,
        ' and ends with fine_ora. A current page holding link_orario sends the refresh to the
        ' hourly page.
        fine_ora = "</tr>"
        inizio_ora = "data-ora="""
        link_orario = "<a class=""orario"""
    End Sub

    ''' <summary>
    ''' The text of the page at url, or Nothing when it cannot be had.
    ''' </summary>
    Function DownloadHTMLPage(ByVal url As String) As String
        On Error GoTo nessuna_pagina
        Dim client As New System.Net.WebClient
        client.Encoding = System.Text.Encoding.UTF8
        DownloadHTMLPage = client.DownloadString(url)
        client.Dispose()
        Exit Function
nessuna_pagina:
        DownloadHTMLPage = Nothing
    End Function

    ''' <summary>
    ''' Starts the refresh log in RichTextBox1 for the method in att_met_mod.
    ''' </summary>
    Sub change_metod()
        Form1.RichTextBox1.Text = " Metodo " & att_met_mod & vbCrLf
    End Sub

    ''' <summary>
    ''' Ends the dimming of the window for the refresh.
    ''' </summary>
    Sub disattiva_offus()
        Form1.Opacity = 1
    End Sub

    ''' <summary>
    ''' Empties ListBox1 and gives it rows 0 to 47, so that any of them can be replaced.
    ''' </summary>
    Sub prepara_listbox()
        Form1.ListBox1.Items.Clear()
        For i As Integer = 0 To 47
            Form1.ListBox1.Items.Add("")
        Next
    End Sub

    ' The value of a field of a block, written as class="campo">value<, or N/A when the block has
    ' no such field.
    Private Function estrai(ByVal blocco As String, ByVal campo As String) As String
        Dim segno As String = "class=""" & campo & """>"
        Dim inizio As Integer = InStr(blocco, segno)
        If inizio = 0 Then Return "N/A"
        inizio = inizio + Len(segno)
        Return Trim(Mid(blocco, inizio, InStr(inizio, blocco & "<", "<") - inizio))
    End Function

    ' Replaces row riga of ListBox1 with "value * description". An empty block, one that was not
    ' downloaded or not found, leaves the row as it is.
    Private Sub scrivi_riga(ByVal riga As Integer, ByVal blocco As String, ByVal campo As String, ByVal descrizione As String)
        If blocco = "" Then Exit Sub
        Form1.ListBox1.Items.Item(riga) = estrai(blocco, campo) & " * " & descrizione
    End Sub

    ' The value of row riga of ListBox1: the text before its first space.
    Private Function valore(ByVal riga As Integer) As String
        Return Split(Form1.ListBox1.Items.Item(riga), " ")(0)
    End Function

    ' Shows testo on etichetta; an empty value leaves the label as it was.
    Private Sub mostra(ByVal etichetta As Label, ByVal testo As String)
        If testo = "" Then Exit Sub
        etichetta.Text = testo
        etichetta.Visible = True
    End Sub

    ' Rows 1 to 6 from the current conditions block.
    Sub lettura_meteo_attuale()
        scrivi_riga(1, dati(1), "ico", "Icona meteo")
        scrivi_riga(2, dati(1), "temp", "Temp. attuale")
        scrivi_riga(3, dati(1), "umid", "Umidita attuale")
        scrivi_riga(4, dati(1), "dirv", "Direzione vento")
        scrivi_riga(5, dati(1), "velv", "Velocità vento")
        scrivi_riga(6, dati(1), "oss", "Aggiornato alle")
    End Sub

    ' Rows 1 to 6 from the block of the hourly page (method 1). The block has the fields of the
    ' current conditions but no time of its own: its hour, after inizio_ora, is the time.
    Sub lettura_meteo_attuale_tot()
        lettura_meteo_attuale()
        If dati(1) <> "" Then Form1.ListBox1.Items.Item(6) = Mid(dati(1), Len(inizio_ora) + 1, 2) & ":00 * Aggiornato alle"
    End Sub

    ' Rows 8 to 11 from the sun and moon block.
    Sub lettura_sole_luna()
        scrivi_riga(8, dati(2), "alba", "Sole sorge")
        scrivi_riga(9, dati(2), "tramonto", "Sole tramonta")
        scrivi_riga(10, dati(2), "lunasorge", "Luna leva")
        scrivi_riga(11, dati(2), "lunacala", "Luna cala")
    End Sub

    ' Rows 13 and 14 from the update block.
    Sub lettura_aggiornamento()
        scrivi_riga(13, dati(3), "agg", "Aggiornato alle")
        scrivi_riga(14, dati(3), "pross", "Prossimo")
    End Sub

    ' Row 47, the altitude, from the update block (method 0).
    Sub lettura_alt()
        scrivi_riga(47, dati(3), "alt", "Altitudine")
    End Sub

    ' Row 47, the altitude, from the block of the hourly page (method 1).
    Sub lettura_alt1()
        scrivi_riga(47, dati(1), "alt", "Altitudine")
    End Sub

    ' The three forecast days from dati(4) to dati(6): rows 16, 24 and 32 onwards hold the icon
    ' code, temperature min and max, precipitation and wind direction; rows 43 to 45 the dates,
    ' the first 10 characters of each block.
    Sub lettura_primo_giorno_A()
        Dim date_giorni() As String = {"Data oggi", "Data domani", "Data dopo domani"}
        For k As Integer = 0 To 2
            scrivi_riga(16 + 8 * k, dati(4 + k), "ico", "Icona meteo")
            scrivi_riga(17 + 8 * k, dati(4 + k), "tmin", "Temp. min")
            scrivi_riga(18 + 8 * k, dati(4 + k), "tmax", "Temp. max")
            scrivi_riga(19 + 8 * k, dati(4 + k), "prec", "Precipitazione")
            scrivi_riga(20 + 8 * k, dati(4 + k), "dirv", "Direzione vento")
            If dati(4 + k) <> "" Then Form1.ListBox1.Items.Item(43 + k) = Left(dati(4 + k), 10) & " * " & date_giorni(k)
        Next
    End Sub

    ' Wind min and max and pressure of the three days, from dati(8) to dati(10), in rows 21 to 23,
    ' 29 to 31 and 37 to 39.
    Sub lettura_primo_giorno_B()
        For k As Integer = 0 To 2
            scrivi_riga(21 + 8 * k, dati(8 + k), "vmin", "Vel. vento min")
            scrivi_riga(22 + 8 * k, dati(8 + k), "vmax", "Vel. vento max")
            scrivi_riga(23 + 8 * k, dati(8 + k), "press", "Pressione")
        Next
    End Sub

    ''' <summary>
    ''' Shows the rows of ListBox1 on their labels, then the wind arrows and the weather icons.
    ''' A row with no value leaves its label as it was.
    ''' </summary>
    Sub visualizza_dati()
        On Error Resume Next
        Dim temp As String = valore(2)
        If tip_gra = 1 And IsNumeric(temp) Then temp = Math.Round(Val(temp) * 9 / 5 + 32)
        mostra(Form1.Label2, temp)
        mostra(Form1.Label1, valore(3))
        ' The site gives km/h; Label72 names the unit tip_vel selects.
        Dim vel As String = valore(5)
        If IsNumeric(vel) Then
            Select Case tip_vel
                Case 1
                    vel = Math.Round(Val(vel) / 1.609)
                Case 2
                    vel = Math.Round(Val(vel) / 3.6)
            End Select
        End If
        mostra(Form1.Label4, vel)
        mostra(Form1.Label14, valore(6))
        mostra(Form1.Label17, valore(8))
        mostra(Form1.Label18, valore(9))
        mostra(Form1.Label19, valore(10))
        mostra(Form1.Label20, valore(11))
        Dim t_min() As Label = {Form1.Label6, Form1.Label55, Form1.Label57}
        Dim t_max() As Label = {Form1.Label7, Form1.Label56, Form1.Label58}
        Dim prec() As Label = {Form1.Label26, Form1.Label27, Form1.Label28}
        Dim giorno() As Label = {Form1.Label54, Form1.Label59, Form1.Label60}
        For k As Integer = 0 To 2
            mostra(t_min(k), valore(17 + 8 * k))
            mostra(t_max(k), valore(18 + 8 * k))
            mostra(prec(k), valore(19 + 8 * k))
            ' The day of the month is the start of the date dd/mm/yyyy.
            Dim data As String = valore(43 + k)
            If IsNumeric(Left(data, 2)) Then data = Left(data, 2)
            mostra(giorno(k), data)
        Next
        direzione_attuale = valore(4)
        direzione_oggi = valore(20)
        direzione_domani = valore(28)
        direzione_dopo_domani = valore(36)
        direzione_del_vento()
        direzione_vento_giornata_oggi()
        direzione_vento_giornata_domani()
        direzione_vento_giornata_dopo_domani()
        lettura_meteo()
        lettura_meteo_giornata()
        lettura_meteo_domani()
        lettura_meteo_dopodomani()
    End Sub

    ''' <summary>
    ''' The refresh of the GSM option: the site's GSM page holds every block in one download, and
    ''' dati() is cut from it with the same markers as aggiorna_meteo, for the same readers.
    ''' </summary>
    Public Sub aggiorna_meteo_gsm()
        mapas()
        On Error Resume Next
        If web_on = 0 Or Form1.Label5.Text = "NO CITY" Then Exit Sub
        prepara_listbox()
        For i As Integer = 0 To 15
            dati(i) = ""
        Next
        att_met_mod = 0
        change_metod()
        Dim wdata As String = DownloadHTMLPage(metgsm & citta_scelta & metgsm1)
        If wdata Is Nothing Then Exit Sub
        ' Current conditions, sun and moon, update: from marcatori(1), 3, 5 to the next 2, 4, 6.
        For k As Integer = 1 To 3
            a1 = InStr(wdata, marcatori(2 * k - 1))
            If a1 <> 0 Then
                a2 = InStr(a1, wdata, marcatori(2 * k))
                dati(k) = Mid(wdata, a1, a2 - a1)
            End If
        Next
        ' The days, cut as aggiorna_meteo cuts them: from the date before marcatori(8).
        ddati = 4
        a1 = InStr(wdata, marcatori(8))
        While a1 > 10 And ddati < 7
            a2 = InStr(a1, wdata, marcatori(9)) + 7
            dati(ddati) = Mid(wdata, a1 - 10, a2 - a1)
            ddati = ddati + 1
            a1 = InStr(a1 + 10, wdata, marcatori(8))
        End While
        ' Wind and pressure of the days, from marcatori(11) through the 10 characters of
        ' marcatori(12).
        ddati = 8
        a1 = InStr(wdata, marcatori(10))
        While a1 <> 0 And ddati < 11 And InStr(a1, wdata, marcatori(11)) <> 0
            a2 = InStr(a1, wdata, marcatori(11))
            a3 = InStr(a2, wdata, marcatori(12))
            dati(ddati) = Mid(wdata, a2, a3 - a2 + 10)
            ddati = ddati + 1
            a1 = a3 + 10
        End While
        lettura_meteo_attuale()
        lettura_sole_luna()
        lettura_aggiornamento()
        lettura_alt()
        lettura_primo_giorno_A()
        lettura_primo_giorno_B()
        visualizza_dati()
    End Sub

End Module
