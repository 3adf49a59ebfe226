' Chooses the wind-arrow picture and compass label for the day after tomorrow from shared module
' state and writes them to Form1. Callers set direzione_dopo_domani, icona_dir, light_o and
' wind_from1 before calling direzione_vento_giornata_dopo_domani. The method turns icona_dir into
' a block offset, copies the label into d_vent_ogg(3), then picks an image list from light_o and
' an index from wind_from1 and the direction. While Timer12 or Timer16 runs it hides the picture
' instead, and a runtime error leaves image 0 of ImageList2 on display.
Partial Module Module1
    ''' <summary>
    ''' Compass label such as "NNE", matched against the same 16 fixed strings in every Select
    ''' below. Any other value, including Nothing, matches no case, so neither the label nor the
    ''' picture changes.
    ''' </summary>
    Public direzione_dopo_domani As String

    ''' <summary>
    ''' Updates the wind arrow icon and label for the day after tomorrow. Its inputs are the module
    ''' fields direzione_dopo_domani, icona_dir, light_o and wind_from1. It only assigns
    ''' d_vent_ogg(3) and PictureBox9, and it returns nothing.
    ''' </summary>
    Public Sub direzione_vento_giornata_dopo_domani()

        ' Any runtime error jumps to errore and ends with the default icon. A d_vent_ogg array that
        ' was never dimensioned, or an image index past the end of the list, takes this path.
        On Error GoTo errore
        ' While either timer is enabled, the picture is hidden and the method stops before
        ' d_vent_ogg(3) or the image is touched, so the old label stays. Nothing in this method
        ' sets Visible back to True, so whatever runs when the timers stop has to show PictureBox9
        ' again. Both conditions are evaluated because Or does not short-circuit, which is
        ' harmless here.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then
            Form1.PictureBox9.Visible = False
            Form1.PictureBox9.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Each image list holds blocks of 16 direction icons, and icona_dir picks the block: 0
        ' gives offset 0, 1 gives 16, 2 gives 32 and 3 gives 48. For any other icona_dir,
        ' icona_con keeps whatever value it held before this call. With offset 48 the highest
        ' index used is 64, so each list needs at least 65 images, or the lookup fails and the
        ' error path runs.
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

        ' d_vent_ogg(3) is written only for one of the 16 compass labels in upper case. Any other
        ' direzione_dopo_domani, including an empty one, leaves the previous label in place.
        Select Case direzione_dopo_domani
            Case "N"
                d_vent_ogg(3) = "N"
            Case "NNE"
                d_vent_ogg(3) = "NNE"
            Case "NE"
                d_vent_ogg(3) = "NE"
            Case "ENE"
                d_vent_ogg(3) = "ENE"
            Case "E"
                d_vent_ogg(3) = "E"
            Case "ESE"
                d_vent_ogg(3) = "ESE"
            Case "SE"
                d_vent_ogg(3) = "SE"
            Case "SSE"
                d_vent_ogg(3) = "SSE"
            Case "S"
                d_vent_ogg(3) = "S"
            Case "SSW"
                d_vent_ogg(3) = "SSW"
            Case "SW"
                d_vent_ogg(3) = "SW"
            Case "WSW"
                d_vent_ogg(3) = "WSW"
            Case "W"
                d_vent_ogg(3) = "W"
            Case "WNW"
                d_vent_ogg(3) = "WNW"
            Case "NW"
                d_vent_ogg(3) = "NW"
            Case "NNW"
                d_vent_ogg(3) = "NNW"
        End Select

        ' light_o picks the image list: 0 uses ImageList2 and 1 uses ImageList26, with the same
        ' index layout in both. Any other light_o skips all image assignments, so only the label
        ' is updated and the previous picture stays.
        Select Case light_o
            Case 0
                ' wind_from1 picks one of two orderings of the 16 labels within a block. Any value
                ' other than 0 or 1 leaves the image unchanged.
                Select Case wind_from1
                    Case 0
                        ' With wind_from1 = 0, each label gets the icon eight steps further round
                        ' the 16-point sequence, which is the opposite compass point. For example,
                        ' "N" uses 9 rather than 1, and "NE" with icona_dir 1 gives 11 + 16 = 27.
                        Select Case direzione_dopo_domani
                            Case "N"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(8 + icona_con)
                        End Select
                    Case 1
                        ' With wind_from1 = 1, the labels map in order from N = 1 clockwise to NNW
                        ' = 16, plus the block offset. For example, "E" with icona_dir 2 gives 5 +
                        ' 32 = 37. Index 0 is never produced here because it is kept for the
                        ' default icon.
                        Select Case direzione_dopo_domani
                            Case "N"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox9.Image = Form1.ImageList2.Images(16 + icona_con)
                        End Select

                End Select

            ' This branch mirrors the ImageList2 branch exactly, including the eight-step shift
            ' for wind_from1 = 0. Only the source list differs, so any change to the index layout
            ' has to be made in both branches.
            Case 1
                Select Case wind_from1
                    Case 0
                        Select Case direzione_dopo_domani
                            Case "N"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(8 + icona_con)
                        End Select
                    Case 1
                        Select Case direzione_dopo_domani
                            Case "N"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox9.Image = Form1.ImageList26.Images(16 + icona_con)
                        End Select
                End Select
        End Select

        ' This exit keeps a successful run from falling through into the error handler, which
        ' would replace the chosen icon with the default.
        Exit Sub
errore:
        ' Resume clears the pending error and moves execution to the label, so the default icon is
        ' set outside the error state. On this path d_vent_ogg(3) may already have been updated,
        ' even though the image falls back.
        Resume icona_predefinita
icona_predefinita:
        ' The fallback always comes from ImageList2 index 0, whatever light_o says, so a failure
        ' while ImageList26 is selected still shows the ImageList2 default.
        Form1.PictureBox9.Image = Form1.ImageList2.Images(0)

    End Sub

End Module
