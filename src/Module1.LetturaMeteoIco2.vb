' Picks a weather icon for each of two picture boxes on Form1 from a text code. Each sub first
' sets the image offset treds from tred (0 or 25). It then calls its tip_meteo helper and uses
' light_o to choose between ImageList30 and ImageList31. lettura_meteo_ico2 turns ico_meteo0 into
' a position with an inline Select, where several codes share one image.
' lettura_meteo_giornata_ico2 gets the position for ico_meteo1 from indice_icona and stops when
' that returns 0. All inputs are module-level state, so callers must set tred, light_o and the
' code strings before calling.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math
Imports System.Drawing

Partial Module Module1
    ''' <summary>
    ''' Weather code read by lettura_meteo_ico2, compared as whole strings such as "w5" or "w108". A
    ''' value matching none of its cases leaves PictureBox3 showing whatever it had before.
    ''' </summary>
    Public ico_meteo0 As String

#Region "Lettura icone meteo"

    '------------------------------------------------------------------------
    'Lettura icone meteo
    '------------------------------------------------------------------------
    Sub lettura_meteo_ico2()

        ' treds chooses one of two banks of 25 images in the same list: positions 1–25, or 26–50
        ' when tred is 1. If tred is any other value, treds keeps its last value, so the previous
        ' bank stays in use.
        Select Case tred
            Case 0
                treds = 0
            Case 1
                treds = 25
        End Select

        ' Runs before ico_meteo0 and light_o are read, so anything it changes is already in place
        ' for the lookup below.
        Call tip_meteo()
        ' light_o chooses the image list. Any value other than 0 or 1 matches no case and the
        ' picture is not touched. The positions used run from 1 to 50, so each list needs at least
        ' 51 images; position 0 is never used by this table, and an out-of-range index throws.
        Select Case light_o
            Case 0

                Select Case ico_meteo0
                    ' Codes w1 to w18 map straight to their own number. For example, "w5" with
                    ' tred = 1 gives 5 + 25 = image 30.
                    Case "w1"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(1 + treds)
                    Case "w2"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(2 + treds)
                    Case "w3"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(3 + treds)
                    Case "w4"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(4 + treds)
                    Case "w5"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(5 + treds)
                    Case "w6"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(6 + treds)
                    Case "w7"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(7 + treds)
                    Case "w8"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(8 + treds)
                    ' A code of 100 plus n that has a w-n partner reuses that partner's image.
                    ' "w108" shows the same image as "w8", and so on up to "w118".
                    Case "w108"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(8 + treds)
                    Case "w9"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(9 + treds)
                    Case "w109"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(9 + treds)
                    Case "w10"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(10 + treds)
                    Case "w110"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(10 + treds)
                    Case "w11"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(11 + treds)
                    Case "w111"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(11 + treds)
                    Case "w12"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(12 + treds)
                    Case "w112"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(12 + treds)
                    ' "w106" has no w6 pairing here. It shares image 12 with "w12" and "w112".
                    Case "w106"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(12 + treds)
                    Case "w13"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(13 + treds)
                    Case "w113"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(13 + treds)
                    Case "w14"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(14 + treds)
                    Case "w114"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(14 + treds)
                    Case "w15"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(15 + treds)
                    Case "w16"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(16 + treds)
                    Case "w17"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(17 + treds)
                    Case "w117"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(17 + treds)
                    Case "w18"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(18 + treds)
                    Case "w118"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(18 + treds)
                    ' The remaining 100-series codes fill positions 19 to 25 in order. w101 and
                    ' w102 both give 19, then w103 gives 20, w104 21, w105 22, w107 23, w115 24
                    ' and w116 25. With the second bank, "w116" reaches 25 + 25 = 50, the highest
                    ' index used.
                    Case "w101"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(19 + treds)
                    Case "w102"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(19 + treds)
                    Case "w103"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(20 + treds)
                    Case "w104"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(21 + treds)
                    Case "w105"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(22 + treds)
                    Case "w107"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(23 + treds)
                    Case "w115"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(24 + treds)
                    Case "w116"
                        Form1.PictureBox3.Image = Form1.ImageList30.Images.Item(25 + treds)
                    ' An unmatched code changes nothing. The previous icon stays visible and no
                    ' error is raised.
                    Case Else

                End Select
            ' This table is identical to the light_o = 0 branch except that it reads ImageList31.
            ' A change to any mapping has to be made in both branches, or the two lists will
            ' disagree for the same code.
            Case 1
                Select Case ico_meteo0
                    Case "w1"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(1 + treds)
                    Case "w2"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(2 + treds)
                    Case "w3"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(3 + treds)
                    Case "w4"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(4 + treds)
                    Case "w5"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(5 + treds)
                    Case "w6"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(6 + treds)
                    Case "w7"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(7 + treds)
                    Case "w8"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(8 + treds)
                    Case "w108"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(8 + treds)
                    Case "w9"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(9 + treds)
                    Case "w109"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(9 + treds)
                    Case "w10"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(10 + treds)
                    Case "w110"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(10 + treds)
                    Case "w11"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(11 + treds)
                    Case "w111"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(11 + treds)
                    Case "w12"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(12 + treds)
                    Case "w112"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(12 + treds)
                    Case "w106"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(12 + treds)
                    Case "w13"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(13 + treds)
                    Case "w113"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(13 + treds)
                    Case "w14"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(14 + treds)
                    Case "w114"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(14 + treds)
                    Case "w15"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(15 + treds)
                    Case "w16"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(16 + treds)
                    Case "w17"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(17 + treds)
                    Case "w117"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(17 + treds)
                    Case "w18"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(18 + treds)
                    Case "w118"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(18 + treds)
                    Case "w101"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(19 + treds)
                    Case "w102"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(19 + treds)
                    Case "w103"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(20 + treds)
                    Case "w104"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(21 + treds)
                    Case "w105"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(22 + treds)
                    Case "w107"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(23 + treds)
                    Case "w115"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(24 + treds)
                    Case "w116"
                        Form1.PictureBox3.Image = Form1.ImageList31.Images.Item(25 + treds)
                    ' As in the other branch, an unknown code leaves PictureBox3 unchanged.
                    Case Else

                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The sibling of lettura_meteo_ico2 for today's forecast: ico_meteo1 in PictureBox4, from
    ''' the same index table.
    ''' </summary>
    Sub lettura_meteo_giornata_ico2()
        ' Same bank choice as in lettura_meteo_ico2. A tred outside 0 and 1 keeps the earlier
        ' treds.
        Select Case tred
            Case 0
                treds = 0
            Case 1
                treds = 25
        End Select
        ' Called before ico_meteo1 is looked up, matching the order used for ico_meteo0 in the
        ' sibling sub.
        Call tip_meteo1()
        ' The result is a position within one 25-image bank. treds then shifts it into the bank
        ' that tred selects.
        Dim indice As Integer = indice_icona(ico_meteo1)
        ' An unknown code keeps the picture PictureBox4 already shows.
        If indice = 0 Then Exit Sub
        ' light_o chooses the list exactly as in lettura_meteo_ico2, and other values leave
        ' PictureBox4 unchanged. For example, an index of 12 with tred = 1 shows image 37 of the
        ' chosen list.
        Select Case light_o
            Case 0
                Form1.PictureBox4.Image = Form1.ImageList30.Images.Item(indice + treds)
            Case 1
                Form1.PictureBox4.Image = Form1.ImageList31.Images.Item(indice + treds)
        End Select
    End Sub

#End Region
End Module
