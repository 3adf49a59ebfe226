Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Management
Partial Module Module1
    ''' <summary>
    ''' Compass point read by direzione_del_vento. Only the 16 upper-case abbreviations N through
    ''' NNW match; any other text leaves the code and the icon unchanged.
    ''' </summary>
    Public direzione_attuale As String
    ''' <summary>
    ''' Block offset added to each image position. The Select below sets it to 0, 16, 32, 48 or 64,
    ''' so style s covers indices 16s + 1 through 16s + 16.
    ''' </summary>
    Public icona_con_att As Integer
    ''' <summary>
    ''' Holds the last recognised compass point. Only the direction Select writes it, so an unknown
    ''' direzione_attuale leaves the previous text here.
    ''' </summary>
    Public d_vent As String
    ''' <summary>
    ''' Direction code 1 to 16, going clockwise from N = 1 to NNW = 16. It keeps its old value when
    ''' direzione_attuale is not recognised.
    ''' </summary>
    Public test_dir_vento As Integer
    ''' <summary>
    ''' Sets d_vent and test_dir_vento from direzione_attuale, then shows the arrow icon in
    ''' PictureBox2. The image index is the block offset plus a position from 1 to 16, so index 0
    ''' of a list is never shown.
    ''' </summary>
    Sub direzione_del_vento()
        ' Any runtime error ends the sub silently, for example an image index past the end of the
        ' list. The picture then keeps its previous image.
        On Error GoTo errore1
        ' Style 4 needs each image list to hold at least 81 entries, because the highest index is
        ' 16 + 64 = 80. A value outside 0 to 4 leaves icona_con_att unchanged.
        Select Case dir_vento_att
            ' Style 0 uses indices 1 to 16, the first block after index 0.
            Case 0
                icona_con_att = 0
            ' Style 1 uses indices 17 to 32. For example, E with orientation 1 is position 5,
            ' which gives 5 + 16 = 21.
            Case 1
                icona_con_att = 16
            ' Style 2 uses indices 33 to 48.
            Case 2
                icona_con_att = 32
            ' Style 3 uses indices 49 to 64, the last block reached without the tred check.
            Case 3
                icona_con_att = 48
            ' The tred check runs on every call, not only when the setting is first chosen.
            Case 4
                ' Style 4 is allowed only when tred is 1. Otherwise the setting is reset to style
                ' 0 and saved.
                If tred = 1 Then
                    ' Style 4 uses indices 65 to 80, and only while tred is 1.
                    icona_con_att = 64
                Else
                    ' Once dir_vento_att is 0, later calls take Case 0 directly and do not save
                    ' again unless the setting goes back to 4.
                    dir_vento_att = 0
                    icona_con_att = 0
                    ' If salva_set raises an error back into this sub, the handler ends the call
                    ' here. d_vent, test_dir_vento and the picture then keep their old values,
                    ' although icona_con_att is already 0.
                    salva_set()
                End If
        End Select
        ' The codes follow the compass order, so a code can be read as a position on a 16-point
        ' rose.
        Select Case direzione_attuale
            ' Each case sets d_vent and test_dir_vento together, so the pair stays in step after a
            ' match.
            Case "N"
                d_vent = "N"
                test_dir_vento = 1
            Case "NNE"
                d_vent = "NNE"
                test_dir_vento = 2
            Case "NE"
                d_vent = "NE"
                test_dir_vento = 3
            Case "ENE"
                d_vent = "ENE"
                test_dir_vento = 4
            ' A code c lies (c - 1) × 22.5 degrees clockwise from N. E is code 5, so it sits at 4
            ' × 22.5 = 90 degrees.
            Case "E"
                d_vent = "E"
                test_dir_vento = 5
            Case "ESE"
                d_vent = "ESE"
                test_dir_vento = 6
            Case "SE"
                d_vent = "SE"
                test_dir_vento = 7
            Case "SSE"
                d_vent = "SSE"
                test_dir_vento = 8
            ' S is code 9, exactly 8 steps (half a turn) from N. This is the same shift that
            ' orientation 0 applies to the image position.
            Case "S"
                d_vent = "S"
                test_dir_vento = 9
            Case "SSW"
                d_vent = "SSW"
                test_dir_vento = 10
            Case "SW"
                d_vent = "SW"
                test_dir_vento = 11
            Case "WSW"
                d_vent = "WSW"
                test_dir_vento = 12
            ' W is code 13, which gives 12 × 22.5 = 270 degrees.
            Case "W"
                d_vent = "W"
                test_dir_vento = 13
            Case "WNW"
                d_vent = "WNW"
                test_dir_vento = 14
            Case "NW"
                d_vent = "NW"
                test_dir_vento = 15
            Case "NNW"
                d_vent = "NNW"
                ' NNW closes the ring at 16. One more step clockwise returns to N at 1.
                test_dir_vento = 16
        End Select
        ' This Select runs even when direzione_attuale matched nothing, and then no inner case
        ' matches. A light_o other than 0 or 1 changes no image, but d_vent and test_dir_vento are
        ' still updated.
        Select Case light_o
            Case 0
                ' The two orientations use the same 16 images per block, offset from each other by
                ' 8 positions (half a turn).
                Select Case wind_from1
                    ' A wind_from1 other than 0 or 1 selects no branch, so the picture keeps its
                    ' image.
                    Case 0
                        ' Orientation 0 rotates by 8: N shows position 9 and S shows position 1.
                        ' For example, SW in style 2 gives 3 + 32 = 35.
                        Select Case direzione_attuale
                            Case "N"
                                ' With direction code c, orientation 0 shows position ((c + 7) Mod
                                ' 16) + 1. N has c = 1, giving 8 Mod 16 + 1 = 9. NNW has c = 16,
                                ' giving 23 Mod 16 + 1 = 8.
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(9 + icona_con_att)
                            Case "NNE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(10 + icona_con_att)
                            Case "NE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(11 + icona_con_att)
                            Case "ENE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(12 + icona_con_att)
                            Case "E"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(13 + icona_con_att)
                            Case "ESE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(14 + icona_con_att)
                            Case "SE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(15 + icona_con_att)
                            Case "SSE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(16 + icona_con_att)
                            Case "S"
                                ' S wraps to the start of the block: c = 9 gives 16 Mod 16 + 1 =
                                ' 1. With style 4 the index is 65, not 81.
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(1 + icona_con_att)
                            Case "SSW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(2 + icona_con_att)
                            Case "SW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(3 + icona_con_att)
                            Case "WSW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(4 + icona_con_att)
                            Case "W"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(5 + icona_con_att)
                            Case "WNW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(6 + icona_con_att)
                            Case "NW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(7 + icona_con_att)
                            Case "NNW"
                                ' The largest position in this orientation is 16 (SSE), so both
                                ' orientations stay inside the same 16-image block.
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(8 + icona_con_att)

                        End Select
                    Case 1
                        ' Orientation 1 maps the direction code straight to its position. For
                        ' example, NE in style 1 gives 3 + 16 = 19.
                        Select Case direzione_attuale
                            Case "N"
                                ' Here the position equals test_dir_vento, so the index is
                                ' test_dir_vento + icona_con_att. For N in style 3 that is 1 + 48
                                ' = 49.
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(1 + icona_con_att)
                            Case "NNE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(2 + icona_con_att)
                            Case "NE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(3 + icona_con_att)
                            Case "ENE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(4 + icona_con_att)
                            Case "E"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(5 + icona_con_att)
                            Case "ESE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(6 + icona_con_att)
                            Case "SE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(7 + icona_con_att)
                            Case "SSE"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(8 + icona_con_att)
                            Case "S"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(9 + icona_con_att)
                            Case "SSW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(10 + icona_con_att)
                            Case "SW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(11 + icona_con_att)
                            Case "WSW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(12 + icona_con_att)
                            Case "W"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(13 + icona_con_att)
                            Case "WNW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(14 + icona_con_att)
                            Case "NW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(15 + icona_con_att)
                            Case "NNW"
                                Form1.PictureBox2.Image = Form1.ImageList5.Images(16 + icona_con_att)
                            ' Unmatched text simply leaves the Select. The other three direction
                            ' Selects have no Case Else and behave the same way.
                            Case Else
                                Exit Select
                        End Select
                End Select
            ' Same layout as the branch above, but read from ImageList25. Both lists must keep the
            ' same order and block size.
            Case 1
                ' wind_from1 is read here the same way as in the ImageList5 branch. Other values
                ' leave the image unchanged.
                Select Case wind_from1
                    Case 0
                        Select Case direzione_attuale
                            Case "N"
                                ' As in the ImageList5 block, N in orientation 0 takes position 9,
                                ' which is index 9 with style 0 and index 73 with style 4.
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(9 + icona_con_att)
                            Case "NNE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(10 + icona_con_att)
                            Case "NE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(11 + icona_con_att)
                            Case "ENE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(12 + icona_con_att)
                            Case "E"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(13 + icona_con_att)
                            Case "ESE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(14 + icona_con_att)
                            Case "SE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(15 + icona_con_att)
                            Case "SSE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(16 + icona_con_att)
                            Case "S"
                                ' Low positions such as this one can still load from a short list
                                ' even when higher positions in the same block would fall past its
                                ' end.
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(1 + icona_con_att)
                            Case "SSW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(2 + icona_con_att)
                            Case "SW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(3 + icona_con_att)
                            Case "WSW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(4 + icona_con_att)
                            Case "W"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(5 + icona_con_att)
                            Case "WNW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(6 + icona_con_att)
                            Case "NW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(7 + icona_con_att)
                            Case "NNW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(8 + icona_con_att)

                        End Select
                    ' This is the compass-order mapping, and it matches the ImageList5 Case 1
                    ' block index for index.
                    Case 1
                        Select Case direzione_attuale
                            Case "N"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(1 + icona_con_att)
                            Case "NNE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(2 + icona_con_att)
                            Case "NE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(3 + icona_con_att)
                            Case "ENE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(4 + icona_con_att)
                            Case "E"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(5 + icona_con_att)
                            Case "ESE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(6 + icona_con_att)
                            Case "SE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(7 + icona_con_att)
                            Case "SSE"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(8 + icona_con_att)
                            Case "S"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(9 + icona_con_att)
                            Case "SSW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(10 + icona_con_att)
                            Case "SW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(11 + icona_con_att)
                            Case "WSW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(12 + icona_con_att)
                            Case "W"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(13 + icona_con_att)
                            Case "WNW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(14 + icona_con_att)
                            Case "NW"
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(15 + icona_con_att)
                            Case "NNW"
                                ' This is the highest index read from ImageList25: 16 + 64 = 80
                                ' when style 4 is active.
                                Form1.PictureBox2.Image = Form1.ImageList25.Images(16 + icona_con_att)
                        End Select
                End Select
        End Select
' The normal path also reaches this label after the final End Select, so a successful call and a
' failed call leave through the same Exit Sub.
Skip_errore:
        ' Without this Exit Sub, the successful path would run into errore1 and execute Resume
        ' with no error pending.
        Exit Sub
' Resuming at Skip_errore clears the error state before the sub exits.
errore1:
        ' The handler leaves without touching PictureBox2, so whatever image was set before the
        ' failing line stays. No error reaches the caller.
        Resume Skip_errore
    End Sub
End Module
