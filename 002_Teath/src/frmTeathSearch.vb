''' <summary>
''' Finds patients in the search view by name, writes the grid's edits back to their tables, and
''' prints the selected patient's record.
''' </summary>
Public Class frmTeathSearch
    Dim ds As New RenlaRex()
    ''' <summary>
    ''' The Arabic labels of the Search table's columns, in the columns' order.
    ''' </summary>
    Dim labels() As String = {"الرقم", "الاسم", "اسم الاب", "العائلة", "رقم الهوية", "العمر", "الجنس", "تاريخ الزيارة", "موعد المراجعة", "اسنان ثابتة", "اسنان حلبونية", "المدفوع", "الباقي", "ما تم عمله", "التكلفة", "الهاتف", "الجوال", "Email"}

    Private Sub frmTeathSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = ds.Search
        For i As Integer = 0 To labels.Length - 1
            DataGridView1.Columns(i).HeaderText = labels(i)
        Next
        DataGridView1.Columns("ID").ReadOnly = True
    End Sub

    ''' <summary>
    ''' Search button. It fills the grid with the patients whose names contain the text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (TextBox1.Text = "") Then
            MessageBox.Show("الرجاء ادخال الاسم", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        Dim da As New OleDb.OleDbDataAdapter("select * from search where FName like ? or FaName like ? or Famlly like ?", conn)
        Dim pattern As String = "%" & TextBox1.Text & "%"
        da.SelectCommand.Parameters.AddWithValue("@FName", pattern)
        da.SelectCommand.Parameters.AddWithValue("@FaName", pattern)
        da.SelectCommand.Parameters.AddWithValue("@Famlly", pattern)
        ds.Clear()
        da.Fill(ds, "Search")
    End Sub

    ''' <summary>
    ''' Edit button. Each changed row goes back to Personal, to the patient's newest Medecin row and
    ''' to the newest Visit row, the dates as CStr(date) as frmTeathData3 writes them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataGridView1.EndEdit()
        Me.BindingContext(ds.Search).EndCurrentEdit()
        cmd.Connection = conn
        For Each row As RenlaRex.SearchRow In ds.Search.Rows
            If (row.RowState = DataRowState.Modified) Then
                cmd.CommandText = "update Personal set FName=?,FaName=?,Famlly=?,Idintifier=?,Age=?,Sex=?,PhNum=?,MoNum=?,Email=? where ID=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@FName", row("FName"))
                cmd.Parameters.AddWithValue("@FaName", row("FaName"))
                cmd.Parameters.AddWithValue("@Famlly", row("Famlly"))
                cmd.Parameters.AddWithValue("@Idintifier", row("Idintifier"))
                cmd.Parameters.AddWithValue("@Age", row("Age"))
                cmd.Parameters.AddWithValue("@Sex", row("Sex"))
                cmd.Parameters.AddWithValue("@PhNum", row("PhNum"))
                cmd.Parameters.AddWithValue("@MoNum", row("MoNum"))
                cmd.Parameters.AddWithValue("@Email", row("Email"))
                cmd.Parameters.AddWithValue("@ID", row.ID)
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update Medecin set STeath=?,DTeath=? where ID=(select max(ID) from Medecin where RelVAL=?)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@STeath", row("StaTeath"))
                cmd.Parameters.AddWithValue("@DTeath", row("DayTeath"))
                cmd.Parameters.AddWithValue("@RelVAL", row.ID)
                cmd.ExecuteNonQuery()
                ' A patient without a visit has no dates and no Visit row to change.
                If (Not row.IsComDateeNull And Not row.IsBakDateeNull) Then
                    cmd.CommandText = "update Visit set ComDatee=?,BakDatee=?,mpay=?,Paied=?,Still=?,Des=? where ID=(select max(ID) from Visit where RelVAL=?)"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@ComDatee", CStr(row.ComDatee))
                    cmd.Parameters.AddWithValue("@BakDatee", CStr(row.BakDatee))
                    cmd.Parameters.AddWithValue("@mpay", row("mpay"))
                    cmd.Parameters.AddWithValue("@Paied", row("Paied"))
                    cmd.Parameters.AddWithValue("@Still", row("Still"))
                    cmd.Parameters.AddWithValue("@Des", row("Des"))
                    cmd.Parameters.AddWithValue("@RelVAL", row.ID)
                    cmd.ExecuteNonQuery()
                End If
            End If
        Next
        cmd.Parameters.Clear()
        ds.AcceptChanges()
        MessageBox.Show("تم تعديل المعلومات بنجاح", "تعديل ناجح", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Print button. It prints the selected patient's record on the default printer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (DataGridView1.CurrentRow IsNot Nothing) Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws each field of the selected patient, one line each: its label at the right margin and
    ''' its value to the label's left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim row As DataRowView = DataGridView1.CurrentRow.DataBoundItem
        ' Drawn in points, the page's margins converted from hundredths of an inch.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim right As Single = e.MarginBounds.Right * 0.72
        Dim y As Single = e.MarginBounds.Top * 0.72
        For i As Integer = 0 To labels.Length - 1
            Dim label As String = labels(i) & " :"
            Dim value As String = String.Format("{0:d}", row(i))
            e.Graphics.DrawString(label, Me.Font, Brushes.Black, right - e.Graphics.MeasureString(label, Me.Font).Width, y)
            e.Graphics.DrawString(value, Me.Font, Brushes.Black, right - 150 - e.Graphics.MeasureString(value, Me.Font).Width, y)
            y += Me.Font.GetHeight(e.Graphics) * 1.5
        Next
    End Sub
End Class
