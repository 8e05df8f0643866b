''' <summary>
''' The clinic's tally: the patients whose visit falls in a period, and what they cost, paid and
''' still owe.
''' </summary>
Public Class frmTeathCheck
    Dim ds As New RenlaRex()

    ''' <summary>
    ''' Tally button. The dates are text in the database, so they are compared in the typed table,
    ''' where ComDatee is a Date; both ends of the period are included.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim da As New OleDb.OleDbDataAdapter("select * from search", conn)
        ds.Clear()
        da.Fill(ds, "Search")
        Dim filter As String = String.Format(Globalization.CultureInfo.InvariantCulture, "ComDatee >= #{0:MM/dd/yyyy}# and ComDatee <= #{1:MM/dd/yyyy}#", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        Dim dv As New DataView(ds.Search, filter, "ComDatee", DataViewRowState.CurrentRows)
        TextBox1.Text = dv.Count
        TextBox2.Text = Val(ds.Search.Compute("Sum(mpay)", filter).ToString)
        TextBox3.Text = Val(ds.Search.Compute("Sum(Paied)", filter).ToString)
        TextBox4.Text = Val(ds.Search.Compute("Sum(Still)", filter).ToString)
        DataGridView1.DataSource = dv
    End Sub
End Class
