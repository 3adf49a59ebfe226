' Keeps tomorrow's wind direction as a compass-point string and shows a matching icon in
' Form1.PictureBox8. The sub first gives up, hiding the picture, while Timer12 or Timer16 is
' enabled. Otherwise it turns icona_dir into a block offset of 0, 16, 32 or 48 and records the
' point in d_vent_ogg(2). It then indexes ImageList2 or ImageList26, chosen by light_o, with a
' position from 1 to 16 that wind_from1 either keeps or turns half round. Any run-time error along
' the way ends with index 0 of ImageList2, and every selector is read at call time, so callers
' must set them first.
Partial Module Module1
    ''' <summary>
    ''' Only the exact strings N through NNW listed below select an icon; a Nothing or unlisted
    ''' value still reaches the image lookup but matches no case there.
    ''' </summary>
    Public direzione_domani As String
    ''' <summary>
    ''' Picks tomorrow's wind-direction icon for PictureBox8 from direzione_domani, light_o,
    ''' wind_from1 and icona_dir, and copies direzione_domani into d_vent_ogg(2). If
    ''' direzione_domani, light_o or wind_from1 matches no case, the picture keeps its previous
    ''' image.
    ''' </summary>
    Public Sub direzione_vento_giornata_domani()
        ' The handler covers every statement that follows, including the timer checks and the
        ' d_vent_ogg(2) write, so a failure in any of them, not only a bad image index, ends in
        ' the fallback at icona_predefinita.
        On Error GoTo errore
        ' While either timer is enabled the sub returns before touching icona_con, d_vent_ogg(2)
        ' or the image, so those keep their earlier values; nothing in this sub sets Visible back
        ' to True.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then
            Form1.PictureBox8.Visible = False
            Form1.PictureBox8.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Each image list is read as four consecutive blocks of 16 directions, and icona_con is
        ' the start of a block. An icona_dir outside 0 to 3 matches no case and leaves icona_con
        ' at whatever it held before, so the last block chosen is reused.
        Select Case icona_dir
            Case 0
                icona_con = 0
            Case 1
                icona_con = 16
            Case 2
                icona_con = 32
            Case 3
                icona_con = 48
        End Select
        ' Only the 16 listed compass points are stored. Any other direzione_domani, including
        ' Nothing, leaves d_vent_ogg(2) unchanged. This happens before the image lookup, so the
        ' stored point survives a later image failure.
        Select Case direzione_domani
            Case "N"
                d_vent_ogg(2) = "N"
            Case "NNE"
                d_vent_ogg(2) = "NNE"
            Case "NE"
                d_vent_ogg(2) = "NE"
            Case "ENE"
                d_vent_ogg(2) = "ENE"
            Case "E"
                d_vent_ogg(2) = "E"
            Case "ESE"
                d_vent_ogg(2) = "ESE"
            Case "SE"
                d_vent_ogg(2) = "SE"
            Case "SSE"
                d_vent_ogg(2) = "SSE"
            Case "S"
                d_vent_ogg(2) = "S"
            Case "SSW"
                d_vent_ogg(2) = "SSW"
            Case "SW"
                d_vent_ogg(2) = "SW"
            Case "WSW"
                d_vent_ogg(2) = "WSW"
            Case "W"
                d_vent_ogg(2) = "W"
            Case "WNW"
                d_vent_ogg(2) = "WNW"
            Case "NW"
                d_vent_ogg(2) = "NW"
            Case "NNW"
                d_vent_ogg(2) = "NNW"
        End Select
        ' light_o picks the image list: 0 uses ImageList2 and 1 uses ImageList26, with identical
        ' index arithmetic in both. Any other light_o skips all image work and leaves the current
        ' picture.
        Select Case light_o
            Case 0
                ' With wind_from1 = 0 each point takes the index 8 steps away, the position its
                ' opposite point has under wind_from1 = 1: N gets 9, and S wraps round to 1.
                ' Example: NE with icona_dir 2 gives 11 + 32 = 43 here, against 3 + 32 = 35 under
                ' wind_from1 = 1. A wind_from1 other than 0 or 1 matches neither arm.
                Select Case wind_from1
                    Case 0
                        Select Case direzione_domani
                            Case "N"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(8 + icona_con)
                        End Select
                    ' In direct order N is 1 and each clockwise step adds one, up to NNW at 16.
                    ' The largest index this lookup can reach is 16 + 48 = 64, and it never
                    ' chooses index 0.
                    Case 1
                        Select Case direzione_domani
                            Case "N"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox8.Image = Form1.ImageList2.Images(16 + icona_con)
                        End Select
                End Select
            ' Mirrors the light_o = 0 branch index for index, drawing from ImageList26 instead. An
            ' index missing from this list raises an error whose fallback still comes from
            ' ImageList2.
            Case 1
                Select Case wind_from1
                    Case 0
                        Select Case direzione_domani
                            Case "N"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(8 + icona_con)
                        End Select
                    Case 1
                        Select Case direzione_domani
                            Case "N"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox8.Image = Form1.ImageList26.Images(16 + icona_con)
                        End Select
                End Select
        End Select
        ' Needed so a successful pass does not fall through into the handler and overwrite the
        ' chosen icon with the fallback.
        Exit Sub
errore:
        ' Resume to a label, rather than GoTo, clears the pending error and leaves handler mode
        ' before the fallback image is set.
        Resume icona_predefinita
icona_predefinita:
        ' The fallback always comes from ImageList2 at index 0 with no icona_con offset, whichever
        ' list or block the failed lookup used.
        Form1.PictureBox8.Image = Form1.ImageList2.Images(0)
    End Sub
End Module
