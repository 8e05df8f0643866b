''' <summary>
''' Checks that the login form replaces the stored pair only when the old pair matches and every box
''' is filled, starting from the admin/admin row the test database holds.
''' </summary>
Public Class LoginTests
    Inherits TestDatabase

    ''' <summary>
    ''' Opens frmTeathLogin2 from the main menu, fills the old and new pairs, saves and returns the
    ''' message box captions.
    ''' </summary>
    Private Function Change(ByVal oldName As String, ByVal oldPassword As String, ByVal newName As String, ByVal newPassword As String) As List(Of String)
        Dim main As New frmTeathMain()
        main.MNUS2000C.PerformClick()
        Dim login = Opened(Of frmTeathLogin2)()
        login.TextBox1.Text = oldName
        login.TextBox2.Text = oldPassword
        login.TextBox3.Text = newName
        login.TextBox4.Text = newPassword
        Return Click(login.Button1)
    End Function

    ''' <summary>
    ''' Gives each Login row as "name/password", so the whole table is compared in one assert.
    ''' </summary>
    Private Function Logins() As String()
        Return Query("select UserName, PassWord from Login").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0) & "/" & r(1))).ToArray()
    End Function

    <Test()> Public Sub RightOldPairIsReplacedAndCanBeChangedAgain()
        Assert.AreEqual({"تغيير ناجح"}, Change("admin", "admin", "doctor", "s3cret"))
        Assert.AreEqual({"doctor/s3cret"}, Logins())
        ' The second change logs in with the new pair, proving the update wrote both columns.
        Assert.AreEqual({"تغيير ناجح"}, Change("doctor", "s3cret", "nurse", "n1"))
        Assert.AreEqual({"nurse/n1"}, Logins())
    End Sub

    <Test()> Public Sub WrongOldPasswordOrAnEmptyBoxChangesNothing()
        ' A wrong old password matches no row, so the update changes 0 rows and warns. An empty
        ' new password is stopped by check before any update.
        Assert.AreEqual({"تنبيه"}, Change("admin", "wrong", "doctor", "s3cret"))
        Assert.AreEqual({"تنبيه"}, Change("admin", "admin", "doctor", ""))
        Assert.AreEqual({"admin/admin"}, Logins())
    End Sub
End Class
