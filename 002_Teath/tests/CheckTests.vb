''' <summary>
''' Checks the tally form's count and sums over a date period on a fresh test database, opening the
''' form from the main window's menu as a user would.
''' </summary>
Public Class CheckTests
    Inherits TestDatabase

    ''' <summary>
    ''' Opens the tally form, sets both ends of the period and presses Tally, then returns the form
    ''' so its boxes can be read.
    ''' </summary>
    Private Function Tally(ByVal fromDate As Date, ByVal toDate As Date) As frmTeathCheck
        Dim main As New frmTeathMain()
        main.MNUS2000A4.PerformClick()
        Dim check = Opened(Of frmTeathCheck)()
        check.DateTimePicker1.Value = fromDate
        check.DateTimePicker2.Value = toDate
        Click(check.Button1)
        Return check
    End Function

    <Test()> Public Sub TotalsCoverTheVisitsInThePeriodWithBothEndsIncluded()
        AddPatient("First", New Date(2026, 11, 1), Today, 100, 40)
        AddPatient("Second", New Date(2026, 11, 30), Today, 300, 300)
        AddPatient("Third", New Date(2026, 12, 1), Today, 50, 0)
        ' First and Second fall on the period's two ends and Third one day after it, so the
        ' expected values are a count of 2, cost 100+300=400, paid 40+300=340 and still owed
        ' 60+0=60.
        Dim check = Tally(New Date(2026, 11, 1), New Date(2026, 11, 30))
        Assert.AreEqual({"2", "400", "340", "60"}, {check.TextBox1.Text, check.TextBox2.Text, check.TextBox3.Text, check.TextBox4.Text})
        Assert.AreEqual(2, check.DataGridView1.Rows.Count)

        ' With no visit in the period, Compute's Sum gives DBNull. Its text is empty and Val of
        ' empty is 0, so each box shows "0".
        Dim empty = Tally(New Date(2025, 1, 1), New Date(2025, 12, 31))
        Assert.AreEqual({"0", "0", "0", "0"}, {empty.TextBox1.Text, empty.TextBox2.Text, empty.TextBox3.Text, empty.TextBox4.Text})
        Assert.AreEqual(0, empty.DataGridView1.Rows.Count)
    End Sub
End Class
