' Shows the forecast icons for tomorrow (PictureBox11, from ico_meteo2) and the day after
' (PictureBox12, from ico_meteo3), each read after tip_meteo2 or tip_meteo3 has run. Both subs
' share the same guards: they do nothing while Timer12 or Timer16 is enabled, and they hand off to
' their _ico2 variant when icMet_sc is 1. Each icon code maps to a base index from 1 to 25, which
' is shifted by treds (0 or 25, taken from tred). The result indexes ImageList3 or ImageList13,
' chosen by light_o. The day-after sub gets its index from indice_icona, while tomorrow's sub
' repeats the same table inline for each image list.
Imports System.Math
Imports System.Management
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Module Module1
    Public Sub lettura_meteo_domani()
        ' While either timer is running the icon is left as it is, and neither tip_meteo2 nor the
        ' _ico2 variant is called.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then Exit Sub
        ' When icMet_sc is 1 the _ico2 routine does all the work, and none of the steps below run,
        ' including the treds update.
        If icMet_sc = 1 Then
            lettura_meteo_domani_ico2()
            Exit Sub
        End If
        ' treds selects the second half of the image list: with tred 1, code "w9" gives index 9 +
        ' 25 = 34. Any tred other than 0 or 1 leaves treds at whatever value it last had.
        Select Case tred
            Case 0 : treds = 0
            Case 1 : treds = 25
        End Select
        ' tip_meteo2 runs before ico_meteo2 is read below, so the Select sees whatever that call
        ' leaves in it.
        Call tip_meteo2()
        ' light_o 0 draws from ImageList3 and 1 from ImageList13. Any other value leaves
        ' PictureBox11 unchanged.
        Select Case light_o
            Case 0
                ' This is the same code-to-index table as indice_icona. Several codes share one
                ' image: "w108" uses 8 like "w8", "w106" and "w112" use 12, and "w101" and "w102"
                ' both use 19. If the table changes, it must change here, in the ImageList13
                ' branch and in indice_icona to stay in step.
                Select Case ico_meteo2
                    Case "w1" : Form1.PictureBox11.Image = Form1.ImageList3.Images(1 + treds)
                    Case "w2" : Form1.PictureBox11.Image = Form1.ImageList3.Images(2 + treds)
                    Case "w3" : Form1.PictureBox11.Image = Form1.ImageList3.Images(3 + treds)
                    Case "w4" : Form1.PictureBox11.Image = Form1.ImageList3.Images(4 + treds)
                    Case "w5" : Form1.PictureBox11.Image = Form1.ImageList3.Images(5 + treds)
                    Case "w6" : Form1.PictureBox11.Image = Form1.ImageList3.Images(6 + treds)
                    Case "w7" : Form1.PictureBox11.Image = Form1.ImageList3.Images(7 + treds)
                    Case "w8" : Form1.PictureBox11.Image = Form1.ImageList3.Images(8 + treds)
                    Case "w108" : Form1.PictureBox11.Image = Form1.ImageList3.Images(8 + treds)
                    Case "w9" : Form1.PictureBox11.Image = Form1.ImageList3.Images(9 + treds)
                    Case "w109" : Form1.PictureBox11.Image = Form1.ImageList3.Images(9 + treds)
                    Case "w10" : Form1.PictureBox11.Image = Form1.ImageList3.Images(10 + treds)
                    Case "w110" : Form1.PictureBox11.Image = Form1.ImageList3.Images(10 + treds)
                    Case "w11" : Form1.PictureBox11.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w111" : Form1.PictureBox11.Image = Form1.ImageList3.Images(11 + treds)
                    Case "w12" : Form1.PictureBox11.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w112" : Form1.PictureBox11.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w106" : Form1.PictureBox11.Image = Form1.ImageList3.Images(12 + treds)
                    Case "w13" : Form1.PictureBox11.Image = Form1.ImageList3.Images(13 + treds)
                    Case "w113" : Form1.PictureBox11.Image = Form1.ImageList3.Images(13 + treds)
                    Case "w14" : Form1.PictureBox11.Image = Form1.ImageList3.Images(14 + treds)
                    Case "w114" : Form1.PictureBox11.Image = Form1.ImageList3.Images(14 + treds)
                    Case "w15" : Form1.PictureBox11.Image = Form1.ImageList3.Images(15 + treds)
                    Case "w16" : Form1.PictureBox11.Image = Form1.ImageList3.Images(16 + treds)
                    Case "w17" : Form1.PictureBox11.Image = Form1.ImageList3.Images(17 + treds)
                    Case "w117" : Form1.PictureBox11.Image = Form1.ImageList3.Images(17 + treds)
                    Case "w18" : Form1.PictureBox11.Image = Form1.ImageList3.Images(18 + treds)
                    Case "w118" : Form1.PictureBox11.Image = Form1.ImageList3.Images(18 + treds)
                    Case "w101" : Form1.PictureBox11.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w102" : Form1.PictureBox11.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w103" : Form1.PictureBox11.Image = Form1.ImageList3.Images(20 + treds)
                    Case "w104" : Form1.PictureBox11.Image = Form1.ImageList3.Images(21 + treds)
                    Case "w105" : Form1.PictureBox11.Image = Form1.ImageList3.Images(22 + treds)
                    Case "w107" : Form1.PictureBox11.Image = Form1.ImageList3.Images(23 + treds)
                    Case "w115" : Form1.PictureBox11.Image = Form1.ImageList3.Images(24 + treds)
                    Case "w116" : Form1.PictureBox11.Image = Form1.ImageList3.Images(25 + treds)
                    ' An unknown code, including an empty string, sets no image, so PictureBox11
                    ' keeps its previous picture.
                    Case Else
                End Select
            ' This repeats the table above, taking images from ImageList13 at the same indices.
            Case 1
                Select Case ico_meteo2
                    Case "w1" : Form1.PictureBox11.Image = Form1.ImageList13.Images(1 + treds)
                    Case "w2" : Form1.PictureBox11.Image = Form1.ImageList13.Images(2 + treds)
                    Case "w3" : Form1.PictureBox11.Image = Form1.ImageList13.Images(3 + treds)
                    Case "w4" : Form1.PictureBox11.Image = Form1.ImageList13.Images(4 + treds)
                    Case "w5" : Form1.PictureBox11.Image = Form1.ImageList13.Images(5 + treds)
                    Case "w6" : Form1.PictureBox11.Image = Form1.ImageList13.Images(6 + treds)
                    Case "w7" : Form1.PictureBox11.Image = Form1.ImageList13.Images(7 + treds)
                    Case "w8" : Form1.PictureBox11.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w108" : Form1.PictureBox11.Image = Form1.ImageList13.Images(8 + treds)
                    Case "w9" : Form1.PictureBox11.Image = Form1.ImageList13.Images(9 + treds)
                    Case "w109" : Form1.PictureBox11.Image = Form1.ImageList13.Images(9 + treds)
                    Case "w10" : Form1.PictureBox11.Image = Form1.ImageList13.Images(10 + treds)
                    Case "w110" : Form1.PictureBox11.Image = Form1.ImageList13.Images(10 + treds)
                    Case "w11" : Form1.PictureBox11.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w111" : Form1.PictureBox11.Image = Form1.ImageList13.Images(11 + treds)
                    Case "w12" : Form1.PictureBox11.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w112" : Form1.PictureBox11.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w106" : Form1.PictureBox11.Image = Form1.ImageList13.Images(12 + treds)
                    Case "w13" : Form1.PictureBox11.Image = Form1.ImageList13.Images(13 + treds)
                    Case "w113" : Form1.PictureBox11.Image = Form1.ImageList13.Images(13 + treds)
                    Case "w14" : Form1.PictureBox11.Image = Form1.ImageList13.Images(14 + treds)
                    Case "w114" : Form1.PictureBox11.Image = Form1.ImageList13.Images(14 + treds)
                    Case "w15" : Form1.PictureBox11.Image = Form1.ImageList13.Images(15 + treds)
                    Case "w16" : Form1.PictureBox11.Image = Form1.ImageList13.Images(16 + treds)
                    Case "w17" : Form1.PictureBox11.Image = Form1.ImageList13.Images(17 + treds)
                    Case "w117" : Form1.PictureBox11.Image = Form1.ImageList13.Images(17 + treds)
                    Case "w18" : Form1.PictureBox11.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w118" : Form1.PictureBox11.Image = Form1.ImageList13.Images(18 + treds)
                    Case "w101" : Form1.PictureBox11.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w102" : Form1.PictureBox11.Image = Form1.ImageList13.Images(19 + treds)
                    Case "w103" : Form1.PictureBox11.Image = Form1.ImageList13.Images(20 + treds)
                    Case "w104" : Form1.PictureBox11.Image = Form1.ImageList13.Images(21 + treds)
                    Case "w105" : Form1.PictureBox11.Image = Form1.ImageList13.Images(22 + treds)
                    Case "w107" : Form1.PictureBox11.Image = Form1.ImageList13.Images(23 + treds)
                    Case "w115" : Form1.PictureBox11.Image = Form1.ImageList13.Images(24 + treds)
                    Case "w116" : Form1.PictureBox11.Image = Form1.ImageList13.Images(25 + treds)
                    ' As in the ImageList3 branch, an unmatched code leaves the picture unchanged.
                    Case Else
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The sibling of lettura_meteo_domani for the day after tomorrow: ico_meteo3 in PictureBox12.
    ''' </summary>
    Public Sub lettura_meteo_dopodomani()
        ' These are the same guards as tomorrow's sub, applied in the same order, so both pictures
        ' stay frozen together while either timer runs.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then Exit Sub
        If icMet_sc = 1 Then
            lettura_meteo_dopodomani_ico2()
            Exit Sub
        End If
        ' treds is shared with lettura_meteo_domani, and each sub recomputes it from tred before
        ' use.
        Select Case tred
            Case 0 : treds = 0
            Case 1 : treds = 25
        End Select
        ' tip_meteo3 runs before ico_meteo3 is passed to indice_icona.
        Call tip_meteo3()
        ' indice_icona returns 0 for no match and 1 to 25 otherwise, so a valid index never
        ' collides with the sentinel.
        Dim indice As Integer = indice_icona(ico_meteo3)
        ' An unknown code leaves PictureBox12 showing its previous image.
        If indice = 0 Then Exit Sub
        ' The highest index reached is 25 + 25 = 50, so each image list must hold at least 51
        ' images when tred is 1, or the Images indexer fails.
        Select Case light_o
            Case 0 : Form1.PictureBox12.Image = Form1.ImageList3.Images(indice + treds)
            Case 1 : Form1.PictureBox12.Image = Form1.ImageList13.Images(indice + treds)
        End Select
    End Sub

    ' The base index, 1 to 25, of an icon code in the table the icon routines share, or 0 for an
    ' unknown code.
    Private Function indice_icona(ByVal codice As String) As Integer
        ' Codes are matched as whole strings, so "w1" and "w101" never overlap even though one is
        ' a prefix of the other.
        Select Case codice
            Case "w1" : Return 1
            Case "w2" : Return 2
            Case "w3" : Return 3
            Case "w4" : Return 4
            Case "w5" : Return 5
            Case "w6" : Return 6
            Case "w7" : Return 7
            Case "w8", "w108" : Return 8
            Case "w9", "w109" : Return 9
            Case "w10", "w110" : Return 10
            Case "w11", "w111" : Return 11
            ' Three codes share index 12 here, matching the three separate cases in
            ' lettura_meteo_domani.
            Case "w12", "w112", "w106" : Return 12
            Case "w13", "w113" : Return 13
            Case "w14", "w114" : Return 14
            Case "w15" : Return 15
            Case "w16" : Return 16
            Case "w17", "w117" : Return 17
            Case "w18", "w118" : Return 18
            ' "w101" and "w102" share 19, so indices 20 to 25 follow the remaining 10x and 11x
            ' codes in the order listed.
            Case "w101", "w102" : Return 19
            Case "w103" : Return 20
            Case "w104" : Return 21
            Case "w105" : Return 22
            Case "w107" : Return 23
            Case "w115" : Return 24
            Case "w116" : Return 25
        End Select
        ' This is reached only when no case matched, and callers treat 0 as meaning that no image
        ' should be set.
        Return 0
    End Function

End Module
