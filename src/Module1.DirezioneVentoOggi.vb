' Picks the icon for today's wind direction and shows it in Form1.PictureBox7, or hides that box
' while Timer12 or Timer16 runs. The routine reads the shared code in direzione_oggi and turns the
' style number icona_dir into a block offset kept in icona_con. It then writes the code into
' element 1 of d_vent_ogg. light_o chooses the image list (ImageList2 for 0, ImageList26 for 1),
' and wind_from1 together with the compass code chooses the image inside a block. The module
' fields keep their values between calls, so direzione_oggi must be set and d_vent_ogg allocated
' before this runs.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Management
Imports System.IO.Ports
Imports System.Media
Imports System.Xml.Serialization

Partial Module Module1
    ''' <summary>
    ''' Sixteen-point compass code read by direzione_vento_giornata_oggi. Only the codes N, NNE
    ''' through NNW, written exactly as in the Select Case branches, choose an image.
    ''' </summary>
    Public direzione_oggi As String
    ' direzione vento in giornata
    Public icona_con As Integer
    ''' <summary>
    ''' Only element 1 is written here and the array is never sized in this routine. It must already
    ''' hold at least two elements, or the first store raises an error and the icon stays unchanged.
    ''' </summary>
    Public d_vent_ogg() As String

    ''' <summary>
    ''' Refreshes the today wind icon from module state only. It takes no arguments and never
    ''' reports a failure to its caller.
    ''' </summary>
    Public Sub direzione_vento_giornata_oggi()
        ' Any runtime error, such as d_vent_ogg not yet sized or an index past the end of an image
        ' list, jumps to errore, which resumes at fine and leaves silently; the icon then keeps
        ' whatever image it had before.
        On Error GoTo errore '1

        ' While either timer runs, the icon is hidden, the cursor is reset, and nothing below
        ' runs, so neither d_vent_ogg nor the image changes. Nothing in this routine makes
        ' PictureBox7 visible again; other code has to do that.
        If Form1.Timer12.Enabled = True Or Form1.Timer16.Enabled = True Then
            Form1.PictureBox7.Visible = False
            Form1.PictureBox7.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Each icon style is a block of 16 images in the list, so the style number times 16 is the
        ' offset. Example: icona_dir = 2, direzione_oggi = "E", wind_from1 = 1 gives 5 + 32 = 37.
        ' Values other than 0 to 3 leave icona_con as it was on the previous call.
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
        ' Copies the code into d_vent_ogg(1) only when it is one of the sixteen codes; otherwise
        ' element 1 keeps its previous value. Because this store comes before the image choice, an
        ' unallocated d_vent_ogg sends control to errore before any icon is assigned.
        Select Case direzione_oggi
            Case "N"
                d_vent_ogg(1) = "N"
            Case "NNE"
                d_vent_ogg(1) = "NNE"
            Case "NE"
                d_vent_ogg(1) = "NE"
            Case "ENE"
                d_vent_ogg(1) = "ENE"
            Case "E"
                d_vent_ogg(1) = "E"
            Case "ESE"
                d_vent_ogg(1) = "ESE"
            Case "SE"
                d_vent_ogg(1) = "SE"
            Case "SSE"
                d_vent_ogg(1) = "SSE"
            Case "S"
                d_vent_ogg(1) = "S"
            Case "SSW"
                d_vent_ogg(1) = "SSW"
            Case "SW"
                d_vent_ogg(1) = "SW"
            Case "WSW"
                d_vent_ogg(1) = "WSW"
            Case "W"
                d_vent_ogg(1) = "W"
            Case "WNW"
                d_vent_ogg(1) = "WNW"
            Case "NW"
                d_vent_ogg(1) = "NW"
            Case "NNW"
                d_vent_ogg(1) = "NNW"
        End Select


        ' light_o chooses the image set: 0 uses ImageList2 and 1 uses ImageList26, both read with
        ' the same index layout. Any other value assigns no image.
        Select Case light_o
            Case 0 ' light on
                'direzione vento
                Select Case wind_from1
                    ' With wind_from1 = 0, every code is moved eight places (half the circle) from
                    ' the wind_from1 = 1 layout, so N takes index 9, the slot S uses there.
                    ' Example with icona_dir = 0: "N" picks image 9 here and image 1 under
                    ' wind_from1 = 1. Values other than 0 and 1 assign nothing.
                    Case 0
                        ' direzione_oggi must match one of the sixteen codes exactly; anything
                        ' else, including an empty string, assigns no image.
                        Select Case direzione_oggi
                            Case "N"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(8 + icona_con)
                        End Select

                    ' Here the codes map in order, N = 1 through NNW = 16, inside the block.
                    ' Indices run from 1 + icona_con to 16 + icona_con, so index 0 is never
                    ' chosen. Style 3 reaches index 64, which the list must contain.
                    Case 1
                        Select Case direzione_oggi
                            Case "N"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox7.Image = Form1.ImageList2.Images(16 + icona_con)
                        End Select
                End Select

            ' Uses the same index layout as the branch above, only taken from ImageList26. That
            ' list therefore needs the same image order and at least as many images.
            Case 1 ' light off
                'direzione vento
                Select Case wind_from1
                    Case 0
                        Select Case direzione_oggi
                            Case "N"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "NNE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "NE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "ENE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "E"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "ESE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "SE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "SSE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(16 + icona_con)
                            Case "S"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "SSW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "SW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "WSW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "W"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "WNW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "NW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "NNW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(8 + icona_con)
                        End Select

                    ' Mirrors the ImageList2 mapping N = 1 to NNW = 16 plus the style offset.
                    ' Example: "SW" with icona_dir = 1 gives 11 + 16 = 27.
                    Case 1
                        Select Case direzione_oggi
                            Case "N"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(1 + icona_con)
                            Case "NNE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(2 + icona_con)
                            Case "NE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(3 + icona_con)
                            Case "ENE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(4 + icona_con)
                            Case "E"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(5 + icona_con)
                            Case "ESE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(6 + icona_con)
                            Case "SE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(7 + icona_con)
                            Case "SSE"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(8 + icona_con)
                            Case "S"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(9 + icona_con)
                            Case "SSW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(10 + icona_con)
                            Case "SW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(11 + icona_con)
                            Case "WSW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(12 + icona_con)
                            Case "W"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(13 + icona_con)
                            Case "WNW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(14 + icona_con)
                            Case "NW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(15 + icona_con)
                            Case "NNW"
                                Form1.PictureBox7.Image = Form1.ImageList26.Images(16 + icona_con)
                        End Select
                End Select

        End Select

' Common exit point. The error handler resumes here, so a runtime error ends the routine without
' reaching the caller.
fine:

        ' Keeps normal flow from falling into the errore handler below.
        Exit Sub
errore:
        'quit sub'1 v 1.1.4
        Resume fine '1
    End Sub


End Module
