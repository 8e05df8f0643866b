''' <summary>
''' Visit and payment entry form, the last new-patient screen. It saves one Visit row linked to
''' the patient whose ID frmTeathData2 read into dbval.
''' </summary>
Public Class frmTeathData3
    ''' <summary>
    ''' Shows what remains to be paid whenever the cost or the payment changes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged
        TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
    End Sub

    ''' <summary>
    ''' Save button. It validates the inputs and inserts one Visit row. The dates are written as
    ''' CStr(date), the text that frmTeathMain_Load's reminder compares BakDatee with.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (check() = True) Then
            cmd.Connection = conn
            cmd.CommandText = "insert into Visit (ComDatee,BakDatee,mpay,Paied,Still,Des,RelVAL) values(?,?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ComDatee", CStr(DateTimePicker1.Value.Date))
            cmd.Parameters.AddWithValue("@BakDatee", CStr(DateTimePicker2.Value.Date))
            cmd.Parameters.AddWithValue("@mpay", Val(TextBox1.Text))
            cmd.Parameters.AddWithValue("@Paied", Val(TextBox2.Text))
            cmd.Parameters.AddWithValue("@Still", Val(TextBox3.Text))
            cmd.Parameters.AddWithValue("@Des", TextBox4.Text)
            cmd.Parameters.AddWithValue("@RelVAL", dbval)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            MessageBox.Show("تم ادخال المعلومات بنجاح", "ادخال ناجح", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first empty field, after showing a warning for that field only.
    ''' </summary>
    Function check() As Boolean
        If (TextBox1.Text = "") Then
            MessageBox.Show("الرجاء ادخال التكلفة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox2.Text = "") Then
            MessageBox.Show("الرجاء ادخال المبلغ المدفوع", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox4.Text = "") Then
            MessageBox.Show("الرجاء ادخال ما تم عمله", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Finish button.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
