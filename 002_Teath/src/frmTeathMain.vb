Public Class frmTeathMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim ds As New RenlaRex()

    Private Sub frmTeathMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'On Error Resume Next
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub frmTeathMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'On Error Resume Next
        Dim mydate As String
        mydate = DateAndTime.Now.Date
        ' The date text follows the thread culture at load time, so only rows whose BakDatee is
        ' stored in that same text form match.
        sel.CommandText = "select ID ,FName ,FaName ,Famlly ,Age ,ComDatee ,BakDatee" & " from search where BakDatee='" & mydate & "'"
        ds.Clear()
        adapt.SelectCommand = sel
        adapt.Fill(ds, "Search")
        If (ds.Tables("Search").Rows.Count <> 0) Then
            If (Vflag = False) Then
                ' Timer1 and Timer2 re-enable each other every 600 ms, so once started the pair
                ' keeps alternating until the form closes.
                Timer1.Enabled = True
            End If
        End If
        con1.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'On Error Resume Next
        Timer1.Enabled = False
        Timer2.Enabled = True
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'On Error Resume Next
        Timer2.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub MNUS2000A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUS2000A1.Click

        'On Error Resume Next
        Dim frmTeathData As New frmTeathData1
        frmTeathData.Show()

    End Sub

    Private Sub MNUS2000A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUS2000A4.Click
        'On Error Resume Next
        Dim frmTeathC As New frmTeathCheck
        frmTeathC.Show()
    End Sub

    ''' <summary>
    ''' The context menu items reuse the main menu handlers, so both open the same forms.
    ''' </summary>
    Private Sub CMNUS1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMNUS1001.Click
        'On Error Resume Next
        Me.MNUS2000A1_Click(sender, e)

    End Sub

    Private Sub CMNUS1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMNUS1002.Click
        'On Error Resume Next
        Me.MNUS2000A4_Click(sender, e)
    End Sub

    Private Sub CMNUS1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMNUS1003.Click
        'On Error Resume Next
        Me.MNUS2000B_Click(sender, e)
    End Sub

    Private Sub MNUS2000B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUS2000B.Click
        'On Error Resume Next
        Dim frmTeathSearch As New frmTeathSearch
        frmTeathSearch.Show()
    End Sub

    Private Sub MNUS2000C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUS2000C.Click
        'On Error Resume Next
        Dim frmTeathL1 As New frmTeathLogin2
        frmTeathL1.Show()
    End Sub

    Private Sub CMNUS1004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMNUS1004.Click
        'On Error Resume Next
        Me.MNUS2000C_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Ticks every 1000 ms. The static counters keep their values between ticks and give the time
    ''' elapsed since the form opened.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        'On Error Resume Next
        Static Second As Long
        Static Minute As Long
        Static Hour As Long

        Second = Second + 1

        If Second = 60 Then
            Minute = Minute + 1
            Second = 0
            ToolStripStatusLabel5.Text = Minute
        End If
        ToolStripStatusLabel6.Text = Second

        ' Minute only reaches 60 from the increment above, so the hour rolls over on the same tick
        ' as the 60th minute.
        If Minute = 60 Then
            Hour = Hour + 1
            Minute = 0
            ToolStripStatusLabel5.Text = Minute
            ToolStripStatusLabel4.Text = Hour
        End If

        Dim ClDate As DateTime = DateTime.Now

        ' This changes the culture for all later formatting on this thread, including Format in
        ' this handler.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ar-EG")
        Dim culDate As New Globalization.CultureInfo("ar-SA") ' Date appears in Arabic

        ToolStripStatusLabel1.Text = Format(Now(), "dd--MMMMM--yyyy")
        ' The default calendar of ar-SA is not Gregorian, so this label differs from
        ' ToolStripStatusLabel1.
        ToolStripStatusLabel2.Text = ClDate.ToString("dd--MMMMM--yyyy", culDate)
        ToolStripStatusLabel3.Text = Format(Now(), "hh:mm:ss tt")
        NotifyIcon1.Text = "BradaVia"
    End Sub

End Class
