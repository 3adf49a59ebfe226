' Chooses the day's weather icon for Form1.PictureBox4. lettura_meteo_giornata stops early while
' Timer12 or Timer16 is enabled, and hands the work to lettura_meteo_giornata_ico2 when icMet_sc
' is 1. Otherwise it turns tred into an index offset in treds, calls tip_meteo1, and maps the code
' held in ico_meteo1 to an image. It takes that image from ImageList3 or ImageList13, depending on
' light_o. tred, treds, icMet_sc and light_o are not declared in this file, so their values at
' call time, along with ico_meteo1, decide which picture appears.
Option Explicit On
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Math


Partial Module Module1

    ''' <summary>
    ''' Weather code text matched by the Select blocks below, compared exactly and case-sensitively
    ''' as written, for example "w3" or "w104". It is read after tip_meteo1 has run, so whatever
    ''' value it holds at that point picks the icon.
    ''' </summary>
    Public ico_meteo1 As String

    ''' <summary>
    ''' Sets the picture and returns nothing. If no case matches, PictureBox4 keeps whatever image
    ''' it already showed.
    ''' </summary>
    Public Sub lettura_meteo_giornata()

        ' Both timer flags are checked. If either timer is running, the routine jumps to the empty
        ' exit label, so nothing is changed, not even treds.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then GoTo luscita

        ' The alternate icon routine fully replaces this one. treds and the image lists below are
        ' not touched on this path.
        If icMet_sc = 1 Then
            lettura_meteo_giornata_ico2()
            Exit Sub
        End If

        ' The offset selects the second block of icons in the same list: 0 uses indices 1 to 25,
        ' and 25 uses indices 26 to 50. Any tred value other than 0 or 1 leaves treds at its
        ' previous value.
        Select Case tred
            Case 0
                treds = 0
            Case 1
                treds = 25
        End Select

        ' Runs before the mapping, so the Select on ico_meteo1 below sees the value as it stands
        ' after this call returns.
        tip_meteo1()

        ' light_o picks the image list: 0 uses ImageList3 and 1 uses ImageList13. Both branches
        ' use the same code-to-index table. Any other value changes nothing.
        Select Case light_o
            Case 0
                ' Each code maps to its base index plus treds. For example, "w7" with tred 0 gives
                ' index 7, and with tred 1 gives 7 + 25 = 32.
                Select Case ico_meteo1
                    Case "w1"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(1 + treds)
                    Case "w2"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(2 + treds)
                    Case "w3"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(3 + treds)
                    Case "w4"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(4 + treds)
                    Case "w5"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(5 + treds)
                    Case "w6"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(6 + treds)
                    Case "w7"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(7 + treds)
                    Case "w8"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(8 + treds)
                    ' Several "w1xx" codes share the icon of the plain code with the same last
                    ' digits, so "w108" and "w8" both resolve to index 8 + treds.
                    Case "w108"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(9 + treds)
                    Case "w10"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(10 + treds)
                    Case "w11"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(12 + treds)
                    ' "w106" does not follow the last-digits pattern. It reuses index 12, the same
                    ' picture as "w12" and "w112".
                    Case "w106"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w13"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(13 + treds)
                    Case "w14"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(14 + treds)
                    Case "w15"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(16 + treds)
                    Case "w17"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(17 + treds)
                    Case "w18"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(18 + treds)
                    ' From here the "w1xx" codes get their own icons at base indices 19 to 25.
                    ' "w101" and "w102" share 19. The highest case, "w116" with tred 1, reaches 25
                    ' + 25 = 50, so the list must hold at least 51 images.
                    Case "w101"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(23 + treds)
                    Case "w115"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox4.Image = Form1.ImageList3.Images(25 + treds)
                    ' Unknown or empty codes fall through here and leave the current image
                    ' unchanged.
                    Case Else
                End Select

            ' This branch mirrors the previous one index for index, only reading ImageList13. For
            ' example, "w104" with tred 1 gives ImageList13 index 21 + 25 = 46.
            Case 1
                Select Case ico_meteo1
                    Case "w1"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(1 + treds)
                    Case "w2"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(2 + treds)
                    Case "w3"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(3 + treds)
                    Case "w4"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(4 + treds)
                    Case "w5"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(5 + treds)
                    Case "w6"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(6 + treds)
                    Case "w7"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(7 + treds)
                    Case "w8"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w108"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(9 + treds)
                    Case "w10"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(10 + treds)
                    Case "w11"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w106"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w13"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(13 + treds)
                    Case "w14"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(14 + treds)
                    Case "w15"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(16 + treds)
                    Case "w17"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(17 + treds)
                    Case "w18"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w101"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(23 + treds)
                    Case "w115"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox4.Image = Form1.ImageList13.Images(25 + treds)
                    ' As in the first branch, an unmatched code leaves PictureBox4 as it was.
                    Case Else
                End Select
        End Select

' Target of the early jump taken while a timer is enabled. It leads straight to the end of the
' routine.
luscita:

    End Sub


End Module
