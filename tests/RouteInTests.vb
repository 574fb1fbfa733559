''' <summary>
''' Drives the RouteIn screen, opened by Form1's second button, through its search modes: a route by
''' name, the intersection of two routes, and the routes through a point. The shared Search helper
''' clicks a mode radio button, types values into whichever text boxes that mode leaves enabled,
''' then clicks Button1. Tests read the result grids through Column and check Label2 for misses and
''' empty input. One test swaps in a generated database by changing the working directory before
''' RouteIn is opened again.
''' </summary>
Public Class RouteInTests
    ''' <summary>
    ''' Puts the values into the enabled boxes in order and skips disabled ones, so callers never
    ''' name the boxes a mode uses. For example, if a mode enables only TextBox2 and TextBox3, the
    ''' values "A" and "B" land there. With more values than enabled boxes the index runs past the
    ''' four-box array and throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Sub Search(mode As RadioButton, ParamArray values() As String)
        ' The mode is clicked first so that its Enabled states are in place before the loop reads
        ' them.
        mode.PerformClick()
        Dim screen = My.Forms.RouteIn
        Dim boxes = {screen.TextBox1, screen.TextBox2, screen.TextBox3, screen.TextBox4}
        Dim box = 0
        For Each value In values
            While Not boxes(box).Enabled
                box += 1
            End While
            boxes(box).Text = value
            box += 1
        Next
        screen.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub SearchNameListsTheRouteWaypoints()
        RunProgram(
            Sub()
                My.Forms.Form1.Button2.PerformClick()
                Dim screen = My.Forms.RouteIn
                Search(screen.RadioButton1, "UM729")
                ' Column 1 holds the waypoint names, and columns 2 and 3 hold latitude and
                ' longitude printed with six decimals.
                Assert.Equal({"GEN", "SRN", "LUGAN"}, Column(screen.RTEView, 1))
                Assert.Equal({"44.423611", "45.644722", "46.000000"}, Column(screen.RTEView, 2))
                Assert.Equal({"9.080556", "9.022222", "8.950000"}, Column(screen.RTEView, 3))
                Assert.False(screen.Label2.Visible)
                Search(screen.RadioButton1, "UX999")
                Assert.Empty(Column(screen.RTEView, 0))
                Assert.True(screen.Label2.Visible)
                Assert.Equal("NOT FOUND!!!", screen.Label2.Text)
                ' A file that fills every row, with the searched route in the last one.
                Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "FullRouteDatabase")
                IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Database"))
                IO.File.WriteAllLines(IO.Path.Combine(folder, "Database", "wpNavRTE.txt"),
                    Enumerable.Repeat("UF000 1 FILL 0.000000 0.000000", 70911).Concat({"UQ100 1 LAST 1.500000 2.500000"}))
                Dim start = Environment.CurrentDirectory
                ' Closing disposes the default instance, so the next click builds a new RouteIn,
                ' which is expected to load the database from the changed working directory.
                screen.Close()
                Environment.CurrentDirectory = folder
                Try
                    My.Forms.Form1.Button2.PerformClick()
                Finally
                    ' The directory is restored even if opening fails, so later tests read the
                    ' usual database again.
                    Environment.CurrentDirectory = start
                End Try
                Search(My.Forms.RouteIn.RadioButton1, "UQ100")
                Assert.Equal({"LAST"}, Column(My.Forms.RouteIn.RTEView, 1))
                ' A point search must also reach that final line and find only UQ100.
                Search(My.Forms.RouteIn.RadioButton3, "LAST")
                Assert.Equal({"UQ100"}, Column(My.Forms.RouteIn.RTEView, 0))
            End Sub)
    End Sub

    <Fact>
    Public Sub IntersectionListsTheWaypointsBothRoutesShare()
        RunProgram(
            Sub()
                My.Forms.Form1.Button2.PerformClick()
                Dim screen = My.Forms.RouteIn
                ' The two route names go into the first two enabled boxes, and the shared points
                ' appear in CrossView as name, latitude and longitude.
                Search(screen.RadioButton2, "UL612", "UZ904")
                Assert.True(screen.CrossView.Visible)
                Assert.Equal({"SRN", "VIC"}, Column(screen.CrossView, 0))
                Assert.Equal({"45.644722", "45.633333"}, Column(screen.CrossView, 1))
                Assert.Equal({"9.022222", "11.683333"}, Column(screen.CrossView, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub IntersectionWithoutSharedPointOrWithUnknownRoute()
        RunProgram(
            Sub()
                My.Forms.Form1.Button2.PerformClick()
                Dim screen = My.Forms.RouteIn
                ' Both routes have an ODINA, at other coordinates.
                Search(screen.RadioButton2, "UL612", "UN851")
                ' Matching is therefore expected to need the coordinates as well as the name,
                ' which leaves a single NO CROSS row.
                Assert.Equal({"NO CROSS"}, Column(screen.CrossView, 0))
                Search(screen.RadioButton2, "UL612", "UX999")
                Assert.Empty(Column(screen.CrossView, 0))
                Assert.True(screen.Label2.Visible)
                ' An unknown route leaves CrossView empty and shows a shorter message than the
                ' "NOT FOUND!!!" of the name search.
                Assert.Equal("NOT FOUND!", screen.Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchPointListsEveryRouteThroughIt()
        RunProgram(
            Sub()
                My.Forms.Form1.Button2.PerformClick()
                Dim screen = My.Forms.RouteIn
                Search(screen.RadioButton3, "SRN")
                ' SRN lies on three routes, and the grid is expected to list them in exactly this
                ' order.
                Assert.Equal({"UL612", "UM729", "UZ904"}, Column(screen.RTEView, 0))
                Search(screen.RadioButton3, "XXXXX")
                Assert.Empty(Column(screen.RTEView, 0))
                Assert.Equal("NOT FOUND!!!", screen.Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchWithEveryBoxEmptyAsksForAName()
        RunProgram(
            Sub()
                My.Forms.Form1.Button2.PerformClick()
                Dim screen = My.Forms.RouteIn
                ' With no values, Search only clicks the mode and Button1, so every box stays
                ' empty.
                Search(screen.RadioButton3)
                Assert.True(screen.Label2.Visible)
                Assert.Equal("Insert a valid name!!!", screen.Label2.Text)
            End Sub)
    End Sub
End Class
