''' <summary>
''' Treatment-details entry form. It saves health status, disease and notes, plus the ticked
''' permanent and milk teeth, as one Medecin row linked to the newest Personal record.
''' </summary>
Public Class frmTeathData2
    ''' <summary>
    ''' Space-separated labels of the ticked permanent teeth, rebuilt by addtostatic on every Save.
    ''' </summary>
    Dim staic As String
    ''' <summary>
    ''' Space-separated labels of the ticked milk teeth, rebuilt by addtodynamic on every Save.
    ''' </summary>
    Dim dynmic As String
    ''' <summary>
    ''' Reads the highest Personal ID into dbval once, when the form opens. A Personal row added
    ''' after that is not picked up until the form is opened again.
    ''' </summary>
    Private Sub frmTeathData2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped statement by statement, so a failed query does not stop the form from
        ' opening.
        On Error Resume Next
        ' The adapter, data set and query text are local, so after Load the only lasting results
        ' of this lookup are dbval and the connection object that con now refers to.
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As DataSet
        Dim sql As String
        ' Assumes the patient just entered on the previous screen holds the largest ID.
        sql = "select max(ID) from Personal "
        ' con is assigned here rather than declared. After Load it refers to this connection,
        ' built from constring6, and Button1 later calls Close on the same con.
        con = New OleDb.OleDbConnection(constring6)
        ds = New DataSet
        ' The adapter is given the connection while it is still closed. Fill opens it for the
        ' query and closes it again because it found it closed, so no explicit Open is needed.
        da = New OleDb.OleDbDataAdapter(sql, con)
        ' ds has only just been created, so Clear has nothing to drop at this point.
        ds.Clear()
        ' Fill puts the result into a table named "Personal". Since ds held no tables before, that
        ' table is Tables(0), which the following lines read.
        da.Fill(ds, "Personal")

        ' The query is an aggregate with no GROUP BY, so a successful fill gives one row whose
        ' first column holds the largest ID.
        If (ds.Tables(0).Rows.Count > 0) Then
            ' "Fixed" gives at least one digit before and two after the decimal point. A max ID of
            ' 12 becomes "12.00", and that text is what RelVAL receives on Save.
            dbval = Format(Val(ds.Tables(0).Rows(0).Item(0)), "Fixed")


        Else
            ' This branch stores "0" as plain text, without the two decimal places that the Format
            ' branch produces.
            dbval = "0"
        End If
        ' Fill has already returned the connection to the closed state it found it in, so after
        ' this line con is closed either way.
        con.Close()
    End Sub

    ''' <summary>
    ''' Permanent-tooth boxes turn red when ticked. Every permanent-tooth handler down to CheckBox32
    ''' follows the same pattern.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        ' CheckedChanged fires on every change to Checked, including changes made from code. The
        ' colour therefore follows the tick state however it was set.
        If (CheckBox1.Checked = True) Then
            ' The red is for display only. When building staic, Save reads Checked, never
            ' BackColor.
            CheckBox1.BackColor = Color.Red
        Else
            ' Color.Empty makes the box take its parent's background again, rather than a fixed
            ' colour.
            CheckBox1.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox2 is the second box addtostatic reads, so when both are ticked its caption follows
    ''' CheckBox1's in staic.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        On Error Resume Next
        If (CheckBox2.Checked = True) Then
            CheckBox2.BackColor = Color.Red
        Else
            CheckBox2.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Each handler names its own box rather than using sender. A box is recoloured only by the
    ''' handler wired to it through its Handles clause.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        On Error Resume Next
        If (CheckBox3.Checked = True) Then
            CheckBox3.BackColor = Color.Red
        Else
            CheckBox3.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox4 is the fourth box addtostatic reads, coming just before CheckBox9 rather than
    ''' CheckBox5.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        On Error Resume Next
        If (CheckBox4.Checked = True) Then
            CheckBox4.BackColor = Color.Red
        Else
            CheckBox4.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox9 is out of numeric order both here and in addtostatic. It is read between CheckBox4
    ''' and CheckBox5, so its caption lands at that position in staic.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        On Error Resume Next
        If (CheckBox9.Checked = True) Then
            CheckBox9.BackColor = Color.Red
        Else
            CheckBox9.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' After CheckBox9, addtostatic continues with CheckBox5, then 6, 7 and 8, before going on to
    ''' CheckBox10.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        On Error Resume Next
        If (CheckBox5.Checked = True) Then
            CheckBox5.BackColor = Color.Red
        Else
            CheckBox5.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        On Error Resume Next
        If (CheckBox6.Checked = True) Then
            CheckBox6.BackColor = Color.Red
        Else
            CheckBox6.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        On Error Resume Next
        If (CheckBox7.Checked = True) Then
            CheckBox7.BackColor = Color.Red
        Else
            CheckBox7.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        On Error Resume Next
        If (CheckBox8.Checked = True) Then
            CheckBox8.BackColor = Color.Red
        Else
            CheckBox8.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' From CheckBox10 onward, addtostatic reads the permanent-tooth boxes in plain numeric order
    ''' up to CheckBox32.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        On Error Resume Next
        If (CheckBox10.Checked = True) Then
            CheckBox10.BackColor = Color.Red
        Else
            CheckBox10.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        On Error Resume Next
        If (CheckBox11.Checked = True) Then
            CheckBox11.BackColor = Color.Red
        Else
            CheckBox11.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        On Error Resume Next
        If (CheckBox12.Checked = True) Then
            CheckBox12.BackColor = Color.Red
        Else
            CheckBox12.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        On Error Resume Next
        If (CheckBox13.Checked = True) Then
            CheckBox13.BackColor = Color.Red
        Else
            CheckBox13.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        On Error Resume Next
        If (CheckBox14.Checked = True) Then
            CheckBox14.BackColor = Color.Red
        Else
            CheckBox14.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' As with every box in this row, only the Checked state feeds staic. A box that was ticked and
    ''' then unticked contributes nothing.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        On Error Resume Next
        If (CheckBox15.Checked = True) Then
            CheckBox15.BackColor = Color.Red
        Else
            CheckBox15.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        On Error Resume Next
        If (CheckBox16.Checked = True) Then
            CheckBox16.BackColor = Color.Red
        Else
            CheckBox16.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        On Error Resume Next
        If (CheckBox17.Checked = True) Then
            CheckBox17.BackColor = Color.Red
        Else
            CheckBox17.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        On Error Resume Next
        If (CheckBox18.Checked = True) Then
            CheckBox18.BackColor = Color.Red
        Else
            CheckBox18.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        On Error Resume Next
        If (CheckBox19.Checked = True) Then
            CheckBox19.BackColor = Color.Red
        Else
            CheckBox19.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Unticking sets Color.Empty, so a box that is no longer selected looks the same as one that
    ''' was never touched.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        On Error Resume Next
        If (CheckBox20.Checked = True) Then
            CheckBox20.BackColor = Color.Red
        Else
            CheckBox20.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        On Error Resume Next
        If (CheckBox21.Checked = True) Then
            CheckBox21.BackColor = Color.Red
        Else
            CheckBox21.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        On Error Resume Next
        If (CheckBox22.Checked = True) Then
            CheckBox22.BackColor = Color.Red
        Else
            CheckBox22.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        On Error Resume Next
        If (CheckBox23.Checked = True) Then
            CheckBox23.BackColor = Color.Red
        Else
            CheckBox23.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        On Error Resume Next
        If (CheckBox24.Checked = True) Then
            CheckBox24.BackColor = Color.Red
        Else
            CheckBox24.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' The handlers do not depend on each other, so ticking boxes in any order gives the same
    ''' colours and the same staic.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        On Error Resume Next
        If (CheckBox25.Checked = True) Then
            CheckBox25.BackColor = Color.Red
        Else
            CheckBox25.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        On Error Resume Next
        If (CheckBox26.Checked = True) Then
            CheckBox26.BackColor = Color.Red
        Else
            CheckBox26.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        On Error Resume Next
        If (CheckBox27.Checked = True) Then
            CheckBox27.BackColor = Color.Red
        Else
            CheckBox27.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        On Error Resume Next
        If (CheckBox28.Checked = True) Then
            CheckBox28.BackColor = Color.Red
        Else
            CheckBox28.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        On Error Resume Next
        If (CheckBox29.Checked = True) Then
            CheckBox29.BackColor = Color.Red
        Else
            CheckBox29.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        On Error Resume Next
        If (CheckBox30.Checked = True) Then
            CheckBox30.BackColor = Color.Red
        Else
            CheckBox30.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        On Error Resume Next
        If (CheckBox31.Checked = True) Then
            CheckBox31.BackColor = Color.Red
        Else
            CheckBox31.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox32 is the last permanent-tooth box addtostatic reads. When it is ticked, its caption
    ''' and a trailing space end staic.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        On Error Resume Next
        If (CheckBox32.Checked = True) Then
            CheckBox32.BackColor = Color.Red
        Else
            CheckBox32.BackColor = Color.Empty
        End If
    End Sub
    ''' <summary>
    ''' Milk-tooth boxes (CheckBox45 to CheckBox64) turn yellow instead of red, so the two rows stay
    ''' distinguishable at a glance.
    ''' </summary>
    Private Sub CheckBox64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        ' Unticking returns the box to Color.Empty, as in the permanent row, so an unticked box
        ' looks the same in either row.
        On Error Resume Next
        If (CheckBox64.Checked = True) Then
            CheckBox64.BackColor = Color.Yellow
        Else
            CheckBox64.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox63 is the second box addtodynamic reads, right after CheckBox64.
    ''' </summary>
    Private Sub CheckBox63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox63.CheckedChanged
        On Error Resume Next
        If (CheckBox63.Checked = True) Then
            CheckBox63.BackColor = Color.Yellow
        Else
            CheckBox63.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox62.CheckedChanged
        On Error Resume Next
        If (CheckBox62.Checked = True) Then
            CheckBox62.BackColor = Color.Yellow
        Else
            CheckBox62.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        On Error Resume Next
        If (CheckBox61.Checked = True) Then
            CheckBox61.BackColor = Color.Yellow
        Else
            CheckBox61.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        On Error Resume Next
        If (CheckBox60.Checked = True) Then
            CheckBox60.BackColor = Color.Yellow
        Else
            CheckBox60.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        On Error Resume Next
        If (CheckBox59.Checked = True) Then
            CheckBox59.BackColor = Color.Yellow
        Else
            CheckBox59.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        On Error Resume Next
        If (CheckBox58.Checked = True) Then
            CheckBox58.BackColor = Color.Yellow
        Else
            CheckBox58.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        On Error Resume Next
        If (CheckBox57.Checked = True) Then
            CheckBox57.BackColor = Color.Yellow
        Else
            CheckBox57.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' The yellow is for display only. addtodynamic decides what goes into dynmic by Checked alone.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox56.CheckedChanged
        On Error Resume Next
        If (CheckBox56.Checked = True) Then
            CheckBox56.BackColor = Color.Yellow
        Else
            CheckBox56.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        On Error Resume Next
        If (CheckBox55.Checked = True) Then
            CheckBox55.BackColor = Color.Yellow
        Else
            CheckBox55.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        On Error Resume Next
        If (CheckBox54.Checked = True) Then
            CheckBox54.BackColor = Color.Yellow
        Else
            CheckBox54.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        On Error Resume Next
        If (CheckBox53.Checked = True) Then
            CheckBox53.BackColor = Color.Yellow
        Else
            CheckBox53.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        On Error Resume Next
        If (CheckBox52.Checked = True) Then
            CheckBox52.BackColor = Color.Yellow
        Else
            CheckBox52.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        On Error Resume Next
        If (CheckBox51.Checked = True) Then
            CheckBox51.BackColor = Color.Yellow
        Else
            CheckBox51.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        On Error Resume Next
        If (CheckBox50.Checked = True) Then
            CheckBox50.BackColor = Color.Yellow
        Else
            CheckBox50.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        On Error Resume Next
        If (CheckBox49.Checked = True) Then
            CheckBox49.BackColor = Color.Yellow
        Else
            CheckBox49.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        On Error Resume Next
        If (CheckBox48.Checked = True) Then
            CheckBox48.BackColor = Color.Yellow
        Else
            CheckBox48.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        On Error Resume Next
        If (CheckBox47.Checked = True) Then
            CheckBox47.BackColor = Color.Yellow
        Else
            CheckBox47.BackColor = Color.Empty
        End If
    End Sub

    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        On Error Resume Next
        If (CheckBox46.Checked = True) Then
            CheckBox46.BackColor = Color.Yellow
        Else
            CheckBox46.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' CheckBox45 is the last box addtodynamic reads, so when it is ticked its caption ends dynmic.
    ''' </summary>
    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        On Error Resume Next
        If (CheckBox45.Checked = True) Then
            CheckBox45.BackColor = Color.Yellow
        Else
            CheckBox45.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Save button. It validates the inputs, builds both tooth strings, and inserts one Medecin
    ''' row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An On Error statement resets Err, so the Err check after the insert reflects only
        ' statements run during this click.
        On Error Resume Next
        ' Nothing is written unless all three text inputs are non-empty.
        If (check() = True) Then
            ' Both builders must run before the parameters are bound, because AddWithValue reads
            ' staic and dynmic at the moment it is called.
            addtostatic()
            ' dynmic is built from the milk-tooth boxes in the same way staic is built from the
            ' permanent-tooth boxes. Neither builder reads the text inputs.
            addtodynamic()
            ' cmd and conn are not declared in this class. conn must already be open here, or
            ' ExecuteNonQuery cannot run.
            cmd.Connection = conn
            ' OleDb binds "?" placeholders by position and ignores parameter names. The
            ' AddWithValue calls below must therefore stay in the same order as this column list.
            cmd.CommandText = "insert into Medecin (HelthSte,Desa,DesInfo,STeath,DTeath,RelVAL) values(?,?,?,?,?,?)"
            ' Clearing first matters after a failed Save. That path exits before the second Clear,
            ' so without this line the old six parameters would still be present and the insert
            ' would receive twelve.
            cmd.Parameters.Clear()
            ' The text is sent exactly as typed, including leading and trailing spaces, because
            ' check rejects only a completely empty string.
            cmd.Parameters.AddWithValue("@HelthSte", TextBox1.Text)
            ' The disease value is ComboBox1's Text, so typed text that is not one of the list
            ' items is saved as it stands.
            cmd.Parameters.AddWithValue("@Desa", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@DesInfo", TextBox2.Text)
            ' When no permanent tooth is ticked, staic is "" and STeath receives an empty string,
            ' not a null.
            cmd.Parameters.AddWithValue("@STeath", staic)
            ' Likewise, when no milk tooth is ticked, DTeath receives an empty string.
            cmd.Parameters.AddWithValue("@DTeath", dynmic)
            ' Links this treatment row to the Personal record found at load, as formatted text
            ' such as "12.00".
            cmd.Parameters.AddWithValue("@RelVAL", dbval)
            ' The affected-row count returned here is discarded. Only the Err check below decides
            ' whether the Save counts as successful.
            cmd.ExecuteNonQuery()
            ' Under Resume Next a failed insert only sets Err: it is shown, and no success is reported.
            If (Err.Number <> 0) Then
                ' After this message, Exit Sub skips the parameter Clear, the Close, the success
                ' message and Button2. The parameters stay until the next Save clears them at the
                ' top.
                MessageBox.Show("لم يتم ادخال المعلومات" & vbCrLf & Err.Description, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Clearing after a successful insert leaves cmd with no parameters for whatever next
            ' uses it.
            cmd.Parameters.Clear()
            con.Close()
            ' This message is reached only when Err.Number was 0 after the insert.
            MessageBox.Show("تم ادخال المعلومات بنجاح", "ادخال ناجح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Continuing to the next screen is only offered after a Save reaches this point.
            Button2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Builds staic from the ticked permanent-tooth boxes, each label followed by one space. If
    ''' nothing is ticked, the result is an empty string.
    ''' </summary>
    Sub addtostatic()
        ' An error while building the string skips only the failing statement, so staic may still
        ' hold the captions added before it.
        On Error Resume Next
        ' Cleared first so that a second Save does not append to the previous result.
        staic = ""
        ' The order of these checks, not the order in which boxes were ticked, fixes the order of
        ' captions in staic.
        If (CheckBox1.Checked = True) Then
            ' Every entry, the last one included, ends with a space. Ticking 11 and 12 gives "11
            ' 12 ".
            staic &= CheckBox1.Text & " "
        End If
        ' Each box contributes its Text, so the stored value is whatever caption the box shows.
        ' Changing a caption in the designer changes what later rows store.
        If (CheckBox2.Checked = True) Then
            staic &= CheckBox2.Text & " "
        End If
        If (CheckBox3.Checked = True) Then
            staic &= CheckBox3.Text & " "
        End If
        If (CheckBox4.Checked = True) Then
            staic &= CheckBox4.Text & " "
        End If
        ' Because CheckBox9 is checked between CheckBox4 and CheckBox5, ticking boxes 4, 5 and 9
        ' puts their captions in staic in the order 4, 9, 5.
        If (CheckBox9.Checked = True) Then
            staic &= CheckBox9.Text & " "
        End If
        If (CheckBox5.Checked = True) Then
            staic &= CheckBox5.Text & " "
        End If
        If (CheckBox6.Checked = True) Then
            staic &= CheckBox6.Text & " "
        End If
        If (CheckBox7.Checked = True) Then
            staic &= CheckBox7.Text & " "
        End If
        If (CheckBox8.Checked = True) Then
            staic &= CheckBox8.Text & " "
        End If
        ' From here to the end, the checks run in plain numeric order from CheckBox10 to
        ' CheckBox32, thirty-two checks in all.
        If (CheckBox10.Checked = True) Then
            staic &= CheckBox10.Text & " "
        End If
        If (CheckBox11.Checked = True) Then
            staic &= CheckBox11.Text & " "
        End If
        If (CheckBox12.Checked = True) Then
            staic &= CheckBox12.Text & " "
        End If
        If (CheckBox13.Checked = True) Then
            staic &= CheckBox13.Text & " "
        End If
        If (CheckBox14.Checked = True) Then
            staic &= CheckBox14.Text & " "
        End If
        If (CheckBox15.Checked = True) Then
            staic &= CheckBox15.Text & " "
        End If
        If (CheckBox16.Checked = True) Then
            staic &= CheckBox16.Text & " "
        End If
        If (CheckBox17.Checked = True) Then
            staic &= CheckBox17.Text & " "
        End If
        If (CheckBox18.Checked = True) Then
            staic &= CheckBox18.Text & " "
        End If
        If (CheckBox19.Checked = True) Then
            staic &= CheckBox19.Text & " "
        End If
        If (CheckBox20.Checked = True) Then
            staic &= CheckBox20.Text & " "
        End If
        If (CheckBox21.Checked = True) Then
            staic &= CheckBox21.Text & " "
        End If
        If (CheckBox22.Checked = True) Then
            staic &= CheckBox22.Text & " "
        End If
        If (CheckBox23.Checked = True) Then
            staic &= CheckBox23.Text & " "
        End If
        If (CheckBox24.Checked = True) Then
            staic &= CheckBox24.Text & " "
        End If
        If (CheckBox25.Checked = True) Then
            staic &= CheckBox25.Text & " "
        End If
        If (CheckBox26.Checked = True) Then
            staic &= CheckBox26.Text & " "
        End If
        If (CheckBox27.Checked = True) Then
            staic &= CheckBox27.Text & " "
        End If
        If (CheckBox28.Checked = True) Then
            staic &= CheckBox28.Text & " "
        End If
        If (CheckBox29.Checked = True) Then
            staic &= CheckBox29.Text & " "
        End If
        If (CheckBox30.Checked = True) Then
            staic &= CheckBox30.Text & " "
        End If
        If (CheckBox31.Checked = True) Then
            staic &= CheckBox31.Text & " "
        End If
        ' This is the last check. If only CheckBox32 is ticked, staic is its caption followed by a
        ' single space.
        If (CheckBox32.Checked = True) Then
            staic &= CheckBox32.Text & " "
        End If

    End Sub
    ''' <summary>
    ''' Builds dynmic from the ticked milk-tooth boxes, each label followed by one space. If nothing
    ''' is ticked, the result is an empty string.
    ''' </summary>
    Sub addtodynamic()
        ' As in addtostatic, a failing statement is skipped and the captions already appended stay
        ' in dynmic.
        On Error Resume Next
        ' Reset for the same reason as staic, so repeated Saves in one session do not pile up
        ' captions from earlier clicks.
        dynmic = ""
        ' Reading from CheckBox64 down to CheckBox45 matches the labels 51 up to 85, so the output
        ' is in ascending tooth order. Ticking 51 and 85 gives "51 85 ".
        If (CheckBox64.Checked = True) Then
            dynmic &= CheckBox64.Text & " "
        End If
        If (CheckBox63.Checked = True) Then
            dynmic &= CheckBox63.Text & " "
        End If

        If (CheckBox62.Checked = True) Then
            dynmic &= CheckBox62.Text & " "
        End If
        If (CheckBox61.Checked = True) Then
            dynmic &= CheckBox61.Text & " "
        End If
        If (CheckBox60.Checked = True) Then
            dynmic &= CheckBox60.Text & " "
        End If
        If (CheckBox59.Checked = True) Then
            dynmic &= CheckBox59.Text & " "
        End If
        If (CheckBox58.Checked = True) Then
            dynmic &= CheckBox58.Text & " "
        End If
        If (CheckBox57.Checked = True) Then
            dynmic &= CheckBox57.Text & " "
        End If
        If (CheckBox56.Checked = True) Then
            dynmic &= CheckBox56.Text & " "
        End If
        If (CheckBox55.Checked = True) Then
            dynmic &= CheckBox55.Text & " "
        End If
        If (CheckBox54.Checked = True) Then
            dynmic &= CheckBox54.Text & " "
        End If
        If (CheckBox53.Checked = True) Then
            dynmic &= CheckBox53.Text & " "
        End If
        If (CheckBox52.Checked = True) Then
            dynmic &= CheckBox52.Text & " "
        End If
        If (CheckBox51.Checked = True) Then
            dynmic &= CheckBox51.Text & " "
        End If
        If (CheckBox50.Checked = True) Then
            dynmic &= CheckBox50.Text & " "
        End If
        If (CheckBox49.Checked = True) Then
            dynmic &= CheckBox49.Text & " "
        End If
        If (CheckBox48.Checked = True) Then
            dynmic &= CheckBox48.Text & " "
        End If
        If (CheckBox47.Checked = True) Then
            dynmic &= CheckBox47.Text & " "
        End If
        If (CheckBox46.Checked = True) Then
            dynmic &= CheckBox46.Text & " "
        End If
        ' This is the last of twenty checks. With every milk-tooth box ticked, dynmic holds twenty
        ' captions, each followed by a space.
        If (CheckBox45.Checked = True) Then
            dynmic &= CheckBox45.Text & " "
        End If
    End Sub
    ''' <summary>
    ''' Returns False at the first empty field, after showing a warning for that field only. The
    ''' order is health status, then notes, then disease.
    ''' </summary>
    Function check() As Boolean
        ' The MessageBox calls are the only statements here that could fail, and with errors
        ' skipped the function still reaches one of its Return statements.
        On Error Resume Next
        ' The comparison is with "" exactly, so text made only of spaces passes.
        If (TextBox1.Text = "") Then
            ' When TextBox1 is empty, the other two inputs are not examined. A user with all three
            ' empty sees one warning per Save attempt, fixing them one at a time.
            MessageBox.Show("الرجاء ادخال الوضع الصحي للمريض", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        ' This is reached only when TextBox1 has text. An empty TextBox2 is reported before the
        ' combo box is checked.
        If (TextBox2.Text = "") Then
            MessageBox.Show("الرجاء ادخال تفاصيل المرض", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        ' The combo box accepts typed text as well as list items. Only a completely empty Text
        ' fails here.
        If (ComboBox1.Text = "") Then
            ' This warning appears only when both text boxes are filled and the combo box is
            ' empty.
            MessageBox.Show("الرجاء اختيار امراض يحملها المريض", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        ' Reaching this line means all three Text values are non-empty. The tooth boxes are not
        ' examined, so a Save with none ticked is allowed.
        Return True
    End Function

    ''' <summary>
    ''' Opens the next entry screen.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Errors while creating or showing the next form are skipped without any message.
        On Error Resume Next
        ' A new frmTeathData3 is created on every click. Frm goes out of scope when the handler
        ' ends, but a shown form keeps running because WinForms tracks open forms itself.
        Dim Frm As New frmTeathData3()
        ' This form is hidden, not closed, so it stays alive while the next screen is shown.
        Me.Hide()
        ' Show is modeless and returns at once, so this handler ends with both forms alive: this
        ' one hidden and the new one visible.
        Frm.Show()
    End Sub
End Class
