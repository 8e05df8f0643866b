''' <summary>
''' Changes the login name and password kept in the Login table.
''' </summary>
Public Class frmTeathLogin2
    ''' <summary>
    ''' Save button. Login's row changes only where the old pair matches it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (check() = True) Then
            cmd.Connection = conn
            cmd.CommandText = "update Login set UserName=?,PassWord=? where UserName=? and PassWord=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@NewUserName", TextBox3.Text)
            cmd.Parameters.AddWithValue("@NewPassWord", TextBox4.Text)
            cmd.Parameters.AddWithValue("@UserName", TextBox1.Text)
            cmd.Parameters.AddWithValue("@PassWord", TextBox2.Text)
            Dim changed As Integer = cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            If (changed = 0) Then
                MessageBox.Show("اسم المستخدم او كلمة المرور القديمة غير صحيحة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("تم تغيير بيانات الدخول بنجاح", "تغيير ناجح", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first empty box, after showing a warning for that box only.
    ''' </summary>
    Function check() As Boolean
        If (TextBox1.Text = "") Then
            MessageBox.Show("الرجاء ادخال اسم المستخدم القديم", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox2.Text = "") Then
            MessageBox.Show("الرجاء ادخال كلمة المرور القديمة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox3.Text = "") Then
            MessageBox.Show("الرجاء ادخال اسم المستخدم الجديد", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If (TextBox4.Text = "") Then
            MessageBox.Show("الرجاء ادخال كلمة المرور الجديدة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function
End Class
