''' <summary>
''' The variables the forms share, and the start of the program.
''' </summary>
Module Module1
    ''' <summary>
    ''' The connection string: the database file Teath.db beside the program.
    ''' </summary>
    Public constring6 As String = "Data Source=" & IO.Path.Combine(Application.StartupPath, "Teath.db")
    Public con As OleDb.OleDbConnection
    Public con1 As OleDb.OleDbConnection
    Public conn As OleDb.OleDbConnection
    Public cmd As New OleDb.OleDbCommand
    Public sel As New OleDb.OleDbCommand
    Public adapt As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The ID of the patient being entered, as frmTeathData2 formats it ("12.00").
    ''' </summary>
    Public dbval As String
    Public Vflag As Boolean

    Sub Main()
        Connect()
        Application.Run(New frmTeathMain)
    End Sub

    ''' <summary>
    ''' Opens conn for the forms' inserts and joins sel to con1 for the main window's reminder.
    ''' </summary>
    Sub Connect()
        conn = New OleDb.OleDbConnection(constring6)
        conn.Open()
        con1 = New OleDb.OleDbConnection(constring6)
        sel.Connection = con1
    End Sub
End Module
