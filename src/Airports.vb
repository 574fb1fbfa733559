' Lets users look up airports in a colon-delimited text file and send one back to the main form.
' On load, the whole file is read into a fixed string table, and the first radio button is
' selected. A search scans that table for rows whose chosen column equals the entered text and
' lists the first five fields of each match in the grid. Picking a row sends three of its fields
' to Form1.InserimentoAirp and closes this form. With Option Compare Text, every "=" between
' strings here ignores case, so "abc" matches "ABC".
Option Compare Text


Public Class Airports
    ''' <summary>
    ''' Table of up to 9300 file rows by 15 fields each; cells that no file line fills stay Nothing,
    ''' so they never equal the non-empty search text.
    ''' </summary>
    Dim APT(9299, 14) As String

    Private Sub CaricaAPT()
        ' The relative path is resolved against the process's current working directory, not the
        ' executable's folder.
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("Database\AirportDtb.txt")
            Dim contatore1 As Integer
            Dim contatore2 As Integer
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(":")
            contatore1 = 0
            While Not MyReader.EndOfData
                Dim currentRow As String() = MyReader.ReadFields()
                contatore2 = 0
                For Each currentField As String In currentRow
                    ' Row contatore1 of the table mirrors line contatore1 of the file, and field
                    ' order is kept as read.
                    APT(contatore1, contatore2) = currentField
                    contatore2 = contatore2 + 1
                Next
                contatore1 = contatore1 + 1
            End While
        End Using
    End Sub


    Private Sub Airports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked raises RadioButton1_CheckedChanged, which enables only TextBox1 and
        ' clears every box before any search can run.
        RadioButton1.Checked = True
        Label6.Visible = False
        ' Must run before any search, because Button1_Click reads only APT.
        CaricaAPT()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' After Clear only the new-row placeholder can remain, so each Rows.Add inserts just
        ' before it, at index contatore2, and the Item(contatore2) writes fill that new row.
        AirpView.Rows.Clear()
        Dim contatore1 As Integer
        Dim contatore2 As Integer
        contatore2 = 0

        ' Each radio handler clears all five boxes and enables just one, so normally only one of
        ' these five column scans finds text and runs.
        If TextBox1.Text <> "" Then
            ' Each pass scans every table slot, including empty ones past the loaded data.
            For contatore1 = 0 To 9299
                If APT(contatore1, 0) = TextBox1.Text Then
                    AirpView.Rows.Add()
                    AirpView.Rows.Item(contatore2).Cells(0).Value = APT(contatore1, 0)
                    AirpView.Rows.Item(contatore2).Cells(1).Value = APT(contatore1, 1)
                    AirpView.Rows.Item(contatore2).Cells(2).Value = APT(contatore1, 2)
                    AirpView.Rows.Item(contatore2).Cells(3).Value = APT(contatore1, 3)
                    AirpView.Rows.Item(contatore2).Cells(4).Value = APT(contatore1, 4)
                    contatore2 = contatore2 + 1
                End If
            Next
        End If
        ' contatore2 is not reset between blocks, so any matches from a later block would be
        ' appended after earlier ones.
        If TextBox2.Text <> "" Then
            For contatore1 = 0 To 9299
                If APT(contatore1, 1) = TextBox2.Text Then
                    AirpView.Rows.Add()
                    AirpView.Rows.Item(contatore2).Cells(0).Value = APT(contatore1, 0)
                    AirpView.Rows.Item(contatore2).Cells(1).Value = APT(contatore1, 1)
                    AirpView.Rows.Item(contatore2).Cells(2).Value = APT(contatore1, 2)
                    AirpView.Rows.Item(contatore2).Cells(3).Value = APT(contatore1, 3)
                    AirpView.Rows.Item(contatore2).Cells(4).Value = APT(contatore1, 4)
                    contatore2 = contatore2 + 1
                End If
            Next
        End If
        If TextBox3.Text <> "" Then
            For contatore1 = 0 To 9299
                If APT(contatore1, 2) = TextBox3.Text Then
                    AirpView.Rows.Add()
                    AirpView.Rows.Item(contatore2).Cells(0).Value = APT(contatore1, 0)
                    AirpView.Rows.Item(contatore2).Cells(1).Value = APT(contatore1, 1)
                    AirpView.Rows.Item(contatore2).Cells(2).Value = APT(contatore1, 2)
                    AirpView.Rows.Item(contatore2).Cells(3).Value = APT(contatore1, 3)
                    AirpView.Rows.Item(contatore2).Cells(4).Value = APT(contatore1, 4)
                    contatore2 = contatore2 + 1
                End If
            Next
        End If
        If TextBox4.Text <> "" Then
            For contatore1 = 0 To 9299
                If APT(contatore1, 3) = TextBox4.Text Then
                    AirpView.Rows.Add()
                    AirpView.Rows.Item(contatore2).Cells(0).Value = APT(contatore1, 0)
                    AirpView.Rows.Item(contatore2).Cells(1).Value = APT(contatore1, 1)
                    AirpView.Rows.Item(contatore2).Cells(2).Value = APT(contatore1, 2)
                    AirpView.Rows.Item(contatore2).Cells(3).Value = APT(contatore1, 3)
                    AirpView.Rows.Item(contatore2).Cells(4).Value = APT(contatore1, 4)
                    contatore2 = contatore2 + 1
                End If
            Next
        End If
        If TextBox5.Text <> "" Then
            For contatore1 = 0 To 9299
                If APT(contatore1, 4) = TextBox5.Text Then
                    AirpView.Rows.Add()
                    AirpView.Rows.Item(contatore2).Cells(0).Value = APT(contatore1, 0)
                    AirpView.Rows.Item(contatore2).Cells(1).Value = APT(contatore1, 1)
                    AirpView.Rows.Item(contatore2).Cells(2).Value = APT(contatore1, 2)
                    AirpView.Rows.Item(contatore2).Cells(3).Value = APT(contatore1, 3)
                    AirpView.Rows.Item(contatore2).Cells(4).Value = APT(contatore1, 4)
                    contatore2 = contatore2 + 1
                End If
            Next
        End If
        ' An Integer compared to Nothing is compared to 0, so this is true exactly when no row
        ' matched; for example, an unknown code leaves contatore2 at 0 and shows the message.
        If contatore2 = Nothing Then
            Label6.Text = "Change value for research!!!"
            Label6.Visible = True
        Else
            Label6.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The five radio handlers differ only in which box they enable, and each clears all boxes so
    ''' text left from another column cannot be searched.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Enabled = True
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        AzzeraText()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        TextBox1.Enabled = False
        TextBox2.Enabled = True
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        AzzeraText()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = True
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        AzzeraText()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = True
        TextBox5.Enabled = False
        AzzeraText()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = True
        AzzeraText()
    End Sub

    ''' <summary>
    ''' Empty text makes the matching block in Button1_Click skip its scan.
    ''' </summary>
    Private Sub AzzeraText()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A count of 1 is just the new-row placeholder, meaning no results. The placeholder holds
        ' no airport, so selecting it does nothing.
        If AirpView.RowCount = 1 OrElse AirpView.CurrentRow.IsNewRow Then
            Exit Sub
        End If
        Dim riga As Integer
        ' The grid lists rows in match order, so this index refers to the grid, not to the table.
        riga = AirpView.CurrentRow.Index
        ' Cells 0, 2 and 3 hold table fields 0, 2 and 3 of the chosen airport, passed as Object
        ' values.
        Form1.InserimentoAirp(AirpView.Rows.Item(riga).Cells(0).Value, AirpView.Rows.Item(riga).Cells(2).Value, AirpView.Rows.Item(riga).Cells(3).Value)
        ' Closing only after the hand-off means Form1 already has the values when this form goes
        ' away.
        Me.Close()
    End Sub
End Class
