' Searches a space-delimited text table that is loaded once into memory when the form loads. Three
' radio-button modes enable different text boxes: search by the value in column 0, search by the
' value in column 2, or compare two column-0 values to find their shared rows. Button1_Click runs
' every search whose text box is non-empty and fills the grids, and Label2 reports when nothing
' was found.
Imports Microsoft.VisualBasic.FileIO
Public Class RouteIn
    ''' <summary>
    ''' Holds 70912 rows of up to 6 fields each. Cells the file never fills stay Nothing, and the
    ''' searches only compare them against non-empty text, so those cells never match.
    ''' </summary>
    Dim NavRTE(70911, 5) As String

    ''' <summary>
    ''' Reads one file line into each array row, in file order. The file must have at most 70912
    ''' lines with at most 6 fields each, or the array assignment throws.
    ''' </summary>
    Private Sub CaricaRTE()
        Using MyReader As New Microsoft.VisualBasic.FileIO.
            TextFieldParser("Database\wpNavRTE.txt")
            MyReader.TextFieldType = FieldType.Delimited
            ' Splits on single spaces, so two spaces in a row produce an empty field and shift the
            ' later columns right.
            MyReader.SetDelimiters(" ")
            Dim currentRow As String()

            Dim currentField As String
            Dim n As Integer = 0
            Dim m As Integer = 0

            While Not MyReader.EndOfData
                currentRow = MyReader.ReadFields()
                m = 0
                For Each currentField In currentRow
                    NavRTE(n, m) = currentField
                    m = m + 1
                Next
                n = n + 1
            End While
        End Using

    End Sub
    ''' <summary>
    ''' Each grid is cleared first so that Rows.Add puts the k-th match at index k, which the
    ''' Rows(k) writes rely on. Only columns 0, 2, 3 and 4 are shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.RTEView.Rows.Clear()
        Me.RTEView2.Rows.Clear()
        Me.CrossView.Rows.Clear()
        Me.Label2.Visible = False

        If TextBox1.Text <> "" Then
            Dim k As Integer = 0
            Dim i As Integer
            ' The scan covers every array row, 0 to 70911.
            For i = 0 To 70911
                If NavRTE(i, 0) = TextBox1.Text Then
                    RTEView.Rows.Add()
                    RTEView.Rows(k).Cells(0).Value = NavRTE(i, 0)
                    RTEView.Rows(k).Cells(1).Value = NavRTE(i, 2)
                    RTEView.Rows(k).Cells(2).Value = NavRTE(i, 3)
                    RTEView.Rows(k).Cells(3).Value = NavRTE(i, 4)
                    k = k + 1
                End If
            Next
            Me.Label2.Visible = False
            If k = 0 Then
                Me.Label2.Text = "NOT FOUND!!!"
                Me.Label2.Visible = True
            End If
        End If

        ' Matches on column 2 instead of column 0 but fills RTEView the same way.
        If TextBox4.Text <> "" Then
            Dim k As Integer = 0
            Dim i As Integer
            For i = 0 To 70911
                If NavRTE(i, 2) = TextBox4.Text Then
                    RTEView.Rows.Add()
                    RTEView.Rows(k).Cells(0).Value = NavRTE(i, 0)
                    RTEView.Rows(k).Cells(1).Value = NavRTE(i, 2)
                    RTEView.Rows(k).Cells(2).Value = NavRTE(i, 3)
                    RTEView.Rows(k).Cells(3).Value = NavRTE(i, 4)
                    k = k + 1
                End If
            Next
            If k = 0 Then
                Me.Label2.Text = "NOT FOUND!!!"
                Me.Label2.Visible = True
            End If
        End If

        ' Runs only when both boxes are filled, and returns early if either value has no rows.
        If TextBox2.Text <> "" Then
            If TextBox3.Text <> "" Then
                Dim k As Integer = 0
                Dim i As Integer
                For i = 0 To 70911
                    If NavRTE(i, 0) = TextBox2.Text Then
                        RTEView.Rows.Add()
                        RTEView.Rows(k).Cells(0).Value = NavRTE(i, 0)
                        RTEView.Rows(k).Cells(1).Value = NavRTE(i, 2)
                        RTEView.Rows(k).Cells(2).Value = NavRTE(i, 3)
                        RTEView.Rows(k).Cells(3).Value = NavRTE(i, 4)
                        k = k + 1
                    End If
                Next
                If k = 0 Then
                    Me.Label2.Visible = True
                    Me.Label2.Text = "NOT FOUND!"
                    Return
                End If
                k = 0
                For i = 0 To 70911
                    If NavRTE(i, 0) = TextBox3.Text Then
                        RTEView2.Rows.Add()
                        RTEView2.Rows(k).Cells(0).Value = NavRTE(i, 0)
                        RTEView2.Rows(k).Cells(1).Value = NavRTE(i, 2)
                        RTEView2.Rows(k).Cells(2).Value = NavRTE(i, 3)
                        RTEView2.Rows(k).Cells(3).Value = NavRTE(i, 4)
                        k = k + 1
                    End If
                Next
                If k = 0 Then
                    Me.Label2.Visible = True
                    Me.Label2.Text = "NOT FOUND!"
                    Return
                End If
                ' Short limits the cross count to 32767.
                Dim n As Short = 0
                Dim j As Integer
                ' Both loops stop at RowCount - 2, and the check below tests Count = 1, so the
                ' code assumes each grid keeps one extra trailing row beyond the added ones.
                For i = 0 To RTEView.RowCount - 2
                    For j = 0 To RTEView2.RowCount - 2
                        ' A cross is a row of the first result whose displayed columns 2, 3 and 4
                        ' all equal those of a row of the second result. For example, if both
                        ' results contain a row with the same three values, CrossView gets those
                        ' three values once for each such pair. Duplicate pairs produce duplicate
                        ' cross rows.
                        If RTEView.Rows(i).Cells(1).Value = RTEView2.Rows(j).Cells(1).Value Then
                            If RTEView.Rows(i).Cells(2).Value = RTEView2.Rows(j).Cells(2).Value Then
                                If RTEView.Rows(i).Cells(3).Value = RTEView2.Rows(j).Cells(3).Value Then
                                    CrossView.Rows.Add()
                                    CrossView.Rows(n).Cells(0).Value = RTEView.Rows(i).Cells(1).Value
                                    CrossView.Rows(n).Cells(1).Value = RTEView.Rows(i).Cells(2).Value
                                    CrossView.Rows(n).Cells(2).Value = RTEView.Rows(i).Cells(3).Value
                                    n = n + 1
                                End If
                            End If
                        End If
                    Next
                Next
                ' A count of 1 means only the trailing row exists, so no cross was added.
                If CrossView.Rows.Count = 1 Then
                    CrossView.Rows.Add()
                    CrossView.Rows(n).Cells(0).Value = "NO CROSS"
                    CrossView.Rows(n).Cells(1).Value = ""
                    CrossView.Rows(n).Cells(2).Value = ""
                End If
            End If
        End If
        ' Checked last, so it also overwrites the label when every box is empty.
        If TextBox1.Text = "" And TextBox2.Text = "" And TextBox3.Text = "" And TextBox4.Text = "" Then
            Me.Label2.Visible = True
            Me.Label2.Text = "Insert a valid name!!!"
        End If

    End Sub


    ''' <summary>
    ''' Picks the first mode before loading the table, so the form opens with only TextBox1 enabled.
    ''' </summary>
    Private Sub RouteInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label2.Visible = False
        RadioButton1.Select()
        CaricaRTE()
    End Sub

    ''' <summary>
    ''' Clears all boxes on every mode change, so text from another mode is not searched by mistake.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        AzzeraText()
        TextBox1.Enabled = True
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        CrossView.Visible = False
        RTEView.Rows.Clear()
        RTEView.Visible = True
    End Sub

    ''' <summary>
    ''' Shows CrossView in place of RTEView. RTEView2 is cleared only here, because this is the only
    ''' mode that fills it.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        AzzeraText()
        RTEView2.Rows.Clear()
        RTEView.Rows.Clear()
        TextBox1.Enabled = False
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox4.Enabled = False
        RTEView.Visible = False
        CrossView.Rows.Clear()
        CrossView.Visible = True
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        AzzeraText()
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = True
        CrossView.Visible = False
        RTEView.Rows.Clear()
        RTEView.Visible = True
    End Sub

    ''' <summary>
    ''' Empty text is what Button1_Click treats as "no search" for each box.
    ''' </summary>
    Private Sub AzzeraText()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
    End Sub
End Class
