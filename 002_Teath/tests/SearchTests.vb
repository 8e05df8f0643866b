''' <summary>
''' Checks name search, writing grid edits back to the tables, and printing, each on a fresh test
''' database.
''' </summary>
Public Class SearchTests
    Inherits TestDatabase

    ''' <summary>
    ''' Opens the search form from the main menu, searches for the given text and returns the form.
    ''' </summary>
    Private Function OpenSearch(ByVal name As String) As frmTeathSearch
        Dim main As New frmTeathMain()
        main.MNUS2000B.PerformClick()
        Dim search = Opened(Of frmTeathSearch)()
        search.TextBox1.Text = name
        Click(search.Button1)
        Return search
    End Function

    <Test()> Public Sub SearchFindsByPartOfTheFamilyNameAndEmptyTextSearchesNothing()
        AddPatient("Haddad", Today, Today, 100, 50)
        AddPatient("Khoury", Today, Today, 100, 50)
        ' "dda" occurs only inside Haddad, and the "%" on both sides of the pattern lets it match
        ' mid-name. Both patients share the first and father's names, which do not contain it.
        Dim search = OpenSearch("dda")
        Assert.AreEqual(1, search.DataGridView1.Rows.Count)
        Assert.AreEqual("Haddad", search.DataGridView1.Rows(0).Cells("Famlly").Value)

        ' Empty text warns and returns before the query, so the earlier result stays in the grid.
        search.TextBox1.Text = ""
        Assert.AreEqual({"تنبيه"}, Click(search.Button1))
        Assert.AreEqual(1, search.DataGridView1.Rows.Count)
    End Sub

    <Test()> Public Sub EditedFamilyNameAndAppointmentAreReadBackFromTheDatabase()
        AddPatient("Haddad", Today, Today, 100, 50)
        Dim search = OpenSearch("Haddad")
        ' Editing the cells marks the row Modified, the state Button2 writes back.
        search.DataGridView1.Rows(0).Cells("Famlly").Value = "Haddadin"
        search.DataGridView1.Rows(0).Cells("BakDatee").Value = Today.AddDays(14)
        Assert.AreEqual({"تعديل ناجح"}, Click(search.Button2))
        search.Close()

        ' A new search for the changed name proves the Personal update was stored.
        Dim again = OpenSearch("Haddadin")
        Assert.AreEqual(1, again.DataGridView1.Rows.Count)
        Assert.AreEqual(Today.AddDays(14), again.DataGridView1.Rows(0).Cells("BakDatee").Value)
        ' The Visit column holds CStr of the date, the same text frmTeathData3 and AddPatient
        ' write.
        Assert.AreEqual(CStr(Today.AddDays(14)), Query("select BakDatee from Visit").Rows(0)(0))
    End Sub

    <Test()> Public Sub PrintingTheSelectedPatientGivesAPageWithTheName()
        AddPatient("Haddad", Today, Today, 100, 50)
        ' Watches a PDF folder in the user's profile, assuming the default printer writes its
        ' pages there. pdftotext must be on the path.
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before = IO.Directory.GetFiles(folder)
        Dim search = OpenSearch("Haddad")
        Click(search.Button3)

        Dim text As String = ""
        Dim waited As Date = Now.AddSeconds(30)
        ' Printing finishes later, so the loop checks every half second for up to 30 seconds. Each
        ' round re-reads all new PDFs until one contains the name.
        Do While Not text.Contains("Haddad") And Now < waited
            Threading.Thread.Sleep(500)
            text = ""
            For Each pdf As String In IO.Directory.GetFiles(folder).Except(before)
                ' With "-" as its output, pdftotext writes the text to standard output, which is
                ' read here.
                Dim reader = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                text &= reader.StandardOutput.ReadToEnd()
            Next
        Loop
        StringAssert.Contains("Haddad", text)
    End Sub
End Class
