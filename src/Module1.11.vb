Imports System.Math
Imports System.Management
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Module Module1
    Public Sub lettura_meteo_domani()
        ' Both timers are tested, and either one being enabled skips the whole update, including
        ' the alternative icon routine.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then Exit Sub
        ' The alternative routine runs instead of this one. treds and light_o are neither read nor
        ' changed on this path.
        If icMet_sc = 1 Then
            lettura_meteo_domani_ico2()
            Exit Sub
        End If
        ' An index offset of 25 selects the second style block. Any tred other than 0 or 1 leaves
        ' treds at the value from the previous call.
        Select Case tred
            Case 0 : treds = 0
            Case 1 : treds = 25
        End Select
        ' ico_meteo2 is read only after this call, so any value it assigns is what the Select Case
        ' blocks below see.
        Call tip_meteo2()
        ' ImageList3 is used when light_o is 0 and ImageList13 when it is 1. Any other value
        ' leaves the picture unchanged.
        Select Case light_o
            Case 0
                ' Codes w1 to w18 use index n + treds. The w1xx twins share an index with their
                ' w-number, except where listed otherwise. Index 0 is never used. The highest
                ' index is 25 + 25 = 50, so each list needs at least 51 images. For example,
                ' "w110" with tred = 1 gives index 35.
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
                    ' w101 and w102 share index 19. w115 and w116 do not follow the n + treds
                    ' rule; they take 24 and 25.
                    Case "w101" : Form1.PictureBox11.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w102" : Form1.PictureBox11.Image = Form1.ImageList3.Images(19 + treds)
                    Case "w103" : Form1.PictureBox11.Image = Form1.ImageList3.Images(20 + treds)
                    Case "w104" : Form1.PictureBox11.Image = Form1.ImageList3.Images(21 + treds)
                    Case "w105" : Form1.PictureBox11.Image = Form1.ImageList3.Images(22 + treds)
                    Case "w107" : Form1.PictureBox11.Image = Form1.ImageList3.Images(23 + treds)
                    Case "w115" : Form1.PictureBox11.Image = Form1.ImageList3.Images(24 + treds)
                    Case "w116" : Form1.PictureBox11.Image = Form1.ImageList3.Images(25 + treds)
                    ' An unknown code leaves PictureBox11 showing its previous image.
                    Case Else
                End Select
            Case 1
                ' This table must stay identical to the ImageList3 table above, so that both lists
                ' keep the same index layout.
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
                    Case Else
                End Select
        End Select
    End Sub
End Module
