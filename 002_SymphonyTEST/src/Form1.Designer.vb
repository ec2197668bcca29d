Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonStartTest = New System.Windows.Forms.Button()
        Me.ButtonStopTest = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Panel6f = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel6f.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonStartTest
        '
        Me.ButtonStartTest.BackColor = System.Drawing.Color.LawnGreen
        Me.ButtonStartTest.Location = New System.Drawing.Point(11, 12)
        Me.ButtonStartTest.Name = "ButtonStartTest"
        Me.ButtonStartTest.Size = New System.Drawing.Size(73, 24)
        Me.ButtonStartTest.TabIndex = 4
        Me.ButtonStartTest.Text = "Start Test"
        Me.ButtonStartTest.UseVisualStyleBackColor = False
        '
        'ButtonStopTest
        '
        Me.ButtonStopTest.BackColor = System.Drawing.Color.Red
        Me.ButtonStopTest.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.ButtonStopTest.Location = New System.Drawing.Point(90, 12)
        Me.ButtonStopTest.Name = "ButtonStopTest"
        Me.ButtonStopTest.Size = New System.Drawing.Size(67, 24)
        Me.ButtonStopTest.TabIndex = 5
        Me.ButtonStopTest.Text = "Stop Test"
        Me.ButtonStopTest.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(7, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1129, 641)
        Me.TabControl1.TabIndex = 30
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label136)
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label134)
        Me.TabPage1.Controls.Add(Me.Label133)
        Me.TabPage1.Controls.Add(Me.Label132)
        Me.TabPage1.Controls.Add(Me.Label131)
        Me.TabPage1.Controls.Add(Me.Button25)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.CheckBox25)
        Me.TabPage1.Controls.Add(Me.Panel26)
        Me.TabPage1.Controls.Add(Me.Panel21)
        Me.TabPage1.Controls.Add(Me.Panel16)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel6f)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ButtonStopTest)
        Me.TabPage1.Controls.Add(Me.ButtonStartTest)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1121, 615)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Test Tab"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(292, 15)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(73, 20)
        Me.Button25.TabIndex = 46
        Me.Button25.Text = "Refresh List"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(182, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "OBLANIA COM Port "
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(164, 14)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(122, 21)
        Me.ComboBox1.TabIndex = 44
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(1009, 12)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox25.TabIndex = 43
        Me.CheckBox25.Text = "Select All Units"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.DimGray
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Button24)
        Me.Panel26.Controls.Add(Me.CheckBox24)
        Me.Panel26.Controls.Add(Me.Button23)
        Me.Panel26.Controls.Add(Me.CheckBox23)
        Me.Panel26.Controls.Add(Me.Button22)
        Me.Panel26.Controls.Add(Me.CheckBox22)
        Me.Panel26.Controls.Add(Me.Button21)
        Me.Panel26.Controls.Add(Me.CheckBox21)
        Me.Panel26.Controls.Add(Me.Panel27)
        Me.Panel26.Controls.Add(Me.Panel28)
        Me.Panel26.Controls.Add(Me.Panel29)
        Me.Panel26.Controls.Add(Me.Panel30)
        Me.Panel26.Location = New System.Drawing.Point(936, 65)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(180, 544)
        Me.Panel26.TabIndex = 43
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.DimGray
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Location = New System.Drawing.Point(142, 408)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(27, 10)
        Me.Button24.TabIndex = 63
        Me.Button24.UseVisualStyleBackColor = False
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox24.TabIndex = 41
        Me.CheckBox24.Text = "Unit 24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.DimGray
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(142, 275)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(27, 10)
        Me.Button23.TabIndex = 65
        Me.Button23.UseVisualStyleBackColor = False
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox23.TabIndex = 42
        Me.CheckBox23.Text = "Unit 23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.DimGray
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(142, 142)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(27, 10)
        Me.Button22.TabIndex = 64
        Me.Button22.UseVisualStyleBackColor = False
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox22.TabIndex = 41
        Me.CheckBox22.Text = "Unit 22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Gray
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(142, 8)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(27, 10)
        Me.Button21.TabIndex = 62
        Me.Button21.UseVisualStyleBackColor = False
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox21.TabIndex = 40
        Me.CheckBox21.Text = "Unit 21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label103)
        Me.Panel27.Controls.Add(Me.TextBox102)
        Me.Panel27.Controls.Add(Me.TextBox103)
        Me.Panel27.Controls.Add(Me.Label104)
        Me.Panel27.Controls.Add(Me.Label105)
        Me.Panel27.Controls.Add(Me.TextBox104)
        Me.Panel27.Controls.Add(Me.TextBox105)
        Me.Panel27.Controls.Add(Me.Label106)
        Me.Panel27.Controls.Add(Me.Label107)
        Me.Panel27.Controls.Add(Me.TextBox106)
        Me.Panel27.Location = New System.Drawing.Point(6, 421)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(163, 116)
        Me.Panel27.TabIndex = 36
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(106, 95)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(37, 13)
        Me.Label103.TabIndex = 35
        Me.Label103.Text = "Power"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(6, 90)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(100, 20)
        Me.TextBox102.TabIndex = 34
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(6, 3)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(100, 20)
        Me.TextBox103.TabIndex = 32
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(107, 7)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(43, 13)
        Me.Label104.TabIndex = 33
        Me.Label104.Text = "Serial #"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(106, 74)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(42, 13)
        Me.Label105.TabIndex = 31
        Me.Label105.Text = "V-Drain"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(6, 25)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(100, 20)
        Me.TextBox104.TabIndex = 27
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(6, 69)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(100, 20)
        Me.TextBox105.TabIndex = 29
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(107, 29)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(34, 13)
        Me.Label106.TabIndex = 30
        Me.Label106.Text = "Temp"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(107, 52)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(38, 13)
        Me.Label107.TabIndex = 31
        Me.Label107.Text = "I-Drain"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(6, 47)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(100, 20)
        Me.TextBox106.TabIndex = 28
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label108)
        Me.Panel28.Controls.Add(Me.TextBox107)
        Me.Panel28.Controls.Add(Me.TextBox108)
        Me.Panel28.Controls.Add(Me.Label109)
        Me.Panel28.Controls.Add(Me.Label110)
        Me.Panel28.Controls.Add(Me.TextBox109)
        Me.Panel28.Controls.Add(Me.TextBox110)
        Me.Panel28.Controls.Add(Me.Label111)
        Me.Panel28.Controls.Add(Me.Label112)
        Me.Panel28.Controls.Add(Me.TextBox111)
        Me.Panel28.Location = New System.Drawing.Point(6, 288)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(163, 116)
        Me.Panel28.TabIndex = 36
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(106, 95)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(37, 13)
        Me.Label108.TabIndex = 35
        Me.Label108.Text = "Power"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(6, 90)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(100, 20)
        Me.TextBox107.TabIndex = 34
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(6, 3)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(100, 20)
        Me.TextBox108.TabIndex = 32
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(107, 7)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(43, 13)
        Me.Label109.TabIndex = 33
        Me.Label109.Text = "Serial #"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(106, 74)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(42, 13)
        Me.Label110.TabIndex = 31
        Me.Label110.Text = "V-Drain"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(6, 25)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(100, 20)
        Me.TextBox109.TabIndex = 27
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(6, 69)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(100, 20)
        Me.TextBox110.TabIndex = 29
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(107, 29)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(34, 13)
        Me.Label111.TabIndex = 30
        Me.Label111.Text = "Temp"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(107, 52)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 13)
        Me.Label112.TabIndex = 31
        Me.Label112.Text = "I-Drain"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(6, 47)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(100, 20)
        Me.TextBox111.TabIndex = 28
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label113)
        Me.Panel29.Controls.Add(Me.TextBox112)
        Me.Panel29.Controls.Add(Me.TextBox113)
        Me.Panel29.Controls.Add(Me.Label114)
        Me.Panel29.Controls.Add(Me.Label115)
        Me.Panel29.Controls.Add(Me.TextBox114)
        Me.Panel29.Controls.Add(Me.TextBox115)
        Me.Panel29.Controls.Add(Me.Label116)
        Me.Panel29.Controls.Add(Me.Label117)
        Me.Panel29.Controls.Add(Me.TextBox116)
        Me.Panel29.Location = New System.Drawing.Point(6, 155)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(163, 116)
        Me.Panel29.TabIndex = 36
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(106, 95)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(37, 13)
        Me.Label113.TabIndex = 35
        Me.Label113.Text = "Power"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(6, 90)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(100, 20)
        Me.TextBox112.TabIndex = 34
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(6, 3)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(100, 20)
        Me.TextBox113.TabIndex = 32
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(107, 7)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(43, 13)
        Me.Label114.TabIndex = 33
        Me.Label114.Text = "Serial #"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(106, 74)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(42, 13)
        Me.Label115.TabIndex = 31
        Me.Label115.Text = "V-Drain"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(6, 25)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(100, 20)
        Me.TextBox114.TabIndex = 27
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(6, 69)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(100, 20)
        Me.TextBox115.TabIndex = 29
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(107, 29)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(34, 13)
        Me.Label116.TabIndex = 30
        Me.Label116.Text = "Temp"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(107, 52)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(38, 13)
        Me.Label117.TabIndex = 31
        Me.Label117.Text = "I-Drain"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(6, 47)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(100, 20)
        Me.TextBox116.TabIndex = 28
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label118)
        Me.Panel30.Controls.Add(Me.TextBox117)
        Me.Panel30.Controls.Add(Me.TextBox118)
        Me.Panel30.Controls.Add(Me.Label119)
        Me.Panel30.Controls.Add(Me.Label120)
        Me.Panel30.Controls.Add(Me.TextBox119)
        Me.Panel30.Controls.Add(Me.TextBox120)
        Me.Panel30.Controls.Add(Me.Label121)
        Me.Panel30.Controls.Add(Me.Label122)
        Me.Panel30.Controls.Add(Me.TextBox121)
        Me.Panel30.Location = New System.Drawing.Point(6, 22)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(163, 116)
        Me.Panel30.TabIndex = 26
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(106, 95)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(37, 13)
        Me.Label118.TabIndex = 35
        Me.Label118.Text = "Power"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(6, 90)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(100, 20)
        Me.TextBox117.TabIndex = 34
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(6, 3)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(100, 20)
        Me.TextBox118.TabIndex = 32
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(107, 7)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(43, 13)
        Me.Label119.TabIndex = 33
        Me.Label119.Text = "Serial #"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(106, 74)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(42, 13)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "V-Drain"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(6, 25)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(100, 20)
        Me.TextBox119.TabIndex = 27
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(6, 69)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(100, 20)
        Me.TextBox120.TabIndex = 29
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(107, 29)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(34, 13)
        Me.Label121.TabIndex = 30
        Me.Label121.Text = "Temp"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(107, 52)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(38, 13)
        Me.Label122.TabIndex = 31
        Me.Label122.Text = "I-Drain"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(6, 47)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(100, 20)
        Me.TextBox121.TabIndex = 28
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.DimGray
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Button20)
        Me.Panel21.Controls.Add(Me.CheckBox20)
        Me.Panel21.Controls.Add(Me.Button19)
        Me.Panel21.Controls.Add(Me.CheckBox19)
        Me.Panel21.Controls.Add(Me.Button18)
        Me.Panel21.Controls.Add(Me.CheckBox18)
        Me.Panel21.Controls.Add(Me.Button17)
        Me.Panel21.Controls.Add(Me.CheckBox17)
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Controls.Add(Me.Panel23)
        Me.Panel21.Controls.Add(Me.Panel24)
        Me.Panel21.Controls.Add(Me.Panel25)
        Me.Panel21.Location = New System.Drawing.Point(750, 65)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(180, 544)
        Me.Panel21.TabIndex = 43
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.DimGray
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Location = New System.Drawing.Point(142, 408)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(27, 10)
        Me.Button20.TabIndex = 59
        Me.Button20.UseVisualStyleBackColor = False
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox20.TabIndex = 41
        Me.CheckBox20.Text = "Unit 20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DimGray
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(142, 275)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(27, 10)
        Me.Button19.TabIndex = 61
        Me.Button19.UseVisualStyleBackColor = False
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox19.TabIndex = 42
        Me.CheckBox19.Text = "Unit 19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.DimGray
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(142, 142)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(27, 10)
        Me.Button18.TabIndex = 60
        Me.Button18.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox18.TabIndex = 41
        Me.CheckBox18.Text = "Unit 18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Gray
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(142, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(27, 10)
        Me.Button17.TabIndex = 58
        Me.Button17.UseVisualStyleBackColor = False
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox17.TabIndex = 40
        Me.CheckBox17.Text = "Unit 17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label83)
        Me.Panel22.Controls.Add(Me.TextBox82)
        Me.Panel22.Controls.Add(Me.TextBox83)
        Me.Panel22.Controls.Add(Me.Label84)
        Me.Panel22.Controls.Add(Me.Label85)
        Me.Panel22.Controls.Add(Me.TextBox84)
        Me.Panel22.Controls.Add(Me.TextBox85)
        Me.Panel22.Controls.Add(Me.Label86)
        Me.Panel22.Controls.Add(Me.Label87)
        Me.Panel22.Controls.Add(Me.TextBox86)
        Me.Panel22.Location = New System.Drawing.Point(6, 421)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(163, 116)
        Me.Panel22.TabIndex = 36
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(106, 95)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(37, 13)
        Me.Label83.TabIndex = 35
        Me.Label83.Text = "Power"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(6, 90)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 34
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(6, 3)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 32
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(107, 7)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(43, 13)
        Me.Label84.TabIndex = 33
        Me.Label84.Text = "Serial #"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(106, 74)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(42, 13)
        Me.Label85.TabIndex = 31
        Me.Label85.Text = "V-Drain"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(6, 25)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TextBox84.TabIndex = 27
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(6, 69)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(100, 20)
        Me.TextBox85.TabIndex = 29
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(107, 29)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 13)
        Me.Label86.TabIndex = 30
        Me.Label86.Text = "Temp"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(107, 52)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 13)
        Me.Label87.TabIndex = 31
        Me.Label87.Text = "I-Drain"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(6, 47)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(100, 20)
        Me.TextBox86.TabIndex = 28
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label88)
        Me.Panel23.Controls.Add(Me.TextBox87)
        Me.Panel23.Controls.Add(Me.TextBox88)
        Me.Panel23.Controls.Add(Me.Label89)
        Me.Panel23.Controls.Add(Me.Label90)
        Me.Panel23.Controls.Add(Me.TextBox89)
        Me.Panel23.Controls.Add(Me.TextBox90)
        Me.Panel23.Controls.Add(Me.Label91)
        Me.Panel23.Controls.Add(Me.Label92)
        Me.Panel23.Controls.Add(Me.TextBox91)
        Me.Panel23.Location = New System.Drawing.Point(6, 288)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(163, 116)
        Me.Panel23.TabIndex = 36
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(106, 95)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(37, 13)
        Me.Label88.TabIndex = 35
        Me.Label88.Text = "Power"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(6, 90)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(100, 20)
        Me.TextBox87.TabIndex = 34
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(6, 3)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(100, 20)
        Me.TextBox88.TabIndex = 32
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(107, 7)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(43, 13)
        Me.Label89.TabIndex = 33
        Me.Label89.Text = "Serial #"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(106, 74)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 13)
        Me.Label90.TabIndex = 31
        Me.Label90.Text = "V-Drain"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(6, 25)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(100, 20)
        Me.TextBox89.TabIndex = 27
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(6, 69)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(100, 20)
        Me.TextBox90.TabIndex = 29
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(107, 29)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(34, 13)
        Me.Label91.TabIndex = 30
        Me.Label91.Text = "Temp"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(107, 52)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 13)
        Me.Label92.TabIndex = 31
        Me.Label92.Text = "I-Drain"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(6, 47)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(100, 20)
        Me.TextBox91.TabIndex = 28
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label93)
        Me.Panel24.Controls.Add(Me.TextBox92)
        Me.Panel24.Controls.Add(Me.TextBox93)
        Me.Panel24.Controls.Add(Me.Label94)
        Me.Panel24.Controls.Add(Me.Label95)
        Me.Panel24.Controls.Add(Me.TextBox94)
        Me.Panel24.Controls.Add(Me.TextBox95)
        Me.Panel24.Controls.Add(Me.Label96)
        Me.Panel24.Controls.Add(Me.Label97)
        Me.Panel24.Controls.Add(Me.TextBox96)
        Me.Panel24.Location = New System.Drawing.Point(6, 155)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(163, 116)
        Me.Panel24.TabIndex = 36
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(106, 95)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 13)
        Me.Label93.TabIndex = 35
        Me.Label93.Text = "Power"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(6, 90)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(100, 20)
        Me.TextBox92.TabIndex = 34
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(6, 3)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(100, 20)
        Me.TextBox93.TabIndex = 32
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(107, 7)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(43, 13)
        Me.Label94.TabIndex = 33
        Me.Label94.Text = "Serial #"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(106, 74)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(42, 13)
        Me.Label95.TabIndex = 31
        Me.Label95.Text = "V-Drain"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(6, 25)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(100, 20)
        Me.TextBox94.TabIndex = 27
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(6, 69)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(100, 20)
        Me.TextBox95.TabIndex = 29
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(107, 29)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 13)
        Me.Label96.TabIndex = 30
        Me.Label96.Text = "Temp"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(107, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(38, 13)
        Me.Label97.TabIndex = 31
        Me.Label97.Text = "I-Drain"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(6, 47)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(100, 20)
        Me.TextBox96.TabIndex = 28
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label98)
        Me.Panel25.Controls.Add(Me.TextBox97)
        Me.Panel25.Controls.Add(Me.TextBox98)
        Me.Panel25.Controls.Add(Me.Label99)
        Me.Panel25.Controls.Add(Me.Label100)
        Me.Panel25.Controls.Add(Me.TextBox99)
        Me.Panel25.Controls.Add(Me.TextBox100)
        Me.Panel25.Controls.Add(Me.Label101)
        Me.Panel25.Controls.Add(Me.Label102)
        Me.Panel25.Controls.Add(Me.TextBox101)
        Me.Panel25.Location = New System.Drawing.Point(6, 22)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(163, 116)
        Me.Panel25.TabIndex = 26
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(106, 95)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(37, 13)
        Me.Label98.TabIndex = 35
        Me.Label98.Text = "Power"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(6, 90)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(100, 20)
        Me.TextBox97.TabIndex = 34
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(6, 3)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(100, 20)
        Me.TextBox98.TabIndex = 32
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(107, 7)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(43, 13)
        Me.Label99.TabIndex = 33
        Me.Label99.Text = "Serial #"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(106, 74)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(42, 13)
        Me.Label100.TabIndex = 31
        Me.Label100.Text = "V-Drain"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(6, 25)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(100, 20)
        Me.TextBox99.TabIndex = 27
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(6, 69)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(100, 20)
        Me.TextBox100.TabIndex = 29
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(107, 29)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(34, 13)
        Me.Label101.TabIndex = 30
        Me.Label101.Text = "Temp"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(107, 52)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 13)
        Me.Label102.TabIndex = 31
        Me.Label102.Text = "I-Drain"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(6, 47)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(100, 20)
        Me.TextBox101.TabIndex = 28
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.DimGray
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Button16)
        Me.Panel16.Controls.Add(Me.CheckBox16)
        Me.Panel16.Controls.Add(Me.Button15)
        Me.Panel16.Controls.Add(Me.CheckBox15)
        Me.Panel16.Controls.Add(Me.Button14)
        Me.Panel16.Controls.Add(Me.CheckBox14)
        Me.Panel16.Controls.Add(Me.Button13)
        Me.Panel16.Controls.Add(Me.CheckBox13)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.Panel18)
        Me.Panel16.Controls.Add(Me.Panel19)
        Me.Panel16.Controls.Add(Me.Panel20)
        Me.Panel16.Location = New System.Drawing.Point(564, 65)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(180, 544)
        Me.Panel16.TabIndex = 43
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.DimGray
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(142, 407)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(27, 10)
        Me.Button16.TabIndex = 55
        Me.Button16.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox16.TabIndex = 41
        Me.CheckBox16.Text = "Unit 16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DimGray
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(142, 274)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(27, 10)
        Me.Button15.TabIndex = 57
        Me.Button15.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox15.TabIndex = 42
        Me.CheckBox15.Text = "Unit 15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DimGray
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(142, 141)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(27, 10)
        Me.Button14.TabIndex = 56
        Me.Button14.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox14.TabIndex = 41
        Me.CheckBox14.Text = "Unit 14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gray
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(142, 7)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 10)
        Me.Button13.TabIndex = 54
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox13.TabIndex = 40
        Me.CheckBox13.Text = "Unit 13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label63)
        Me.Panel17.Controls.Add(Me.TextBox62)
        Me.Panel17.Controls.Add(Me.TextBox63)
        Me.Panel17.Controls.Add(Me.Label64)
        Me.Panel17.Controls.Add(Me.Label65)
        Me.Panel17.Controls.Add(Me.TextBox64)
        Me.Panel17.Controls.Add(Me.TextBox65)
        Me.Panel17.Controls.Add(Me.Label66)
        Me.Panel17.Controls.Add(Me.Label67)
        Me.Panel17.Controls.Add(Me.TextBox66)
        Me.Panel17.Location = New System.Drawing.Point(6, 421)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(163, 116)
        Me.Panel17.TabIndex = 36
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(106, 95)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 13)
        Me.Label63.TabIndex = 35
        Me.Label63.Text = "Power"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(6, 90)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(100, 20)
        Me.TextBox62.TabIndex = 34
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(6, 3)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(100, 20)
        Me.TextBox63.TabIndex = 32
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(107, 7)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(43, 13)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "Serial #"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(106, 74)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(42, 13)
        Me.Label65.TabIndex = 31
        Me.Label65.Text = "V-Drain"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(6, 25)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(100, 20)
        Me.TextBox64.TabIndex = 27
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(6, 69)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(100, 20)
        Me.TextBox65.TabIndex = 29
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(107, 29)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(34, 13)
        Me.Label66.TabIndex = 30
        Me.Label66.Text = "Temp"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(107, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(38, 13)
        Me.Label67.TabIndex = 31
        Me.Label67.Text = "I-Drain"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(6, 47)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(100, 20)
        Me.TextBox66.TabIndex = 28
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label68)
        Me.Panel18.Controls.Add(Me.TextBox67)
        Me.Panel18.Controls.Add(Me.TextBox68)
        Me.Panel18.Controls.Add(Me.Label69)
        Me.Panel18.Controls.Add(Me.Label70)
        Me.Panel18.Controls.Add(Me.TextBox69)
        Me.Panel18.Controls.Add(Me.TextBox70)
        Me.Panel18.Controls.Add(Me.Label71)
        Me.Panel18.Controls.Add(Me.Label72)
        Me.Panel18.Controls.Add(Me.TextBox71)
        Me.Panel18.Location = New System.Drawing.Point(6, 288)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(163, 116)
        Me.Panel18.TabIndex = 36
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(106, 95)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(37, 13)
        Me.Label68.TabIndex = 35
        Me.Label68.Text = "Power"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(6, 90)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(100, 20)
        Me.TextBox67.TabIndex = 34
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(6, 3)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(100, 20)
        Me.TextBox68.TabIndex = 32
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(107, 7)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(43, 13)
        Me.Label69.TabIndex = 33
        Me.Label69.Text = "Serial #"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(106, 74)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(42, 13)
        Me.Label70.TabIndex = 31
        Me.Label70.Text = "V-Drain"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(6, 25)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(100, 20)
        Me.TextBox69.TabIndex = 27
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(6, 69)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(100, 20)
        Me.TextBox70.TabIndex = 29
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(107, 29)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 13)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "Temp"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(107, 52)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(38, 13)
        Me.Label72.TabIndex = 31
        Me.Label72.Text = "I-Drain"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(6, 47)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(100, 20)
        Me.TextBox71.TabIndex = 28
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label73)
        Me.Panel19.Controls.Add(Me.TextBox72)
        Me.Panel19.Controls.Add(Me.TextBox73)
        Me.Panel19.Controls.Add(Me.Label74)
        Me.Panel19.Controls.Add(Me.Label75)
        Me.Panel19.Controls.Add(Me.TextBox74)
        Me.Panel19.Controls.Add(Me.TextBox75)
        Me.Panel19.Controls.Add(Me.Label76)
        Me.Panel19.Controls.Add(Me.Label77)
        Me.Panel19.Controls.Add(Me.TextBox76)
        Me.Panel19.Location = New System.Drawing.Point(6, 155)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(163, 116)
        Me.Panel19.TabIndex = 36
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(106, 95)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(37, 13)
        Me.Label73.TabIndex = 35
        Me.Label73.Text = "Power"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(6, 90)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(100, 20)
        Me.TextBox72.TabIndex = 34
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(6, 3)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(100, 20)
        Me.TextBox73.TabIndex = 32
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(107, 7)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(43, 13)
        Me.Label74.TabIndex = 33
        Me.Label74.Text = "Serial #"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(106, 74)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(42, 13)
        Me.Label75.TabIndex = 31
        Me.Label75.Text = "V-Drain"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(6, 25)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(100, 20)
        Me.TextBox74.TabIndex = 27
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(6, 69)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(100, 20)
        Me.TextBox75.TabIndex = 29
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(107, 29)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 13)
        Me.Label76.TabIndex = 30
        Me.Label76.Text = "Temp"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(107, 52)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 31
        Me.Label77.Text = "I-Drain"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(6, 47)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(100, 20)
        Me.TextBox76.TabIndex = 28
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label78)
        Me.Panel20.Controls.Add(Me.TextBox77)
        Me.Panel20.Controls.Add(Me.TextBox78)
        Me.Panel20.Controls.Add(Me.Label79)
        Me.Panel20.Controls.Add(Me.Label80)
        Me.Panel20.Controls.Add(Me.TextBox79)
        Me.Panel20.Controls.Add(Me.TextBox80)
        Me.Panel20.Controls.Add(Me.Label81)
        Me.Panel20.Controls.Add(Me.Label82)
        Me.Panel20.Controls.Add(Me.TextBox81)
        Me.Panel20.Location = New System.Drawing.Point(6, 22)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(163, 116)
        Me.Panel20.TabIndex = 26
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(106, 95)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(37, 13)
        Me.Label78.TabIndex = 35
        Me.Label78.Text = "Power"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(6, 90)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(100, 20)
        Me.TextBox77.TabIndex = 34
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(6, 3)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 20)
        Me.TextBox78.TabIndex = 32
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(107, 7)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(43, 13)
        Me.Label79.TabIndex = 33
        Me.Label79.Text = "Serial #"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(106, 74)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(42, 13)
        Me.Label80.TabIndex = 31
        Me.Label80.Text = "V-Drain"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(6, 25)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(100, 20)
        Me.TextBox79.TabIndex = 27
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(6, 69)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(100, 20)
        Me.TextBox80.TabIndex = 29
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(107, 29)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 30
        Me.Label81.Text = "Temp"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(107, 52)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(38, 13)
        Me.Label82.TabIndex = 31
        Me.Label82.Text = "I-Drain"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(6, 47)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(100, 20)
        Me.TextBox81.TabIndex = 28
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DimGray
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Button12)
        Me.Panel11.Controls.Add(Me.CheckBox12)
        Me.Panel11.Controls.Add(Me.Button11)
        Me.Panel11.Controls.Add(Me.CheckBox11)
        Me.Panel11.Controls.Add(Me.Button10)
        Me.Panel11.Controls.Add(Me.CheckBox10)
        Me.Panel11.Controls.Add(Me.Button9)
        Me.Panel11.Controls.Add(Me.CheckBox9)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel13)
        Me.Panel11.Controls.Add(Me.Panel14)
        Me.Panel11.Controls.Add(Me.Panel15)
        Me.Panel11.Location = New System.Drawing.Point(378, 65)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(180, 544)
        Me.Panel11.TabIndex = 43
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DimGray
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(142, 407)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(27, 10)
        Me.Button12.TabIndex = 51
        Me.Button12.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox12.TabIndex = 41
        Me.CheckBox12.Text = "Unit 12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DimGray
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(142, 274)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(27, 10)
        Me.Button11.TabIndex = 53
        Me.Button11.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox11.TabIndex = 42
        Me.CheckBox11.Text = "Unit 11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DimGray
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(142, 141)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(27, 10)
        Me.Button10.TabIndex = 52
        Me.Button10.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox10.TabIndex = 41
        Me.CheckBox10.Text = "Unit 10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(142, 7)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(27, 10)
        Me.Button9.TabIndex = 50
        Me.Button9.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox9.TabIndex = 40
        Me.CheckBox9.Text = "Unit 9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label43)
        Me.Panel12.Controls.Add(Me.TextBox42)
        Me.Panel12.Controls.Add(Me.TextBox43)
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Controls.Add(Me.Label45)
        Me.Panel12.Controls.Add(Me.TextBox44)
        Me.Panel12.Controls.Add(Me.TextBox45)
        Me.Panel12.Controls.Add(Me.Label46)
        Me.Panel12.Controls.Add(Me.Label47)
        Me.Panel12.Controls.Add(Me.TextBox46)
        Me.Panel12.Location = New System.Drawing.Point(6, 421)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(163, 116)
        Me.Panel12.TabIndex = 36
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(106, 95)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(37, 13)
        Me.Label43.TabIndex = 35
        Me.Label43.Text = "Power"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(6, 90)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(100, 20)
        Me.TextBox42.TabIndex = 34
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(6, 3)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TabIndex = 32
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(107, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Serial #"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(106, 74)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(42, 13)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "V-Drain"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(6, 25)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TabIndex = 27
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(6, 69)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(100, 20)
        Me.TextBox45.TabIndex = 29
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(107, 29)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 13)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "Temp"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(107, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 13)
        Me.Label47.TabIndex = 31
        Me.Label47.Text = "I-Drain"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(6, 47)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(100, 20)
        Me.TextBox46.TabIndex = 28
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label48)
        Me.Panel13.Controls.Add(Me.TextBox47)
        Me.Panel13.Controls.Add(Me.TextBox48)
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Controls.Add(Me.Label50)
        Me.Panel13.Controls.Add(Me.TextBox49)
        Me.Panel13.Controls.Add(Me.TextBox50)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.Label52)
        Me.Panel13.Controls.Add(Me.TextBox51)
        Me.Panel13.Location = New System.Drawing.Point(6, 288)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(163, 116)
        Me.Panel13.TabIndex = 36
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(106, 95)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(37, 13)
        Me.Label48.TabIndex = 35
        Me.Label48.Text = "Power"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(6, 90)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(100, 20)
        Me.TextBox47.TabIndex = 34
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(6, 3)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TextBox48.TabIndex = 32
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(107, 7)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 13)
        Me.Label49.TabIndex = 33
        Me.Label49.Text = "Serial #"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(106, 74)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(42, 13)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "V-Drain"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(6, 25)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 20)
        Me.TextBox49.TabIndex = 27
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(6, 69)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 20)
        Me.TextBox50.TabIndex = 29
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(107, 29)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "Temp"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(107, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(38, 13)
        Me.Label52.TabIndex = 31
        Me.Label52.Text = "I-Drain"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(6, 47)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(100, 20)
        Me.TextBox51.TabIndex = 28
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label53)
        Me.Panel14.Controls.Add(Me.TextBox52)
        Me.Panel14.Controls.Add(Me.TextBox53)
        Me.Panel14.Controls.Add(Me.Label54)
        Me.Panel14.Controls.Add(Me.Label55)
        Me.Panel14.Controls.Add(Me.TextBox54)
        Me.Panel14.Controls.Add(Me.TextBox55)
        Me.Panel14.Controls.Add(Me.Label56)
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Controls.Add(Me.TextBox56)
        Me.Panel14.Location = New System.Drawing.Point(6, 155)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(163, 116)
        Me.Panel14.TabIndex = 36
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(106, 95)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 13)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "Power"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(6, 90)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TextBox52.TabIndex = 34
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(6, 3)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(100, 20)
        Me.TextBox53.TabIndex = 32
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(107, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(43, 13)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Serial #"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(106, 74)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(42, 13)
        Me.Label55.TabIndex = 31
        Me.Label55.Text = "V-Drain"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(6, 25)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TabIndex = 27
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(6, 69)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(100, 20)
        Me.TextBox55.TabIndex = 29
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(107, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 13)
        Me.Label56.TabIndex = 30
        Me.Label56.Text = "Temp"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(107, 52)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 13)
        Me.Label57.TabIndex = 31
        Me.Label57.Text = "I-Drain"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(6, 47)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TextBox56.TabIndex = 28
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label58)
        Me.Panel15.Controls.Add(Me.TextBox57)
        Me.Panel15.Controls.Add(Me.TextBox58)
        Me.Panel15.Controls.Add(Me.Label59)
        Me.Panel15.Controls.Add(Me.Label60)
        Me.Panel15.Controls.Add(Me.TextBox59)
        Me.Panel15.Controls.Add(Me.TextBox60)
        Me.Panel15.Controls.Add(Me.Label61)
        Me.Panel15.Controls.Add(Me.Label62)
        Me.Panel15.Controls.Add(Me.TextBox61)
        Me.Panel15.Location = New System.Drawing.Point(6, 22)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(163, 116)
        Me.Panel15.TabIndex = 26
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(106, 95)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(37, 13)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "Power"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(6, 90)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TabIndex = 34
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(6, 3)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(100, 20)
        Me.TextBox58.TabIndex = 32
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(107, 7)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 13)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "Serial #"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(106, 74)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 13)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "V-Drain"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(6, 25)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(100, 20)
        Me.TextBox59.TabIndex = 27
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(6, 69)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(100, 20)
        Me.TextBox60.TabIndex = 29
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(107, 29)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(34, 13)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "Temp"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(107, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 31
        Me.Label62.Text = "I-Drain"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(6, 47)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(100, 20)
        Me.TextBox61.TabIndex = 28
        '
        'Panel6f
        '
        Me.Panel6f.BackColor = System.Drawing.Color.DimGray
        Me.Panel6f.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6f.Controls.Add(Me.Button8)
        Me.Panel6f.Controls.Add(Me.CheckBox8)
        Me.Panel6f.Controls.Add(Me.Button7)
        Me.Panel6f.Controls.Add(Me.CheckBox7)
        Me.Panel6f.Controls.Add(Me.Button6)
        Me.Panel6f.Controls.Add(Me.CheckBox6)
        Me.Panel6f.Controls.Add(Me.Button5)
        Me.Panel6f.Controls.Add(Me.CheckBox5)
        Me.Panel6f.Controls.Add(Me.Panel7)
        Me.Panel6f.Controls.Add(Me.Panel8)
        Me.Panel6f.Controls.Add(Me.Panel9)
        Me.Panel6f.Controls.Add(Me.Panel10)
        Me.Panel6f.Location = New System.Drawing.Point(192, 65)
        Me.Panel6f.Name = "Panel6f"
        Me.Panel6f.Size = New System.Drawing.Size(180, 544)
        Me.Panel6f.TabIndex = 43
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DimGray
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(142, 408)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(27, 10)
        Me.Button8.TabIndex = 47
        Me.Button8.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox8.TabIndex = 41
        Me.CheckBox8.Text = "Unit 8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DimGray
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(142, 275)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(27, 10)
        Me.Button7.TabIndex = 49
        Me.Button7.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox7.TabIndex = 42
        Me.CheckBox7.Text = "Unit 7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(142, 142)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(27, 10)
        Me.Button6.TabIndex = 48
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox6.TabIndex = 41
        Me.CheckBox6.Text = "Unit 6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(142, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 10)
        Me.Button5.TabIndex = 46
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox5.TabIndex = 40
        Me.CheckBox5.Text = "Unit 5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.TextBox22)
        Me.Panel7.Controls.Add(Me.TextBox23)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.TextBox24)
        Me.Panel7.Controls.Add(Me.TextBox25)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.TextBox26)
        Me.Panel7.Location = New System.Drawing.Point(6, 421)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(163, 116)
        Me.Panel7.TabIndex = 36
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(106, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Power"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(6, 90)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 34
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(6, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 20)
        Me.TextBox23.TabIndex = 32
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(107, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 13)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Serial #"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(106, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 13)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "V-Drain"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(6, 25)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TabIndex = 27
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(6, 69)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TabIndex = 29
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(107, 29)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "Temp"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(107, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "I-Drain"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(6, 47)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 28
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.TextBox27)
        Me.Panel8.Controls.Add(Me.TextBox28)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.TextBox29)
        Me.Panel8.Controls.Add(Me.TextBox30)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.TextBox31)
        Me.Panel8.Location = New System.Drawing.Point(6, 288)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(163, 116)
        Me.Panel8.TabIndex = 36
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(106, 95)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Power"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(6, 90)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 34
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(6, 3)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 32
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(107, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Serial #"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(106, 74)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 13)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "V-Drain"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(6, 25)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 27
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(6, 69)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 29
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(107, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Temp"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(107, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "I-Drain"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(6, 47)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 28
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.TextBox32)
        Me.Panel9.Controls.Add(Me.TextBox33)
        Me.Panel9.Controls.Add(Me.Label34)
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.TextBox34)
        Me.Panel9.Controls.Add(Me.TextBox35)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Controls.Add(Me.TextBox36)
        Me.Panel9.Location = New System.Drawing.Point(6, 155)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(163, 116)
        Me.Panel9.TabIndex = 36
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(106, 95)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 13)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "Power"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(6, 90)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 34
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(6, 3)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(107, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 13)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "Serial #"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(106, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 13)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "V-Drain"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(6, 25)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 27
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(6, 69)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 29
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(107, 29)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Temp"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(107, 52)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = "I-Drain"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(6, 47)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 28
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.TextBox37)
        Me.Panel10.Controls.Add(Me.TextBox38)
        Me.Panel10.Controls.Add(Me.Label39)
        Me.Panel10.Controls.Add(Me.Label40)
        Me.Panel10.Controls.Add(Me.TextBox39)
        Me.Panel10.Controls.Add(Me.TextBox40)
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Controls.Add(Me.TextBox41)
        Me.Panel10.Location = New System.Drawing.Point(6, 22)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(163, 116)
        Me.Panel10.TabIndex = 26
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(106, 95)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 13)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "Power"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(6, 90)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TabIndex = 34
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(6, 3)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(107, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 13)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "Serial #"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(106, 74)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 13)
        Me.Label40.TabIndex = 31
        Me.Label40.Text = "V-Drain"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(6, 25)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(100, 20)
        Me.TextBox39.TabIndex = 27
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(6, 69)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TabIndex = 29
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(107, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 13)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Temp"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(107, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 13)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "I-Drain"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(6, 47)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(100, 20)
        Me.TextBox41.TabIndex = 28
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(6, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(180, 544)
        Me.Panel1.TabIndex = 32
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DimGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(142, 408)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(27, 10)
        Me.Button4.TabIndex = 45
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DimGray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(142, 275)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(27, 10)
        Me.Button3.TabIndex = 45
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(142, 142)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 10)
        Me.Button2.TabIndex = 45
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(142, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 10)
        Me.Button1.TabIndex = 44
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(8, 404)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox4.TabIndex = 41
        Me.CheckBox4.Text = "Unit 4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(9, 271)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox3.TabIndex = 42
        Me.CheckBox3.Text = "Unit 3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(8, 138)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox2.TabIndex = 41
        Me.CheckBox2.Text = "Unit 2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox1.TabIndex = 40
        Me.CheckBox1.Text = "Unit 1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.TextBox17)
        Me.Panel5.Controls.Add(Me.TextBox18)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox20)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.TextBox21)
        Me.Panel5.Location = New System.Drawing.Point(6, 421)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(163, 116)
        Me.Panel5.TabIndex = 36
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(106, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Power"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(6, 90)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 34
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(6, 3)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 32
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(107, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Serial #"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(106, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "V-Drain"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(6, 25)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 27
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(6, 69)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 29
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(107, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Temp"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(107, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "I-Drain"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(6, 47)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 28
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBox12)
        Me.Panel4.Controls.Add(Me.TextBox13)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.TextBox14)
        Me.Panel4.Controls.Add(Me.TextBox15)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.TextBox16)
        Me.Panel4.Location = New System.Drawing.Point(6, 288)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(163, 116)
        Me.Panel4.TabIndex = 36
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(106, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Power"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(6, 90)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 34
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(107, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Serial #"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(106, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "V-Drain"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(6, 25)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 27
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(6, 69)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(107, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Temp"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(107, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "I-Drain"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(6, 47)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 28
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Location = New System.Drawing.Point(6, 155)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(163, 116)
        Me.Panel2.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(106, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Power"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 90)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 34
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(6, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(107, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Serial #"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(106, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "V-Drain"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(6, 25)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 27
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(6, 69)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(107, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Temp"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(107, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "I-Drain"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(6, 47)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 28
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Location = New System.Drawing.Point(6, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(163, 116)
        Me.Panel3.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(106, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Power"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(6, 90)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 34
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(6, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(107, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Serial #"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(106, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "V-Drain"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 27
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 69)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(107, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Temp"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(107, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "I-Drain"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 47)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 28
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1121, 615)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "OBLANIA COM"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(377, 107)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 13)
        Me.Label130.TabIndex = 15
        Me.Label130.Text = "Rx Buffer Size"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(327, 104)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(46, 20)
        Me.TextBox128.TabIndex = 14
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.TextBox128)
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Controls.Add(Me.Label129)
        Me.Panel6.Controls.Add(Me.TextBox127)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.Button26)
        Me.Panel6.Controls.Add(Me.TextBox123)
        Me.Panel6.Controls.Add(Me.Label124)
        Me.Panel6.Location = New System.Drawing.Point(289, 155)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(467, 149)
        Me.Panel6.TabIndex = 11
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(373, 54)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(81, 13)
        Me.Label129.TabIndex = 13
        Me.Label129.Text = "SEND STRING"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(111, 51)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(262, 20)
        Me.TextBox127.TabIndex = 12
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(12, 117)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(85, 23)
        Me.Button26.TabIndex = 0
        Me.Button26.Text = "Query Unit"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(327, 25)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(46, 20)
        Me.TextBox123.TabIndex = 3
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(373, 29)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(63, 13)
        Me.Label124.TabIndex = 5
        Me.Label124.Text = "DATA BITS"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(111, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(262, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(373, 81)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(55, 13)
        Me.Label125.TabIndex = 6
        Me.Label125.Text = "Response"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(303, 58)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tunga", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(79, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 16)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Symphony Burn-In Test"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(912, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(215, 82)
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(68, 45)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(62, 17)
        Me.Label131.TabIndex = 47
        Me.Label131.Text = "BANK 1"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(254, 45)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(62, 17)
        Me.Label132.TabIndex = 48
        Me.Label132.Text = "BANK 2"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(440, 45)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(62, 17)
        Me.Label133.TabIndex = 49
        Me.Label133.Text = "BANK 3"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(626, 45)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(62, 17)
        Me.Label134.TabIndex = 50
        Me.Label134.Text = "BANK 4"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(812, 45)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(62, 17)
        Me.Label135.TabIndex = 51
        Me.Label135.Text = "BANK 5"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(998, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(62, 17)
        Me.Label136.TabIndex = 52
        Me.Label136.Text = "BANK 6"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1134, 707)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "MibeLix Symphony Burn-In Test"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel6f.ResumeLayout(False)
        Me.Panel6f.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonStartTest As System.Windows.Forms.Button
    Friend WithEvents ButtonStopTest As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6f As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
