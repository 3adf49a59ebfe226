' Sets the picture in Form1.PictureBox12 from a text icon code held in ico_meteo3. The code is
' matched against a fixed table of "w" codes, each giving an image index. An offset chosen by tred
' is added to that index. light_o picks which of two image lists is read. The routine does nothing
' while Form1.Timer12 or Form1.Timer16 is enabled, and it calls tip_meteo3 before reading
' ico_meteo3.
Imports System.Media
Imports System.Reflection
Imports System.Drawing.Drawing2D


Partial Module Module1
    ''' <summary>
    ''' Public module field, so other code can read or write it. Matching is exact and
    ''' case-sensitive under the default Option Compare Binary, and any value not listed below
    ''' leaves the picture as it was.
    ''' </summary>
    Public ico_meteo3 As String
    Public Sub lettura_meteo_dopodomani_ico2()
        ' Or evaluates both operands. This has no side effect here, since both operands are plain
        ' property reads. While either timer is enabled, the method returns before touching treds,
        ' calling tip_meteo3 or changing the picture.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then

            Exit Sub
        End If
        ' tred chooses which half of the image list is used: 0 gives offset 0 and 1 gives offset
        ' 25. Any other value matches no case, and treds keeps whatever it held before. treds is
        ' not declared in this method, so that earlier value comes from outside. For example, tred
        ' = 1 and code "w3" give index 3 + 25 = 28.
        Select Case tred
            Case 0
                treds = 0
            Case 1
                treds = 25
        End Select

        ' Must run before the lookup, because the Select below reads ico_meteo3 only after this
        ' call returns.
        tip_meteo3()

        ' light_o 0 reads ImageList30 and light_o 1 reads ImageList31. Any other value matches
        ' neither case, so the picture is left unchanged.
        Select Case light_o
            Case 0
                Select Case ico_meteo3
                    ' Plain codes w1 to w18 map to their own number. Index 0 is never used. The
                    ' largest index is 25 + 25 = 50, so with tred = 1 the list must hold at least
                    ' 51 images, or Images(...) throws on the higher codes.
                    Case Is = "w1"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(1 + treds)
                    Case Is = "w2"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(2 + treds)
                    Case Is = "w3"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(3 + treds)
                    Case Is = "w4"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(4 + treds)
                    Case Is = "w5"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(5 + treds)
                    Case Is = "w6"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(6 + treds)
                    Case Is = "w7"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(7 + treds)
                    Case Is = "w8"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(8 + treds)
                    ' Several w1xx codes reuse the image of a plain code: w108 to w117 give the
                    ' same index as w8 to w17 wherever both exist. For example, w108 and w8 both
                    ' give 8, or 33 with offset 25.
                    Case Is = "w108"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(8 + treds)
                    Case Is = "w9"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(9 + treds)
                    Case Is = "w109"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(9 + treds)
                    Case Is = "w10"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(10 + treds)
                    Case Is = "w110"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(10 + treds)
                    Case Is = "w11"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(11 + treds)
                    Case Is = "w111"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(11 + treds)
                    Case Is = "w12"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(12 + treds)
                    Case Is = "w112"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(12 + treds)
                    ' w106 does not follow the w1xx pattern above. It shares index 12 with w12 and
                    ' w112, not a slot of its own.
                    Case Is = "w106"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(12 + treds)
                    Case Is = "w13"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(13 + treds)
                    Case Is = "w113"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(13 + treds)
                    Case Is = "w14"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(14 + treds)
                    Case Is = "w114"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(14 + treds)
                    Case Is = "w15"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(15 + treds)
                    Case Is = "w16"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(16 + treds)
                    Case Is = "w17"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(17 + treds)
                    Case Is = "w117"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(17 + treds)
                    Case Is = "w18"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(18 + treds)
                    Case Is = "w118"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(18 + treds)
                    ' w101 and w102 both map to 19. After that, w103, w104, w105, w107, w115 and
                    ' w116 fill indexes 20 to 25 in that order. This makes 25 the top index before
                    ' the offset, which matches the 25 used for tred = 1.
                    Case Is = "w101"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(19 + treds)
                    Case Is = "w102"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(19 + treds)
                    Case Is = "w103"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(20 + treds)
                    Case Is = "w104"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(21 + treds)
                    Case Is = "w105"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(22 + treds)
                    Case Is = "w107"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(23 + treds)
                    Case Is = "w115"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(24 + treds)
                    Case Is = "w116"
                        Form1.PictureBox12.Image = Form1.ImageList30.Images(25 + treds)
                    ' An unknown code falls through here and leaves PictureBox12 showing its
                    ' previous image, with no error raised.
                    Case Else
                End Select

            ' The table below repeats the one above, index for index, but against ImageList31.
            ' Both lists must therefore keep the same image order for a code to mean the same
            ' thing under either light_o value. Any change to one table needs the same change in
            ' the other.
            Case 1
                Select Case ico_meteo3
                    Case Is = "w1"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(1 + treds)
                    Case Is = "w2"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(2 + treds)
                    Case Is = "w3"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(3 + treds)
                    Case Is = "w4"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(4 + treds)
                    Case Is = "w5"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(5 + treds)
                    Case Is = "w6"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(6 + treds)
                    Case Is = "w7"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(7 + treds)
                    Case Is = "w8"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(8 + treds)
                    Case Is = "w108"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(8 + treds)
                    Case Is = "w9"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(9 + treds)
                    Case Is = "w109"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(9 + treds)
                    Case Is = "w10"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(10 + treds)
                    Case Is = "w110"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(10 + treds)
                    Case Is = "w11"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(11 + treds)
                    Case Is = "w111"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(11 + treds)
                    Case Is = "w12"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(12 + treds)
                    Case Is = "w112"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(12 + treds)
                    Case Is = "w106"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(12 + treds)
                    Case Is = "w13"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(13 + treds)
                    Case Is = "w113"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(13 + treds)
                    Case Is = "w14"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(14 + treds)
                    Case Is = "w114"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(14 + treds)
                    Case Is = "w15"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(15 + treds)
                    Case Is = "w16"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(16 + treds)
                    Case Is = "w17"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(17 + treds)
                    Case Is = "w117"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(17 + treds)
                    Case Is = "w18"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(18 + treds)
                    Case Is = "w118"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(18 + treds)
                    Case Is = "w101"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(19 + treds)
                    Case Is = "w102"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(19 + treds)
                    Case Is = "w103"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(20 + treds)
                    Case Is = "w104"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(21 + treds)
                    Case Is = "w105"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(22 + treds)
                    Case Is = "w107"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(23 + treds)
                    Case Is = "w115"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(24 + treds)
                    Case Is = "w116"
                        Form1.PictureBox12.Image = Form1.ImageList31.Images(25 + treds)
                    ' Same as the first table: any unlisted code keeps the previous image.
                    Case Else
                End Select
        End Select
    End Sub

End Module
