<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as Program.Main does and runs each job once the main window is shown.
''' </summary>
Public Module Start
    Sub RunProgram(job As Action)
        Dim failure As Exception = Nothing
        AddHandler My.Forms.Form1.Shown,
            Sub()
                Try
                    job()
                Catch ex As Exception
                    failure = ex
                End Try
                My.Forms.Form1.Close()
            End Sub
        Program.Main()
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
                My.Forms.Airports.Close()
                My.Forms.RouteIn.Close()
            End Sub)
    End Sub
End Class
