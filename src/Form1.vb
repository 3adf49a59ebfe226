Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        aPath = Application.StartupPath
        slach = "\"
        If My.Computer.Network.IsAvailable Then web_on = 1
        ReDim d_vent_ogg(3)
        Label3.Visible = True
        Label24.Visible = True
        Label16.Visible = True
        Label12.Visible = True
        Label5.Text = "NO CITY"
        Label5.Visible = True
        carica_set()
    End Sub

    ' CITY: an empty answer leaves NO CITY, and the refresh then downloads nothing.
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        citta_scelta = InputBox("City", "CITY")
        If citta_scelta = "" Then Label5.Text = "NO CITY" Else Label5.Text = citta_scelta
        aggiorna_meteo()
    End Sub

    ' SET
    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        Form5.Show()
    End Sub

    ' Update
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        aggiorna_meteo()
    End Sub

    ' Exit: the window has no border or control box, so this is its only way out.
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        salva_set()
        Close()
    End Sub

End Class
