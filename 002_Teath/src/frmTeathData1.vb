''' <summary>
''' Personal-data entry form, the first new-patient screen. It saves one Personal row, then hands
''' on to frmTeathData2, whose Load reads this patient's ID.
''' </summary>
Public Class frmTeathData1
    ''' <summary>
    ''' Save button. It validates the names and inserts one Personal row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (check() = True) Then
            cmd.Connection = conn
            cmd.CommandText = "insert into Personal (FName,FaName,Famlly,Idintifier,Age,Sex,PhNum,MoNum,Email) values(?,?,?,?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@FName", TextBox1.Text)
            cmd.Parameters.AddWithValue("@FaName", TextBox2.Text)
            cmd.Parameters.AddWithValue("@Famlly", TextBox3.Text)
            cmd.Parameters.AddWithValue("@Idintifier", TextBox4.Text)
            cmd.Parameters.AddWithValue("@Age", TextBox5.Text)
            cmd.Parameters.AddWithValue("@Sex", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@PhNum", TextBox6.Text)
            cmd.Parameters.AddWithValue("@MoNum", TextBox7.Text)
            cmd.Parameters.AddWithValue("@Email", TextBox8.Text)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            MessageBox.Show("تم ادخال المعلومات بنجاح", "ادخال ناجح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Button2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first empty name, after showing a warning for that name only.
    ''' </summary>
    Function check() As Boolean
        If (TextBox1.Text = "") Then
            MessageBox.Show("الرجاء ادخال اسم المريض", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox2.Text = "") Then
            MessageBox.Show("الرجاء ادخال اسم الاب", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox3.Text = "") Then
            MessageBox.Show("الرجاء ادخال اسم العائلة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Opens the treatment screen.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Frm As New frmTeathData2()
        Me.Hide()
        Frm.Show()
    End Sub
End Class
