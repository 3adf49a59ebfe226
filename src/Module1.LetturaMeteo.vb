' Shows the icon for the current weather in Form1.PictureBox3, picked by the code string held in
' ico_meteo0. lettura_meteo either hands the whole job to lettura_meteo_ico2 when icMet_sc is 1,
' or sets the offset treds from tred, refreshes the code through tip_meteo, and takes the image
' from ImageList3 or ImageList13 depending on light_o. The tip_meteo subs copy results of valore
' into the module's ico_meteo fields, which other code reads later, so each must run before its
' field is used. All state lives in module-level fields; nothing is returned.
Partial Module Module1
    Public Sub lettura_meteo()
        ' When icMet_sc is 1, lettura_meteo_ico2 does all the work and nothing below runs, so
        ' treds and ico_meteo0 are left untouched on that path.
        If icMet_sc = 1 Then
            lettura_meteo_ico2()
            Exit Sub
        End If

        ' tred picks which half of the image list is used: 0 gives offset 0 and 1 gives 25. Any
        ' other value leaves treds as set by the last call, so that earlier offset stays in
        ' effect.
        If tred = 0 Then
            treds = 0
        End If
        If tred = 1 Then
            treds = 25
        End If


        ' Must come before the Select below, because ico_meteo0 is refreshed only here; without it
        ' the picture would follow the code from an earlier call.
        tip_meteo()

        ' light_o picks the image set, 0 for ImageList3 and 1 for ImageList13; any other value
        ' matches no case and PictureBox3 keeps its current image.
        Select Case light_o

            Case 0


                ' Each code maps to a base index from 1 to 25, and treds is added to it; index 0
                ' is never used. For example "w7" with tred 1 gives 7 + 25 = 32, so with tred 1
                ' the list needs at least 51 images. A code not listed here leaves the picture
                ' unchanged.
                Select Case ico_meteo0

                    Case "w1"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(1 + treds)


                    Case "w2"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(2 + treds)


                    Case "w3"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(3 + treds)


                    Case "w4"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(4 + treds)

                    Case "w5"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(5 + treds)

                    Case "w6"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(6 + treds)

                    Case "w7"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(7 + treds)

                    Case "w8"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(8 + treds)
                    ' The w1xx codes 108 to 114, 117 and 118 share the index of the code without
                    ' the extra 1, so "w108" shows the same image as "w8".
                    Case "w108"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(9 + treds)

                    Case "w10"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(10 + treds)

                    Case "w11"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(12 + treds)
                    ' w106 breaks that pattern: it shares index 12 with w12, not index 6.
                    Case "w106"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(12 + treds)

                    Case "w13"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(13 + treds)

                    Case "w14"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(14 + treds)

                    Case "w15"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(16 + treds)

                    Case "w17"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(17 + treds)


                    Case "w18"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(18 + treds)
                    ' The remaining w1xx codes get their own slots from 19 to 25: w101 and w102
                    ' both give 19, then w103, w104, w105 and w107 take 20 to 23.
                    Case "w101"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(23 + treds)

                    ' w115 and w116 do not follow w15 and w16; they take 24 and 25, the last slots
                    ' of each half. For example w116 gives index 25 with tred 0 and index 50 with
                    ' tred 1.
                    Case "w115"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox3.Image = Form1.ImageList3.Images(25 + treds)

                End Select

            ' Same code-to-index table as above, applied to ImageList13. The two lists must keep
            ' matching layouts, and a change to any code's index has to be made in both blocks, or
            ' the two light modes will show different conditions for the same code.
            Case 1

                Select Case ico_meteo0
                    Case "w1"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(1 + treds)


                    Case "w2"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(2 + treds)


                    Case "w3"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(3 + treds)


                    Case "w4"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(4 + treds)

                    Case "w5"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(5 + treds)

                    Case "w6"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(6 + treds)

                    Case "w7"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(7 + treds)

                    Case "w8"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w108"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(9 + treds)

                    Case "w10"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(10 + treds)

                    Case "w11"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w106"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(12 + treds)

                    Case "w13"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(13 + treds)

                    Case "w14"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(14 + treds)

                    Case "w15"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(16 + treds)

                    Case "w17"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(17 + treds)


                    Case "w18"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w101"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(23 + treds)

                    Case "w115"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox3.Image = Form1.ImageList13.Images(25 + treds)

                End Select
        End Select
    End Sub

    ' The icon codes of the current conditions and of the three days: the value of rows 1, 16, 24
    ' and 32 of ListBox1, the code before the first space.
    Sub tip_meteo()
        ' Runs on every lettura_meteo call that does not take the icMet_sc path, so the code drawn
        ' is the one valore returns at that moment.
        ico_meteo0 = valore(1)
    End Sub

    ''' <summary>
    ''' lettura_meteo draws only ico_meteo0, so this sub and the next two change no picture here.
    ''' Each field keeps whatever valore returned at its sub's last call until that sub runs again.
    ''' </summary>
    Sub tip_meteo1()
        ico_meteo1 = valore(16)
    End Sub

    Sub tip_meteo2()
        ico_meteo2 = valore(24)
    End Sub

    Sub tip_meteo3()
        ico_meteo3 = valore(32)
    End Sub

End Module
