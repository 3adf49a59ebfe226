Partial Module Module1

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
        ' to method 0 unless the page again shows fmod5.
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

                    If InStr(Form1.TextBox1.Text, fmod5) <> 0 Then
                        att_mod = 1
                        ' The page holds the fmod5 marker, so the whole refresh reruns with
                        ' att_mod = 1, taking the Case 1 download. When that call returns, this
                        ' call carries on with its own remaining steps.
                        aggiorna_meteo()
                    End If

                    If InStr(Form1.TextBox1.Text, dttmt(1)) <> 0 Then

                        a1 = InStr(Form1.TextBox1.Text, dttmt(1))

                        If InStr(Form1.TextBox1.Text, dttmt(2)) <> 0 Then

                            ' The end marker is searched from a1. If dttmt(2) occurs only before
                            ' a1, a2 is 0 and the Mid below fails.
                            a2 = InStr(a1, Form1.TextBox1.Text, dttmt(2))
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

                stringa = fmod2 & citta_scelta
                wdata = DownloadHTMLPage(stringa)
                Form1.TextBox1.Text = ""

                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " dati meteo attuale                       " & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & " -----------------------------------------" & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf
                Form1.RichTextBox1.Text = Form1.RichTextBox1.Text & vbCrLf

                ' These are the first two characters of the current time as text, for example "14"
                ' from "14:30:05".
                Dim orario As String = Mid(TimeOfDay, 1, 2)
                Dim simbs As String = fmod4

                If wdata IsNot Nothing Then
                    Form1.TextBox1.Text = wdata
                End If


                Form1.ListBox3.Items.Clear()

                For i = 1 To Len(Form1.TextBox1.Text)

                    ' The slice is exactly 10 characters, so simbs (fmod4) can only match if it is
                    ' 10 characters long. The two characters after it must be numeric to count as
                    ' an hour label.
                    If Mid(Form1.TextBox1.Text, i, 10) = simbs Then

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

                    Dim D_B_intrent As Boolean = False

                    For b As Integer = 0 To i - 1

                        If Form1.ListBox3.Items.Item(i) = Form1.ListBox3.Items.Item(b) Then
                            D_B_intrent = True
                            Exit For
                        End If

                    Next

                    If D_B_intrent = False Then
                        coll.Add(Form1.ListBox3.Items.Item(i))
                    End If

                Next

                Form1.ListBox3.Items.Clear()
                Form1.ListBox3.Items.AddRange(coll.ToArray)
                coll = Nothing

                ' *********************

                Dim stringarr As String

                ' Midnight compares as 24 and not 0, so it does not fall below every listed hour.
                If orario = "00" Then
                    orario = "24"
                End If

                Select Case Form1.ListBox3.Items.Count

                    ' With no hour labels found, this step is skipped and dati(1) stays empty.
                    Case 0
                        GoTo fine_caso1

                    Case 1
                        stringarr = simbs & Form1.ListBox3.Items.Item(0)

                    Case Is > 1

                        For i = 0 To Form1.ListBox3.Items.Count - 1
                            If orario = Form1.ListBox3.Items.Item(i) Then
                                stringarr = simbs & Form1.ListBox3.Items.Item(i)
                                GoTo procced
                            End If
                        Next

                        ' Before the first listed hour, the first one is used. Otherwise the last
                        ' label in list order that is numerically below the current hour is kept.
                        ' An exact match was already taken above.
                        If Val(orario) < Val(Form1.ListBox3.Items.Item(0)) Then
                            stringarr = simbs & Form1.ListBox3.Items.Item(0)
                        Else

                            For i = 0 To Form1.ListBox3.Items.Count - 1
                                If Val(orario) > Val(Form1.ListBox3.Items.Item(i)) Then
                                    stringarr = simbs & Form1.ListBox3.Items.Item(i)
                                End If
                            Next
                        End If

                End Select

procced:

                If InStr(Form1.TextBox1.Text, stringarr) <> 0 Then

                    Application.DoEvents()
                    a1 = InStr(Form1.TextBox1.Text, stringarr)
                    a2 = InStr(a1, Form1.TextBox1.Text, fmod3)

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

            If InStr(Form1.TextBox1.Text, dttmt(3)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, dttmt(3))
                a2 = InStr(a1, Form1.TextBox1.Text, dttmt(4))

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

            If InStr(Form1.TextBox1.Text, dttmt(5)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, dttmt(5))
                a2 = InStr(a1, Form1.TextBox1.Text, dttmt(6))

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

        If InStr(Form1.TextBox1.Text, dttmt(5)) <> 0 Then
            a1 = InStr(Form1.TextBox1.Text, dttmt(5))

            If InStr(a1, Form1.TextBox1.Text, dttmt(7)) <> 0 Then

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

            If InStr(Form1.TextBox1.Text, dttmt(2)) Then

                a1 = InStr(Form1.TextBox1.Text, dttmt(2))
                tot_giorni = 0
                Form1.RichTextBox2.Text = Form1.TextBox1.Text

                For i = 1 To Len(Form1.TextBox1.Text)

                    ' dttmt(8) is compared on a 10-character slice, so it must be 10 characters
                    ' long to ever match.
                    If Mid(Form1.TextBox1.Text, i, 10) = dttmt(8) Then
                        If InStr(i, Form1.TextBox1.Text, dttmt(9)) <> 0 Then
                            a2 = InStr(i, Form1.TextBox1.Text, dttmt(9)) + 7
                            ' The slice starts 10 characters before the dttmt(8) marker and ends
                            ' 11 before a2. Example: i = 100 and dttmt(9) at 150 gives a2 = 157, a
                            ' length of 57, and characters 90 to 146. If i <= 10 the start is not
                            ' positive and the error is passed over.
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

            If InStr(Form1.TextBox1.Text, dttmt(10)) <> 0 Then

                a1 = InStr(Form1.TextBox1.Text, dttmt(10))
                tot_giorni = 0

                For i = a1 To Len(Form1.TextBox1.Text)
                    ' The loop counter is not used. Each hit moves a1 past the block. If dttmt(12)
                    ' is missing, a1 stays put and the For bound alone limits the repeats.
                    If InStr(a1, Form1.TextBox1.Text, dttmt(11)) <> 0 Then
                        a2 = InStr(a1, Form1.TextBox1.Text, dttmt(11))
                        If InStr(a2, Form1.TextBox1.Text, dttmt(12)) <> 0 Then
                            a3 = InStr(a2, Form1.TextBox1.Text, dttmt(12))

                            ' The slice runs from the dttmt(11) match through the 10th character
                            ' counted from the start of the dttmt(12) match. Example: a2 = 200 and
                            ' a3 = 260 gives a length of 70, characters 200 to 269, and the next
                            ' search starts at 270.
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

End Module
