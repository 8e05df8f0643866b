<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeathData2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeathData2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(649, 144)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "قسم العلاج"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(16, 56)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(501, 72)
        Me.TextBox2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(523, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "معلومات عن المرض :"
        '
        'ComboBox1
        '
        Me.ComboBox1.ItemHeight = 19
        Me.ComboBox1.Items.AddRange(New Object() {"ضغط دم", "حمل", "ايدز", "سكري", "سرطان", "مرض آخر", "لا يعاني من امراض"})
        Me.ComboBox1.Location = New System.Drawing.Point(16, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(188, 27)
        Me.ComboBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(209, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "امراض عند المريض :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(335, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(182, 26)
        Me.TextBox1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(555, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "الوضع الصحي :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox45)
        Me.GroupBox2.Controls.Add(Me.CheckBox46)
        Me.GroupBox2.Controls.Add(Me.CheckBox47)
        Me.GroupBox2.Controls.Add(Me.CheckBox48)
        Me.GroupBox2.Controls.Add(Me.CheckBox49)
        Me.GroupBox2.Controls.Add(Me.CheckBox50)
        Me.GroupBox2.Controls.Add(Me.CheckBox51)
        Me.GroupBox2.Controls.Add(Me.CheckBox52)
        Me.GroupBox2.Controls.Add(Me.CheckBox53)
        Me.GroupBox2.Controls.Add(Me.CheckBox54)
        Me.GroupBox2.Controls.Add(Me.CheckBox55)
        Me.GroupBox2.Controls.Add(Me.CheckBox56)
        Me.GroupBox2.Controls.Add(Me.CheckBox57)
        Me.GroupBox2.Controls.Add(Me.CheckBox58)
        Me.GroupBox2.Controls.Add(Me.CheckBox59)
        Me.GroupBox2.Controls.Add(Me.CheckBox60)
        Me.GroupBox2.Controls.Add(Me.CheckBox61)
        Me.GroupBox2.Controls.Add(Me.CheckBox62)
        Me.GroupBox2.Controls.Add(Me.CheckBox63)
        Me.GroupBox2.Controls.Add(Me.CheckBox64)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CheckBox32)
        Me.GroupBox2.Controls.Add(Me.CheckBox31)
        Me.GroupBox2.Controls.Add(Me.CheckBox30)
        Me.GroupBox2.Controls.Add(Me.CheckBox29)
        Me.GroupBox2.Controls.Add(Me.CheckBox28)
        Me.GroupBox2.Controls.Add(Me.CheckBox27)
        Me.GroupBox2.Controls.Add(Me.CheckBox26)
        Me.GroupBox2.Controls.Add(Me.CheckBox25)
        Me.GroupBox2.Controls.Add(Me.CheckBox24)
        Me.GroupBox2.Controls.Add(Me.CheckBox23)
        Me.GroupBox2.Controls.Add(Me.CheckBox22)
        Me.GroupBox2.Controls.Add(Me.CheckBox21)
        Me.GroupBox2.Controls.Add(Me.CheckBox20)
        Me.GroupBox2.Controls.Add(Me.CheckBox19)
        Me.GroupBox2.Controls.Add(Me.CheckBox18)
        Me.GroupBox2.Controls.Add(Me.CheckBox17)
        Me.GroupBox2.Controls.Add(Me.CheckBox16)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(649, 256)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "الاسنان التي ظهر فيها خلل "
        '
        'CheckBox45
        '
        Me.CheckBox45.Location = New System.Drawing.Point(351, 214)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox45.TabIndex = 62
        Me.CheckBox45.Text = "85"
        '
        'CheckBox46
        '
        Me.CheckBox46.Location = New System.Drawing.Point(400, 214)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox46.TabIndex = 61
        Me.CheckBox46.Text = "84"
        '
        'CheckBox47
        '
        Me.CheckBox47.Location = New System.Drawing.Point(8, 184)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox47.TabIndex = 60
        Me.CheckBox47.Text = "83"
        '
        'CheckBox48
        '
        Me.CheckBox48.Location = New System.Drawing.Point(57, 184)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox48.TabIndex = 59
        Me.CheckBox48.Text = "82"
        '
        'CheckBox49
        '
        Me.CheckBox49.Location = New System.Drawing.Point(106, 184)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox49.TabIndex = 58
        Me.CheckBox49.Text = "81"
        '
        'CheckBox50
        '
        Me.CheckBox50.Location = New System.Drawing.Point(155, 184)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox50.TabIndex = 57
        Me.CheckBox50.Text = "75"
        '
        'CheckBox51
        '
        Me.CheckBox51.Location = New System.Drawing.Point(204, 184)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox51.TabIndex = 56
        Me.CheckBox51.Text = "74"
        '
        'CheckBox52
        '
        Me.CheckBox52.Location = New System.Drawing.Point(253, 184)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox52.TabIndex = 55
        Me.CheckBox52.Text = "73"
        '
        'CheckBox53
        '
        Me.CheckBox53.Location = New System.Drawing.Point(302, 184)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox53.TabIndex = 54
        Me.CheckBox53.Text = "72"
        '
        'CheckBox54
        '
        Me.CheckBox54.Location = New System.Drawing.Point(351, 184)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox54.TabIndex = 53
        Me.CheckBox54.Text = "71"
        '
        'CheckBox55
        '
        Me.CheckBox55.Location = New System.Drawing.Point(400, 184)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox55.TabIndex = 52
        Me.CheckBox55.Text = "65"
        '
        'CheckBox56
        '
        Me.CheckBox56.Location = New System.Drawing.Point(8, 160)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox56.TabIndex = 51
        Me.CheckBox56.Text = "64"
        '
        'CheckBox57
        '
        Me.CheckBox57.Location = New System.Drawing.Point(57, 160)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox57.TabIndex = 50
        Me.CheckBox57.Text = "63"
        '
        'CheckBox58
        '
        Me.CheckBox58.Location = New System.Drawing.Point(106, 160)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox58.TabIndex = 49
        Me.CheckBox58.Text = "62"
        '
        'CheckBox59
        '
        Me.CheckBox59.Location = New System.Drawing.Point(155, 160)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox59.TabIndex = 48
        Me.CheckBox59.Text = "61"
        '
        'CheckBox60
        '
        Me.CheckBox60.Location = New System.Drawing.Point(204, 160)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox60.TabIndex = 47
        Me.CheckBox60.Text = "55"
        '
        'CheckBox61
        '
        Me.CheckBox61.Location = New System.Drawing.Point(253, 160)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox61.TabIndex = 46
        Me.CheckBox61.Text = "54"
        '
        'CheckBox62
        '
        Me.CheckBox62.Location = New System.Drawing.Point(302, 160)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox62.TabIndex = 45
        Me.CheckBox62.Text = "53"
        '
        'CheckBox63
        '
        Me.CheckBox63.Location = New System.Drawing.Point(351, 160)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox63.TabIndex = 44
        Me.CheckBox63.Text = "52"
        '
        'CheckBox64
        '
        Me.CheckBox64.Location = New System.Drawing.Point(400, 160)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox64.TabIndex = 43
        Me.CheckBox64.Text = "51"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(547, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 23)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "اسنان حلبونية"
        '
        'CheckBox32
        '
        Me.CheckBox32.Location = New System.Drawing.Point(204, 110)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox32.TabIndex = 41
        Me.CheckBox32.Text = "48"
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(253, 110)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox31.TabIndex = 40
        Me.CheckBox31.Text = "47"
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(302, 110)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox30.TabIndex = 39
        Me.CheckBox30.Text = "46"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(351, 110)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox29.TabIndex = 38
        Me.CheckBox29.Text = "45"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(400, 110)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox28.TabIndex = 37
        Me.CheckBox28.Text = "44"
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox27.TabIndex = 36
        Me.CheckBox27.Text = "43"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(57, 80)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox26.TabIndex = 35
        Me.CheckBox26.Text = "42"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(106, 80)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox25.TabIndex = 34
        Me.CheckBox25.Text = "41"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(155, 80)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox24.TabIndex = 33
        Me.CheckBox24.Text = "38"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(204, 80)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox23.TabIndex = 32
        Me.CheckBox23.Text = "37"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(253, 80)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox22.TabIndex = 31
        Me.CheckBox22.Text = "36"
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(302, 80)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox21.TabIndex = 30
        Me.CheckBox21.Text = "35"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(351, 80)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox20.TabIndex = 29
        Me.CheckBox20.Text = "34"
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(400, 80)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox19.TabIndex = 28
        Me.CheckBox19.Text = "33"
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(8, 52)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox18.TabIndex = 27
        Me.CheckBox18.Text = "32"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(57, 52)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox17.TabIndex = 26
        Me.CheckBox17.Text = "31"
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(106, 52)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox16.TabIndex = 25
        Me.CheckBox16.Text = "28"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(155, 52)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox15.TabIndex = 24
        Me.CheckBox15.Text = "27"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(204, 52)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox14.TabIndex = 23
        Me.CheckBox14.Text = "26"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(253, 52)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox13.TabIndex = 22
        Me.CheckBox13.Text = "25"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(302, 52)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox12.TabIndex = 21
        Me.CheckBox12.Text = "24"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(351, 52)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox11.TabIndex = 20
        Me.CheckBox11.Text = "23"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(400, 52)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox10.TabIndex = 19
        Me.CheckBox10.Text = "22"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox8.TabIndex = 18
        Me.CheckBox8.Text = "21"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(57, 24)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox7.TabIndex = 17
        Me.CheckBox7.Text = "18"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(106, 24)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox6.TabIndex = 16
        Me.CheckBox6.Text = "17"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(155, 24)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Text = "16"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(204, 24)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox9.TabIndex = 14
        Me.CheckBox9.Text = "15"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(253, 24)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "14"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(302, 24)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.Text = "13"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(351, 24)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "12"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(400, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(49, 24)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "11"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(571, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "اسنان ثابتة :"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(408, 449)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 41)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "حفظ"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(483, 449)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 41)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "استمر فى ادخال البيانات"
        Me.Button2.Visible = False
        '
        'frmTeathData2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(669, 502)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNewData2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تفاصيل العلاج"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
