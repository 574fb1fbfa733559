''' <summary>
''' Drives the Airports screen, opened by Form1's first button inside RunProgram, and checks its
''' search results, control states and the hand-off of a picked row back to Form1. Every test clicks
''' controls with PerformClick, so each event handler finishes before the next assert runs. The
''' three tests cover a city search, a country search followed by a selection, and a search that
''' matches nothing.
''' </summary>
Public Class AirportsTests
    <Fact>
    Public Sub SearchByCityListsEveryAirportOfThatCity()
        RunProgram(
            Sub()
                My.Forms.Form1.Button1.PerformClick()
                Dim screen = My.Forms.Airports
                screen.TextBox1.Text = "LIMC"
                ' Switching to city mode is expected to clear and disable the ICAO box and enable
                ' the city box, which the next three asserts check.
                screen.RadioButton4.PerformClick()
                Assert.Equal("", screen.TextBox1.Text)
                Assert.False(screen.TextBox1.Enabled)
                Assert.True(screen.TextBox4.Enabled)
                screen.TextBox4.Text = "milano"
                screen.Button1.PerformClick()
                ' The lowercase "milano" still has to yield both rows; column 4 holds the country.
                Assert.Equal({"LIMC", "LIML"}, Column(screen.AirpView, 0))
                Assert.Equal({"ITALY", "ITALY"}, Column(screen.AirpView, 4))
                Assert.False(screen.Label6.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectAirportSendsTheChosenRowToTheMainWindow()
        RunProgram(
            Sub()
                My.Forms.Form1.Button1.PerformClick()
                Dim screen = My.Forms.Airports
                screen.RadioButton5.PerformClick()
                screen.TextBox5.Text = "FRANCE"
                screen.Button1.PerformClick()
                ' Selecting row 3 must leave the window open and Form1 empty, while row 1 is the
                ' row expected to carry LFPO.
                screen.AirpView.CurrentCell = screen.AirpView.Rows(3).Cells(0)
                screen.Button2.PerformClick()
                Assert.False(screen.IsDisposed)
                Assert.Equal("", My.Forms.Form1.TextBox1.Text)
                screen.AirpView.CurrentCell = screen.AirpView.Rows(1).Cells(0)
                screen.Button2.PerformClick()
                ' A valid pick closes Airports, so IsDisposed turns true, and Form1's three boxes
                ' receive the code, name and city.
                Assert.True(screen.IsDisposed)
                Assert.Equal("LFPO", My.Forms.Form1.TextBox1.Text)
                Assert.Equal("ORLY", My.Forms.Form1.TextBox2.Text)
                Assert.Equal("PARIS", My.Forms.Form1.TextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoMatchShowsTheMessageAndSelectDoesNothing()
        RunProgram(
            Sub()
                My.Forms.Form1.Button1.PerformClick()
                Dim screen = My.Forms.Airports
                screen.TextBox1.Text = "ZZZZ"
                screen.Button1.PerformClick()
                ' With no match the grid has no data rows and Label6 shows the prompt; Select must
                ' then neither close the screen nor fill Form1.
                Assert.Empty(Column(screen.AirpView, 0))
                Assert.True(screen.Label6.Visible)
                Assert.Equal("Change value for research!!!", screen.Label6.Text)
                screen.Button2.PerformClick()
                Assert.False(screen.IsDisposed)
                Assert.Equal("", My.Forms.Form1.TextBox1.Text)
            End Sub)
    End Sub
End Class
