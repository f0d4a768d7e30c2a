''' <summary>
''' Shows the gaps that Form2 laid out, one row each, with their minutes editable. The button
''' writes the minutes into Form2.TeneffusSureleri in row order and runs Form2.Kaydet.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Form2.TeneffusSureleri(i) = DataGridView1.Rows(i).Cells(1).Value
        Next i
        Form2.Kaydet()
        Me.Close()
    End Sub
End Class
