Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Airports.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RouteIn.Show()
    End Sub

    ''' <summary>
    ''' Receives the airport picked in Airports: ICAO code, name and city.
    ''' </summary>
    Public Sub InserimentoAirp(ICAO As String, Nome As String, Citta As String)
        TextBox1.Text = ICAO
        TextBox2.Text = Nome
        TextBox3.Text = Citta
    End Sub
End Class
