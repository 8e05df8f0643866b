''' <summary>
''' Gives each test a fresh database made from Teath.sql, joined by the program's own Connect, and
''' clicks buttons while answering the message boxes they show.
''' </summary>
Public MustInherit Class TestDatabase
    <SetUp()> Public Sub FreshDatabase()
        constring6 = "Data Source=" & IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
        Dim schema As New OleDb.OleDbCommand()
        schema.Connection = New OleDb.OleDbConnection(constring6)
        schema.Connection.Open()
        schema.CommandText = IO.File.ReadAllText(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Teath.sql"))
        schema.ExecuteNonQuery()
        schema.Connection.Close()
        Connect()
    End Sub

    <TearDown()> Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        conn.Close()
    End Sub

    ''' <summary>
    ''' Runs SQL with "?" values on the test's database.
    ''' </summary>
    Protected Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim command As New OleDb.OleDbCommand()
        command.Connection = conn
        command.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@v" & i, values(i))
        Next
        command.ExecuteNonQuery()
    End Sub

    Protected Function Query(ByVal sql As String) As DataTable
        Dim ds As New DataSet()
        Dim da As New OleDb.OleDbDataAdapter(sql, conn)
        da.Fill(ds, "Result")
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Adds a patient with one visit, its dates as CStr(date) as frmTeathData3 writes them.
    ''' </summary>
    Protected Sub AddPatient(ByVal famlly As String, ByVal comDatee As Date, ByVal bakDatee As Date, ByVal mpay As Integer, ByVal paied As Integer)
        Execute("insert into Personal (FName,FaName,Famlly) values(?,?,?)", "Sami", "Adel", famlly)
        Execute("insert into Visit (ComDatee,BakDatee,mpay,Paied,Still,Des,RelVAL) values(?,?,?,?,?,?,(select max(ID) from Personal))", CStr(comDatee), CStr(bakDatee), mpay, paied, mpay - paied, "x")
    End Sub

    Protected Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Clicks the button and closes each message box it shows; returns the boxes' captions.
    ''' </summary>
    Protected Function Click(ByVal button As Button) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer()
        closer.Interval = 50
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        captions.Add(box.Text)
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        closer.Stop()
        Application.DoEvents()
        Return captions
    End Function
End Class
