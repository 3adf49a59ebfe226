' Loads and saves the program's settings in VWS\Set.txt under aPath, keeping them in the public
' module variables and in controls on Form1 and Form5. The file has one setting per line, each an
' 8-character padded name followed by the value from character 9. carica_set and salva_set must
' agree on the line index of every setting. carica_set reads the lines, applies them, and calls
' salva_set to rewrite the file whenever a value fails its check. It then runs get_set to copy
' control states back into the variables and dayweek to fill the day labels, so Form1 and Form5
' must be usable before it runs.
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Management
Partial Module Module1

    ''' <summary>
    ''' aPath and slach are joined in front of "VWS\Set.txt" to build the path of the settings file
    ''' used by both carica_set and salva_set.
    ''' </summary>
    Public aPath As String
    Public slach As String
    Public tttip As Integer 'Attivazione tooltip
    Public ssound As Integer 'Attivazione sonora
    Public light_o As Integer 'Icona velocità vento giorno/notte
    Public icona_dir As Integer 'Le vecchie icone sono a 4 direzioni
    Public dir_vento_att As Integer 'Rotazione attorno a se stessa della freccia del vento
    Public ridotto As Integer
    Public posx As Integer
    Public posy As Integer
    Public dodtoven As Integer

    ''' <summary>
    ''' liv_tra, tip_gra and tip_vel are Strings but are given numeric values from Val, which the
    ''' language converts to digit text.
    ''' </summary>
    Public liv_tra As String 'Livello tramonto/alba 0-1 o icone sk
    Public sempre_top As Integer
    Public langua As Integer 'Imposta la lingua del programma
    Public sel_ski As Integer
    Public tip_gra As String
    Public tip_vel As String
    Public wind_from1 As Integer
    Public tred As Integer

    Public treds As Integer
    Public skin_int As Integer
    Public dat_met As Integer
    Public auto_st As Integer
    Public icMet_sc As Integer
    Public vis_tem_min As Integer
    Public vis_um_min As Integer
    Public sh_ip As Integer
    Public spegni_dop As Integer
    Public disab_not_af As Integer
    Public moon_vis As Integer
    Public v_riico As Integer
    Public vtime As Integer
    Public v_ribat As Integer
    ''' <summary>
    ''' Loads every setting from VWS\Set.txt and applies it to Form1 and Form5. Settings are found
    ''' by line position alone, counting from 0, so inserting or removing a line in the file shifts
    ''' every later setting. Any runtime error jumps to errore_carica, which applies defaults and
    ''' rewrites the file.
    ''' </summary>
    Sub carica_set()
        On Error GoTo errore_carica
        Dim path As String = aPath & slach & "VWS\Set.txt"
        ' A missing file raises the error here and takes the default path at errore_carica, before
        ' the Exists check below runs.
        Dim myFile As System.IO.StreamReader = System.IO.File.OpenText(path)
        Dim riga As String
        ' Indexes 0 to 60 give room for 61 lines. The read loop also stores the final Nothing, so
        ' a file longer than 60 lines overflows r and lands at errore_carica.
        Dim r(60) As String
        Dim nRiga As Integer = 0
        Dim res As Rectangle
        ' Clearing every slot makes missing lines read as empty text. Val then yields 0, and the
        ' "True" checks fail, so those controls end up unchecked.
        For g As Integer = 0 To 60
            r(g) = ""
        Next
        If System.IO.File.Exists(path) = True Then
            ' Each line goes into the next slot, and the loop stops after storing the Nothing that
            ' ReadLine returns at end of file.
            Do
                riga = myFile.ReadLine
                r(nRiga) = riga
                nRiga = nRiga + 1
            Loop Until riga Is Nothing
            myFile.Close()
        End If
        ' Only the 9th character is read here, so a stored value of 10 would load as 1.
        tttip = Val(Mid(r(0), 9, 1))
        ssound = Val(Mid(r(1), 9, 1))
        If ssound = 1 Then Form5.CheckBox1.Checked = True Else Form5.CheckBox1.Checked = False
        light_o = Val(Mid(r(2), 9, 1))
        ridotto = Val(Mid(r(3), 9, 1))

        ' A missing, zero or negative X recentres the form. For example, a 1920-pixel-wide screen
        ' gives 960 - 256 = 704.
        If Val(Mid(r(4), 9)) < 1 Then
            res = Screen.PrimaryScreen.Bounds
            posx = res.Width / 2 - 256
        Else
            posx = Val(Mid(r(4), 9))
        End If

        ' The same rule applies to Y: a 1080-pixel-high screen gives 540 - 215 = 325.
        If Val(Mid(r(5), 9)) < 1 Then
            res = Screen.PrimaryScreen.Bounds
            posy = res.Height / 2 - 215
        Else
            posy = Val(Mid(r(5), 9))
        End If

        sempre_top = Val(Mid(r(6), 9))
        langua = Val(Mid(r(7), 9))

        ' Only 0 (Italian) and 1 (English) change the language menu. The checked item is disabled
        ' so that it cannot be chosen again.
        Select Case langua
            Case 0
                Form1.ItalianoToolStripMenuItem.Checked = True
                Form1.ItalianoToolStripMenuItem.Enabled = False
                Form1.IngleseToolStripMenuItem.Checked = False
                Form1.IngleseToolStripMenuItem.Enabled = True
            Case 1
                Form1.ItalianoToolStripMenuItem.Checked = False
                Form1.ItalianoToolStripMenuItem.Enabled = True
                Form1.IngleseToolStripMenuItem.Checked = True
                Form1.IngleseToolStripMenuItem.Enabled = False
        End Select
        ' Only the first character of each value is taken here, so that the IsNumeric tests below
        ' can decide between the stored value and a default.
        liv_tra = Mid$(r(8), 9, 1)
        tip_gra = Mid$(r(10), 9, 1)
        tip_vel = Val(Mid(r(11), 9))

        ' When the first character is a digit, the whole value from character 9 is read. Otherwise
        ' the form is made fully transparent and the file is rewritten.
        If IsNumeric(liv_tra) = True Then
            liv_tra = Val(Mid(r(8), 9))
        Else
            liv_tra = 0
            Form1.Opacity = 0
            ' salva_set writes every variable and control as they stand now, including settings
            ' further down that this load has not yet applied. The rest of the load still uses the
            ' lines already held in r.
            salva_set()
        End If
        If IsNumeric(tip_gra) = True Then
            tip_gra = Val(Mid$(r(10), 9))
        Else
            tip_gra = 0
            salva_set()
        End If

        If IsNumeric(tip_vel) = True Then
            tip_vel = Val(Mid$(r(11), 9))
        Else
            tip_vel = 0
            salva_set()
        End If

        ' The form is placed here, before any later setting is read, using the position decided
        ' above.
        Form1.Left = posx
        Form1.Top = posy
        If IsNumeric(icona_dir) = True Then
            icona_dir = Val(Mid(r(12), 9))
        Else
            icona_dir = 2
            salva_set()
        End If

        If IsNumeric(dodtoven) = True Then
            dodtoven = Val(Mid$(r(13), 9))
        Else
            dodtoven = 0
            salva_set()
        End If
        If IsNumeric(dir_vento_att) = True Then
            dir_vento_att = Val(Mid(r(14), 9))
        Else
            dir_vento_att = 0
            salva_set()
        End If
        If IsNumeric(wind_from1) = True Then
            wind_from1 = Val(Mid(r(15), 9))
        Else
            wind_from1 = 0
            salva_set()
        End If
        If IsNumeric(tred) = True Then
            tred = Val(Mid(r(16), 9))
        Else
            tred = 0
            salva_set()
        End If
        If IsNumeric(skin_int) = True Then
            skin_int = Val(Mid(r(17), 9))
        Else
            skin_int = 0
            salva_set()
        End If
        If IsNumeric(auto_st) = True Then
            auto_st = Val(Mid(r(18), 9))
            ' When auto_st is not 1, CheckBox9 keeps its current state, and get_set at the end
            ' copies that state back into auto_st.
            If auto_st = 1 Then Form5.CheckBox9.Checked = True
        Else
            auto_st = 0
            Form5.CheckBox9.Checked = False
            salva_set()
        End If

        If IsNumeric(dat_met) = True Then
            dat_met = Val(Mid(r(19), 9))
        Else
            dat_met = 0
            salva_set()
        End If
        ' The comparison is case-sensitive, so only the exact text "True" that salva_set writes
        ' for a Boolean checks the box.
        If Mid(r(21), 9) = "True" Then Form5.CheckBox4.Checked = True Else Form5.CheckBox4.Checked = False
        If Mid(r(22), 9) = "True" Then Form5.CheckBox5.Checked = True Else Form5.CheckBox5.Checked = False

        If Mid$(r(23), 9) = "True" Then Form5.CheckBox14.Checked = True Else Form5.CheckBox14.Checked = False

        If Mid$(r(24), 9) = "True" Then Form5.CheckBox15.Checked = True Else Form5.CheckBox15.Checked = False

        If Mid$(r(25), 9) = "True" Then Form5.CheckBox10.Checked = True Else Form5.CheckBox10.Checked = False

        If Mid$(r(26), 9) = "True" Then Form5.CheckBox8.Checked = True Else Form5.CheckBox8.Checked = False

        If Mid$(r(27), 9) = "True" Then Form5.CheckBox7.Checked = True Else Form5.CheckBox7.Checked = False
        If Mid$(r(28), 9) = "True" Then Form5.CheckBox11.Checked = True Else Form5.CheckBox11.Checked = False
        If Mid$(r(29), 9) = "True" Then Form5.CheckBox12.Checked = True Else Form5.CheckBox12.Checked = False
        ' salva_set stores only RadioButton1.Checked, so any value other than "True" selects
        ' RadioButton2 instead.
        If Mid$(r(30), 9) = "True" Then Form5.RadioButton1.Checked = True Else Form5.RadioButton2.Checked = True

        If IsNumeric(icMet_sc) = True Then
            icMet_sc = Val(Mid(r(31), 9))
        Else
            icMet_sc = 0
            salva_set()
        End If
        If Mid$(r(32), 9) = "True" Then Form5.CheckBox16.Checked = True Else Form5.CheckBox16.Checked = False
        If Mid$(r(33), 9) = "True" Then Form5.CheckBox17.Checked = True Else Form5.CheckBox17.Checked = False


        vis_tem_min = Val(Mid$(r(34), 9))
        If IsNumeric(vis_tem_min) = True Then
            vis_tem_min = Val(Mid$(r(34), 9))
        Else
            vis_tem_min = 0
            salva_set()
        End If
        vis_um_min = Val(Mid$(r(35), 9))
        If IsNumeric(vis_um_min) = True Then
            vis_um_min = Val(Mid$(r(35), 9))
        Else
            vis_um_min = 0
            salva_set()
        End If

        sh_ip = Val(Mid$(r(36), 9))
        If IsNumeric(sh_ip) = True Then
            sh_ip = Val(Mid$(r(36), 9))
        Else
            sh_ip = 0
            salva_set()
        End If
        If Mid$(r(37), 9) = "True" Then Form5.CheckBox18.Checked = True Else Form5.CheckBox18.Checked = False
        spegni_dop = Val(Mid(r(38), 9))
        If IsNumeric(spegni_dop) = True Then
            spegni_dop = Val(Mid(r(38), 9))
            ' The number is shown in TextBox8 because get_set reads spegni_dop back from that box
            ' at the end of the load.
            Form5.TextBox8.Text = spegni_dop
        Else
            Form5.TextBox8.Text = "1"
            spegni_dop = 0
            salva_set()
        End If

        If Mid$(r(39), 9) = "True" Then Form5.CheckBox19.Checked = True Else Form5.CheckBox19.Checked = False
        disab_not_af = Val(Mid(r(40), 9))
        If IsNumeric(disab_not_af) = True Then
            disab_not_af = Val(Mid(r(40), 9))
            ' TextBox9 is the source get_set uses to restore disab_not_af.
            Form5.TextBox9.Text = disab_not_af
        Else
            Form5.TextBox9.Text = "1"
            disab_not_af = 0
            salva_set()
        End If


        If Mid$(r(41), 9) = "True" Then Form5.CheckBox13.Checked = True Else Form5.CheckBox13.Checked = False
        ' CheckBox25 on Form5 and ToolStripMenuItem3 on Form1 are kept in step, and only
        ' CheckBox25 is saved.
        If Mid$(r(42), 9) = "True" Then
            Form5.CheckBox25.Checked = True
            Form1.ToolStripMenuItem3.Checked = True
        Else
            Form5.CheckBox25.Checked = False
            Form1.ToolStripMenuItem3.Checked = False
        End If
        If Mid$(r(43), 9) = "True" Then Form5.RadioButton3.Checked = True Else Form5.RadioButton4.Checked = True
        ' CheckBox20 and Form1's ToolStripMenuItem are mirrored in the same way.
        If Mid$(r(44), 9) = "True" Then
            Form5.CheckBox20.Checked = True
            Form1.ToolStripMenuItem.Checked = True
        Else
            Form5.CheckBox20.Checked = False
            Form1.ToolStripMenuItem.Checked = False
        End If
        moon_vis = Val(Mid$(r(45), 9, 1))
        ' A digit is assigned straight to moon_vis, and only 1 shows the moon pictures. Other
        ' digits leave the labels and pictures as they are. A non-digit restores the day labels
        ' and hides the pictures.
        If IsNumeric(Mid$(r(45), 9, 1)) = True Then
            moon_vis = Mid$(r(45), 9, 1)
            If moon_vis = 1 Then
                Vis_moon_clock()
            End If
        Else
            moon_vis = 0
            Form1.Label54.Visible = True
            Form1.Label59.Visible = True
            Form1.Label60.Visible = True
            Form1.PictureBox62.Visible = False
            Form1.PictureBox63.Visible = False
            Form1.PictureBox64.Visible = False
            salva_set()
        End If

        If Mid$(r(46), 9) = "True" Then Form5.CheckBox24.Checked = True Else Form5.CheckBox24.Checked = False
        If Mid$(r(47), 9) = "True" Then Form5.CheckBox22.Checked = True Else Form5.CheckBox22.Checked = False

        If Mid$(r(48), 9) = "True" Then Form5.CheckBox23.Checked = True Else Form5.CheckBox23.Checked = False

        If Mid$(r(49), 9) = "True" Then Form5.CheckBox26.Checked = True Else Form5.CheckBox26.Checked = False

        If Mid$(r(50), 9) = "True" Then Form5.CheckBox27.Checked = True Else Form5.CheckBox27.Checked = False

        If Mid$(r(51), 9) = "True" Then
            Form5.CheckBox28.Checked = True
            v_riico = 1
        Else
            Form5.CheckBox28.Checked = False
            v_riico = 0
        End If


        ' CheckBox29 and the battery menu item mirror each other, and v_riico and v_ribat follow
        ' their checkboxes.
        If Mid$(r(52), 9) = "True" Then
            Form5.CheckBox29.Checked = True
            v_ribat = 1
            Form1.PronunciaStatoDellaBatteriaToolStripMenuItem.Checked = True
        Else
            Form5.CheckBox29.Checked = False
            v_ribat = 0
            Form1.PronunciaStatoDellaBatteriaToolStripMenuItem.Checked = False
        End If

        ' This setting turns the voice features on or off as a group. It also enables or disables
        ' the three menu items set above, whatever their checked state.
        If Mid$(r(53), 9) = "True" Then
            Form5.CheckBox31.Checked = True
            Form1.PictureBox61.Visible = True
            vtime = 1
            Form1.AttivaFunzioniVocaliToolStripMenuItem.Checked = True
            Form1.ToolStripMenuItem3.Enabled = True
            Form1.ToolStripMenuItem.Enabled = True
            Form1.PronunciaStatoDellaBatteriaToolStripMenuItem.Enabled = True
        Else
            Form5.CheckBox31.Checked = False
            Form1.PictureBox61.Visible = False
            vtime = 0
            Form1.AttivaFunzioniVocaliToolStripMenuItem.Checked = False
            Form1.ToolStripMenuItem3.Enabled = False
            Form1.ToolStripMenuItem.Enabled = False
            Form1.PronunciaStatoDellaBatteriaToolStripMenuItem.Enabled = False
        End If
        If Mid$(r(54), 9) = "True" Then Form5.CheckBox30.Checked = True Else Form5.CheckBox30.Checked = False
        ' In a single-line If, every statement after Else belongs to the Else, so salva_set runs
        ' only when the stored text is not numeric. In that case the box falls back to 30.
        If IsNumeric(Mid(r(55), 9)) = True Then Form5.TextBox10.Text = Mid$(r(55), 9) Else Form5.TextBox10.Text = "30" : salva_set()

        ' The line at index 9 is read out of file order, after every other setting, and falls back
        ' to 1 when its first character is not a digit.
        sel_ski = Val(Mid$(r(9), 9, 1))
        If IsNumeric(Mid$(r(9), 9, 1)) Then
            sel_ski = Mid$(r(9), 9, 1)
        Else
            sel_ski = 1
            salva_set()
        End If
        ' tip_vel picks the speed unit label: 0 gives KMH, 1 gives MPH and 2 gives M/S. Any other
        ' value leaves the label as it is.
        Select Case tip_vel
            Case 0
                Form1.Label72.Text = "KMH"
            Case 1
                Form1.Label72.Text = "MPH"
            Case 2
                Form1.Label72.Text = "M/S"
        End Select

        ' The image index is 0 or 1 from wind_from1, plus 2 when light_o is 1. For example,
        ' wind_from1 = 1 with light_o = 1 picks image 3.
        Select Case wind_from1
            Case 0 'colore
                Select Case light_o
                    Case 0
                        Form1.PictureBox44.Image = Form1.ImageList24.Images(0)
                    Case 1
                        Form1.PictureBox44.Image = Form1.ImageList24.Images(2)
                End Select

            Case 1 'bn
                Select Case light_o
                    Case 0
                        Form1.PictureBox44.Image = Form1.ImageList24.Images(1)
                    Case 1
                        Form1.PictureBox44.Image = Form1.ImageList24.Images(3)
                End Select
        End Select
        ' get_set must run after all the controls above are set, because it takes ssound, auto_st,
        ' v_riico, v_ribat, vtime, spegni_dop and disab_not_af from them.
        get_set()
        dayweek()
        Exit Sub
errore_carica: tttip = 1
        ssound = 1 'Sonoro attivo/disattivo
        ' Resume ends the error-handling state before the defaults run. GoTo would leave the
        ' handler active, so another error there would not return to errore_carica.
        Resume predefiniti
' Defaults for the numeric settings, the form position and the visible controls. Checkboxes other
' than CheckBox1 keep their current state.
predefiniti:
        tttip = 1
        ssound = 1 'Sonoro attivo/disattivo
        sel_ski = 1
        tip_vel = 0
        icona_dir = 2
        skin_int = 0
        dodtoven = 0
        dir_vento_att = 0
        wind_from1 = 0
        treds = 0
        tred = 0
        auto_st = 0
        light_o = 0

        ridotto = 0

        liv_tra = 0 'Livello tramonto/alba 0-1 o icone sk
        dat_met = 0
        Form1.Opacity = 1
        res = Screen.PrimaryScreen.Bounds
        posx = res.Width / 2 - 256
        res = Screen.PrimaryScreen.Bounds
        posy = res.Height / 2 - 215
        Form1.Label54.Visible = True
        Form1.Label59.Visible = True
        Form1.Label60.Visible = True
        Form1.PictureBox62.Visible = False
        Form1.PictureBox63.Visible = False
        Form1.PictureBox64.Visible = False
        Form5.CheckBox1.Checked = False
        Form1.Label72.Text = "KMH"
        Form1.PictureBox44.Image = Form1.ImageList24.Images(0)
        ' langua = 1 makes dayweek below write English day names.
        sempre_top = 1
        langua = 1
        ' The first save stores the defaults. The second stores the values that get_set copied
        ' from the controls; for example, ssound set to 1 above becomes 0 because CheckBox1 was
        ' cleared.
        salva_set()
        get_set()
        salva_set()
        dayweek()

    End Sub

    ''' <summary>
    ''' Writes every setting to VWS\Set.txt in the layout carica_set reads: lines 0 to 55, a name
    ''' of 8 characters, then the value from character 9. Variables are written where carica_set
    ''' reads variables, and True/False or the text of the Form5 control where it reads a control.
    ''' </summary>
    Sub salva_set()
        ' Its own handler: an error here ends the save and never jumps into carica_set's handler.
        On Error GoTo errore_salva
        ' Each name's position is the line index carica_set reads. Every name must be 8 characters
        ' or fewer, because PadRight(8) must leave the value starting at character 9.
        Dim nomi() As String = {"tttip", "ssound", "light_o", "ridotto", "posx", "posy", "sem_top", "langua",
            "liv_tra", "sel_ski", "tip_gra", "tip_vel", "ico_dir", "dodtoven", "dir_v_at", "wind_fr", "tred",
            "skin_int", "auto_st", "dat_met", "treds", "check4", "check5", "check14", "check15", "check10",
            "check8", "check7", "check11", "check12", "radio1", "icMet_sc", "check16", "check17", "vis_tem",
            "vis_um", "sh_ip", "check18", "spegni", "check19", "dis_not", "check13", "check25", "radio3",
            "check20", "moon_vis", "check24", "check22", "check23", "check26", "check27", "check28", "check29",
            "check31", "check30", "text10"}
        ' This array must stay in the same order as nomi. Boolean entries become the text "True"
        ' or "False" when joined to the name, which is exactly what carica_set compares against.
        Dim valori() As Object = {tttip, ssound, light_o, ridotto, posx, posy, sempre_top, langua,
            liv_tra, sel_ski, tip_gra, tip_vel, icona_dir, dodtoven, dir_vento_att, wind_from1, tred,
            skin_int, auto_st, dat_met, treds, Form5.CheckBox4.Checked, Form5.CheckBox5.Checked,
            Form5.CheckBox14.Checked, Form5.CheckBox15.Checked, Form5.CheckBox10.Checked,
            Form5.CheckBox8.Checked, Form5.CheckBox7.Checked, Form5.CheckBox11.Checked,
            Form5.CheckBox12.Checked, Form5.RadioButton1.Checked, icMet_sc, Form5.CheckBox16.Checked,
            Form5.CheckBox17.Checked, vis_tem_min, vis_um_min, sh_ip, Form5.CheckBox18.Checked, spegni_dop,
            Form5.CheckBox19.Checked, disab_not_af, Form5.CheckBox13.Checked, Form5.CheckBox25.Checked,
            Form5.RadioButton3.Checked, Form5.CheckBox20.Checked, moon_vis, Form5.CheckBox24.Checked,
            Form5.CheckBox22.Checked, Form5.CheckBox23.Checked, Form5.CheckBox26.Checked,
            Form5.CheckBox27.Checked, Form5.CheckBox28.Checked, Form5.CheckBox29.Checked,
            Form5.CheckBox31.Checked, Form5.CheckBox30.Checked, Form5.TextBox10.Text}
        ' There are 56 lines, at indexes 0 to 55. Adding a setting means changing nomi, valori,
        ' this bound, the loop, and the index read in carica_set.
        Dim righe(55) As String
        For g As Integer = 0 To 55
            righe(g) = nomi(g).PadRight(8) & valori(g)
        Next
        ' CreateDirectory does nothing when the folder already exists, and WriteAllLines replaces
        ' the whole file each time.
        System.IO.Directory.CreateDirectory(aPath & slach & "VWS")
        System.IO.File.WriteAllLines(aPath & slach & "VWS\Set.txt", righe)
        Exit Sub
' Any error during the save is dropped silently, and the caller carries on as if it had succeeded.
errore_salva:
        Resume fine_salva
fine_salva:
    End Sub

    ''' <summary>
    ''' Copies the Form5 controls that mirror module variables into those variables.
    ''' </summary>
    Sub get_set()
        ' Each checkbox maps to 1 or 0, so the variables follow whatever state carica_set or the
        ' user left in Form5.
        If Form5.CheckBox1.Checked = True Then ssound = 1 Else ssound = 0
        If Form5.CheckBox9.Checked = True Then auto_st = 1 Else auto_st = 0
        If Form5.CheckBox28.Checked = True Then v_riico = 1 Else v_riico = 0
        If Form5.CheckBox29.Checked = True Then v_ribat = 1 Else v_ribat = 0
        If Form5.CheckBox31.Checked = True Then vtime = 1 Else vtime = 0
        ' Val reads the leading number of the text, so "12abc" gives 12 and an empty or
        ' non-numeric box gives 0.
        spegni_dop = Val(Form5.TextBox8.Text)
        disab_not_af = Val(Form5.TextBox9.Text)
    End Sub

    ''' <summary>
    ''' Names the weekdays of today, tomorrow and the day after in Label21, Label23 and Label25:
    ''' Italian when langua is 0, English when it is 1. Other values leave the labels as they are.
    ''' </summary>
    Sub dayweek()
        Dim nomi() As String
        Select Case langua
            Case 0
                ' The lists start on Sunday because DayOfWeek numbers Sunday as 0.
                nomi = {"Domenica", "Lunedì", "Martedì", "Mercoledì", "Giovedì", "Venerdì", "Sabato"}
            Case 1
                nomi = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
            Case Else
                Exit Sub
        End Select
        ' AddDays wraps across the week: on a Friday (5), the labels get Friday, Saturday (6) and
        ' Sunday (0).
        Form1.Label21.Text = nomi(Today.DayOfWeek)
        Form1.Label23.Text = nomi(Today.AddDays(1).DayOfWeek)
        Form1.Label25.Text = nomi(Today.AddDays(2).DayOfWeek)
        Form1.Label21.Visible = True
        Form1.Label23.Visible = True
        Form1.Label25.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the moon clock pictures in place of the day-of-month labels.
    ''' </summary>
    Sub Vis_moon_clock()
        ' carica_set reverses this, showing the labels and hiding the pictures, on its non-numeric
        ' and default paths.
        Form1.Label54.Visible = False
        Form1.Label59.Visible = False
        Form1.Label60.Visible = False
        Form1.PictureBox62.Visible = True
        Form1.PictureBox63.Visible = True
        Form1.PictureBox64.Visible = True
    End Sub

End Module
