Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Management

Partial Module Module1
    ''' <summary>
    ''' Holds a code such as "w9" or "w109" that selects the icon; the code is read only after
    ''' tip_meteo2 returns. An empty, Nothing or unlisted value matches no case, so the picture
    ''' keeps whatever image it had.
    ''' </summary>
    Public ico_meteo2 As String
#Region "sub"
    ''' <summary>
    ''' The result is a side effect on PictureBox11: one image assignment at most, and none when a
    ''' guard or an unmatched selector stops it.
    ''' </summary>
    Sub lettura_meteo_domani_ico2()
        ' While either timer is enabled the whole update is skipped, and PictureBox11 is left
        ' untouched. The non-short-circuit Or reads both Enabled properties every time, which is
        ' harmless here.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then
            Exit Sub
        End If

        ' treds shifts every image index into a second block of 25 images. Any tred value other
        ' than 0 or 1 leaves treds at whatever it held before, so the offset from an earlier call
        ' carries over.
        Select Case tred
            Case 0
                treds = 0
            ' With the offset of 25, the lookup uses indices 26 to 50, so the chosen list needs at
            ' least 51 images. With an offset of 0, it uses indices 1 to 25, and index 0 is not
            ' picked.
            Case 1
                treds = 25
        End Select

        ' This call comes before the selects, so the icon code is read only after it has run.
        tip_meteo2()

        ' light_o picks the list: 0 uses ImageList30 and 1 uses ImageList31. Any other value falls
        ' through with no assignment.
        Select Case light_o
            Case 0
                ' Codes w1 to w18 use their own number as the base index. Worked example: tred = 0
                ' and "w5" give Images(5 + 0) = Images(5).
                Select Case ico_meteo2
                    Case "w1"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(1 + treds)
                    Case "w2"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(2 + treds)
                    Case "w3"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(3 + treds)
                    Case "w4"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(4 + treds)
                    Case "w5"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(5 + treds)
                    Case "w6"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(6 + treds)
                    Case "w7"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(7 + treds)
                    Case "w8"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(8 + treds)
                    ' Several 100-range codes share the image of a lower code: w108 to w114, w117
                    ' and w118 reuse the base of w8 to w14, w17 and w18. Changing one of a pair
                    ' means editing both cases.
                    Case "w108"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(9 + treds)
                    Case "w10"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(10 + treds)
                    Case "w11"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(12 + treds)
                    ' w106 shares base 12 with w12 and w112, not a slot of its own.
                    Case "w106"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(12 + treds)
                    Case "w13"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(13 + treds)
                    Case "w14"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(14 + treds)
                    Case "w15"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(16 + treds)
                    Case "w17"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(17 + treds)
                    Case "w18"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(18 + treds)
                    ' From here the remaining 100-range codes fill bases 19 to 25: w101 and w102
                    ' both take 19, then w103, w104, w105, w107, w115 and w116 take 20 to 25 in
                    ' that order. Adding a code past 25 would overlap the first image of the
                    ' offset block when treds is 0.
                    Case "w101"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(23 + treds)
                    Case "w115"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox11.Image = Form1.ImageList30.Images(25 + treds)
                    ' An unmatched code does nothing, so a stale image stays on screen.
                    Case Else
                End Select
            ' This branch repeats the same code-to-index table against ImageList31, so the two
            ' tables must be kept in step. Worked example: tred = 1, light_o = 1 and "w109" give
            ' ImageList31.Images(9 + 25) = Images(34).
            Case 1
                ' The selector and base indices are the same as in the ImageList30 branch above;
                ' only the source list differs.
                Select Case ico_meteo2
                    Case "w1"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(1 + treds)
                    Case "w2"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(2 + treds)
                    Case "w3"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(3 + treds)
                    Case "w4"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(4 + treds)
                    Case "w5"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(5 + treds)
                    Case "w6"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(6 + treds)
                    Case "w7"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(7 + treds)
                    Case "w8"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(8 + treds)
                    Case "w108"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(8 + treds)
                    Case "w9"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(9 + treds)
                    Case "w109"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(9 + treds)
                    Case "w10"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(10 + treds)
                    Case "w110"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(10 + treds)
                    Case "w11"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(11 + treds)
                    Case "w111"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(11 + treds)
                    Case "w12"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(12 + treds)
                    Case "w112"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(12 + treds)
                    Case "w106"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(12 + treds)
                    Case "w13"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(13 + treds)
                    Case "w113"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(13 + treds)
                    Case "w14"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(14 + treds)
                    Case "w114"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(14 + treds)
                    Case "w15"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(15 + treds)
                    Case "w16"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(16 + treds)
                    Case "w17"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(17 + treds)
                    Case "w117"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(17 + treds)
                    Case "w18"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(18 + treds)
                    Case "w118"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(18 + treds)
                    Case "w101"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(19 + treds)
                    Case "w102"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(19 + treds)
                    Case "w103"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(20 + treds)
                    Case "w104"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(21 + treds)
                    Case "w105"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(22 + treds)
                    Case "w107"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(23 + treds)
                    Case "w115"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(24 + treds)
                    Case "w116"
                        Form1.PictureBox11.Image = Form1.ImageList31.Images(25 + treds)
                    ' As in the other branch, an unrecognised code leaves PictureBox11 unchanged.
                    Case Else
                End Select

        End Select


    End Sub

#End Region

End Module
