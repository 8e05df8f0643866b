''' <summary>
''' Checks the main window's appointment reminder, that closing the window disposes the other open
''' forms, and the elapsed-time counter in its status bar.
''' </summary>
Public Class MainWindowTests
    Inherits TestDatabase

    <Test()> Public Sub ReminderAlternatesOnlyForAPatientDueToday()
        ' A patient due tomorrow must leave both reminder timers off.
        AddPatient("Later", Today, Today.AddDays(1), 100, 100)
        Dim quiet As New frmTeathMain()
        quiet.Show()
        Assert.IsFalse(quiet.Timer1.Enabled Or quiet.Timer2.Enabled)

        AddPatient("Due", Today.AddDays(-7), Today, 100, 50)
        Dim main As New frmTeathMain()
        main.Show()
        Assert.IsTrue(main.Timer1.Enabled)
        ' Pumps messages for two seconds so the timers can tick. Afterwards exactly one of the two
        ' must be running.
        Dim waited As Date = Now.AddSeconds(2)
        Do While Now < waited
            Application.DoEvents()
        Loop
        Assert.IsTrue(main.Timer1.Enabled Xor main.Timer2.Enabled)
    End Sub

    <Test()> Public Sub ClosingTheMainWindowClosesTheOpenForms()
        Dim main As New frmTeathMain()
        main.Show()
        main.MNUS2000B.PerformClick()
        Dim search = Opened(Of frmTeathSearch)()
        ' Closing the main window must also dispose the search form it opened.
        main.Close()
        ' Takes the quit message that Application.Exit posts, so that it ends no later loop.
        Application.DoEvents()
        Assert.IsTrue(main.IsDisposed And search.IsDisposed)
    End Sub

    <Test()> Public Sub ElapsedSecondsRollOverIntoAMinute()
        Dim main As New frmTeathMain()
        ' Timer3_Tick is private, so reflection calls it directly, sixty times, without waiting
        ' real seconds.
        Dim tick = GetType(frmTeathMain).GetMethod("Timer3_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i As Integer = 1 To 59
            tick.Invoke(main, {Nothing, EventArgs.Empty})
        Next
        Assert.AreEqual("59", main.ToolStripStatusLabel6.Text)
        ' The sixtieth tick wraps the seconds from 59 to 0 and carries one into
        ' ToolStripStatusLabel5.
        tick.Invoke(main, {Nothing, EventArgs.Empty})
        Assert.AreEqual("0", main.ToolStripStatusLabel6.Text)
        Assert.AreEqual("1", main.ToolStripStatusLabel5.Text)
    End Sub
End Class
