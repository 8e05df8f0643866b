''' <summary>
''' Drives the new-patient screens as a user would and checks what reaches the database. The
''' full-path test walks all three screens from the main window's menu and reads the patient back
''' through the search view. The other tests check three things: an empty required field stops a
''' save, a closed connection is not reported as saved, and teeth are written in order.
''' </summary>
Public Class EntryTests
    Inherits TestDatabase

    <Test()> Public Sub PatientEnteredThroughTheThreeScreensShowsInSearchAndIsReminded()
        Dim main As New frmTeathMain()
        main.MNUS2000A1.PerformClick()
        Dim data1 = Opened(Of frmTeathData1)()
        data1.TextBox1.Text = "Sami"
        data1.TextBox2.Text = "Adel"
        data1.TextBox3.Text = "Haddad"
        data1.TextBox5.Text = "30"
        data1.ComboBox1.Text = "ذكر"
        data1.TextBox8.Text = "sami@example.com"
        ' Click returns the captions of the message boxes the button showed, so a single success
        ' caption means the insert ran with no warning.
        Assert.AreEqual({"ادخال ناجح"}, Click(data1.Button1))
        ' Button2 appears only after a successful save; it hides this form and opens
        ' frmTeathData2, which Opened then finds.
        Click(data1.Button2)

        Dim data2 = Opened(Of frmTeathData2)()
        data2.TextBox1.Text = "جيد"
        data2.TextBox2.Text = "لا شيء"
        data2.ComboBox1.Text = "سكري"
        data2.CheckBox1.Checked = True
        data2.CheckBox32.Checked = True
        data2.CheckBox64.Checked = True
        data2.CheckBox45.Checked = True
        Assert.AreEqual({"ادخال ناجح"}, Click(data2.Button1))
        Click(data2.Button2)

        Dim data3 = Opened(Of frmTeathData3)()
        data3.DateTimePicker2.Value = Today
        data3.TextBox1.Text = "500"
        data3.TextBox2.Text = "200"
        data3.TextBox4.Text = "حشوة"
        ' TextBox3 is kept by frmTeathData3's TextChanged handler: 500 - 200 = 300.
        Assert.AreEqual("300", data3.TextBox3.Text)
        Assert.AreEqual({"ادخال ناجح"}, Click(data3.Button1))

        Dim ds As New RenlaRex()
        Dim da As New OleDb.OleDbDataAdapter("select * from search", conn)
        da.Fill(ds, "Search")
        Assert.AreEqual(1, ds.Search.Count)
        Dim row = ds.Search(0)
        Assert.AreEqual({"Sami", "Adel", "Haddad", "30", "ذكر", "sami@example.com"}, {row.FName, row.FaName, row.Famlly, row.Age, row.Sex, row.Email})
        ' The four ticked boxes come back as two space-ended lists in the StaTeath and DayTeath
        ' columns.
        Assert.AreEqual({"11 48 ", "51 85 "}, {row.StaTeath, row.DayTeath})
        Assert.AreEqual({500, 200, 300}, {row.mpay, row.Paied, row.Still})
        ' Both dates were stored as CStr(date) text and come back as Today through the typed
        ' table's Date columns.
        Assert.AreEqual({Today, Today}, {row.ComDatee, row.BakDatee})
        Assert.AreEqual("حشوة", row.Des)

        ' Showing the main window runs its Load, whose reminder must start Timer1 because the
        ' appointment is today.
        main.Show()
        Assert.IsTrue(main.Timer1.Enabled)
    End Sub

    ''' <summary>
    ''' Leaves the father's name empty on the first screen and the description empty on the last, so
    ''' each check stops at its warning.
    ''' </summary>
    <Test()> Public Sub EmptyRequiredFieldWarnsAndWritesNothing()
        Dim data1 As New frmTeathData1()
        data1.Show()
        data1.TextBox1.Text = "Sami"
        data1.TextBox3.Text = "Haddad"
        Assert.AreEqual({"تنبيه"}, Click(data1.Button1))
        Assert.IsFalse(data1.Button2.Visible)

        ' dbval is set because frmTeathData3 links its Visit row to it. The save is refused, so
        ' its value is never used.
        dbval = "1.00"
        Dim data3 As New frmTeathData3()
        data3.Show()
        data3.TextBox1.Text = "500"
        data3.TextBox2.Text = "200"
        Assert.AreEqual({"تنبيه"}, Click(data3.Button1))
        ' Both tables are empty, so neither refused save inserted a row.
        Assert.AreEqual(0, Query("select * from Personal").Rows.Count + Query("select * from Visit").Rows.Count)
    End Sub

    ''' <summary>
    ''' The boxes are ticked in the order 9, 5, 8, yet STeath must list the teeth ascending, each
    ''' followed by a space.
    ''' </summary>
    <Test()> Public Sub PermanentTeethAreWrittenInAscendingOrder()
        Dim data2 As New frmTeathData2()
        data2.Show()
        data2.TextBox1.Text = "جيد"
        data2.TextBox2.Text = "لا شيء"
        data2.ComboBox1.Text = "سكري"
        data2.CheckBox9.Checked = True
        data2.CheckBox5.Checked = True
        data2.CheckBox8.Checked = True
        Click(data2.Button1)
        Assert.AreEqual("15 16 21 ", Query("select STeath from Medecin").Rows(0)(0))
    End Sub

    <Test()> Public Sub FailedTreatmentInsertIsNotReportedAsSaved()
        Dim data2 As New frmTeathData2()
        data2.Show()
        data2.TextBox1.Text = "جيد"
        data2.TextBox2.Text = "لا شيء"
        data2.ComboBox1.Text = "سكري"
        ' Closing the shared conn makes the insert fail. Only the "خطأ" box may show, and Button2
        ' must stay hidden.
        conn.Close()
        Assert.AreEqual({"خطأ"}, Click(data2.Button1))
        Assert.IsFalse(data2.Button2.Visible)
    End Sub
End Class
