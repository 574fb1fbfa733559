<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through Program.Main, runs the job once the main window is shown, then
''' closes every window left open. A main window that never shows ends the run as a failure.
''' </summary>
Public Module Start
    Sub RunProgram(job As Action)
        Dim failure As Exception = New TimeoutException("Program.Main did not show My.Forms.Form1")
        Dim watchdog As New Timer With {.Interval = 20000}
        AddHandler watchdog.Tick, Sub() Application.Exit()
        AddHandler My.Forms.Form1.Shown,
            Sub()
                failure = Nothing
                Try
                    job()
                Catch ex As Exception
                    failure = ex
                End Try
                For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
                    form.Close()
                Next
            End Sub
        watchdog.Start()
        Program.Main()
        watchdog.Dispose()
        If failure IsNot Nothing Then
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>The values of one column of a grid, its new-row placeholder left out.</summary>
    Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function
End Module

Public Class ProgramTests
    <Fact>
    Public Sub MainWindowOpensBothScreens()
        RunProgram(
            Sub()
                My.Forms.Form1.Button1.PerformClick()
                Assert.True(My.Forms.Airports.Visible)
                My.Forms.Form1.Button2.PerformClick()
                Assert.True(My.Forms.RouteIn.Visible)
            End Sub)
    End Sub
End Class
