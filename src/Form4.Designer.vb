<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Soru İçeriği"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(327, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Şıklar"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(338, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(137, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(314, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 117)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(338, 54)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(137, 20)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(338, 106)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(137, 20)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(338, 80)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(137, 20)
        Me.TextBox4.TabIndex = 6
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(338, 132)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(137, 20)
        Me.TextBox5.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(8, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 150)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "1-"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Location = New System.Drawing.Point(12, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 185)
        Me.Panel1.TabIndex = 28
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.RichTextBox2)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Location = New System.Drawing.Point(12, 223)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(518, 185)
        Me.Panel2.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(8, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 150)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "2-"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(338, 28)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(137, 20)
        Me.TextBox6.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(314, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 117)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(338, 54)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(137, 20)
        Me.TextBox7.TabIndex = 5
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(338, 80)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(137, 20)
        Me.TextBox8.TabIndex = 6
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(338, 106)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(137, 20)
        Me.TextBox9.TabIndex = 7
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(338, 132)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(137, 20)
        Me.TextBox10.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.RichTextBox3)
        Me.Panel3.Controls.Add(Me.TextBox11)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.TextBox12)
        Me.Panel3.Controls.Add(Me.TextBox13)
        Me.Panel3.Controls.Add(Me.TextBox14)
        Me.Panel3.Controls.Add(Me.TextBox15)
        Me.Panel3.Location = New System.Drawing.Point(12, 414)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(518, 185)
        Me.Panel3.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(8, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 150)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "3-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(338, 28)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(137, 20)
        Me.TextBox11.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(314, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 117)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(338, 54)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(137, 20)
        Me.TextBox12.TabIndex = 5
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(338, 80)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(137, 20)
        Me.TextBox13.TabIndex = 6
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(338, 106)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(137, 20)
        Me.TextBox14.TabIndex = 7
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(338, 132)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(137, 20)
        Me.TextBox15.TabIndex = 8
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.RichTextBox4)
        Me.Panel4.Controls.Add(Me.TextBox16)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.TextBox17)
        Me.Panel4.Controls.Add(Me.TextBox18)
        Me.Panel4.Controls.Add(Me.TextBox19)
        Me.Panel4.Controls.Add(Me.TextBox20)
        Me.Panel4.Location = New System.Drawing.Point(12, 987)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 185)
        Me.Panel4.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(8, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 150)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "6-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(338, 28)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(137, 20)
        Me.TextBox16.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(314, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 117)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(338, 54)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(137, 20)
        Me.TextBox17.TabIndex = 5
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(338, 80)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(137, 20)
        Me.TextBox18.TabIndex = 6
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(338, 106)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(137, 20)
        Me.TextBox19.TabIndex = 7
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(338, 132)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(137, 20)
        Me.TextBox20.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.RichTextBox5)
        Me.Panel5.Controls.Add(Me.TextBox21)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.TextBox22)
        Me.Panel5.Controls.Add(Me.TextBox23)
        Me.Panel5.Controls.Add(Me.TextBox24)
        Me.Panel5.Controls.Add(Me.TextBox25)
        Me.Panel5.Location = New System.Drawing.Point(12, 796)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(518, 185)
        Me.Panel5.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(8, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 150)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "5-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox5.TabIndex = 0
        Me.RichTextBox5.Text = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(338, 28)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(137, 20)
        Me.TextBox21.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(314, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 117)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(338, 54)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(137, 20)
        Me.TextBox22.TabIndex = 5
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(338, 80)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(137, 20)
        Me.TextBox23.TabIndex = 6
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(338, 106)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(137, 20)
        Me.TextBox24.TabIndex = 7
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(338, 132)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(137, 20)
        Me.TextBox25.TabIndex = 8
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.RichTextBox6)
        Me.Panel6.Controls.Add(Me.TextBox26)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.TextBox27)
        Me.Panel6.Controls.Add(Me.TextBox28)
        Me.Panel6.Controls.Add(Me.TextBox29)
        Me.Panel6.Controls.Add(Me.TextBox30)
        Me.Panel6.Location = New System.Drawing.Point(12, 605)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(518, 185)
        Me.Panel6.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 150)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "4-"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox6.TabIndex = 0
        Me.RichTextBox6.Text = ""
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(338, 28)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(137, 20)
        Me.TextBox26.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(314, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 117)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(338, 54)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(137, 20)
        Me.TextBox27.TabIndex = 5
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(338, 80)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(137, 20)
        Me.TextBox28.TabIndex = 6
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(338, 106)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(137, 20)
        Me.TextBox29.TabIndex = 7
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(338, 132)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(137, 20)
        Me.TextBox30.TabIndex = 8
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.RichTextBox7)
        Me.Panel7.Controls.Add(Me.TextBox31)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.TextBox32)
        Me.Panel7.Controls.Add(Me.TextBox33)
        Me.Panel7.Controls.Add(Me.TextBox34)
        Me.Panel7.Controls.Add(Me.TextBox35)
        Me.Panel7.Location = New System.Drawing.Point(12, 1751)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(518, 185)
        Me.Panel7.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(8, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 150)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "10-"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox7.TabIndex = 0
        Me.RichTextBox7.Text = ""
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(338, 28)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(137, 20)
        Me.TextBox31.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(314, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 117)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(338, 54)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(137, 20)
        Me.TextBox32.TabIndex = 5
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(338, 80)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(137, 20)
        Me.TextBox33.TabIndex = 6
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(338, 106)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(137, 20)
        Me.TextBox34.TabIndex = 7
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(338, 132)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(137, 20)
        Me.TextBox35.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.RichTextBox8)
        Me.Panel8.Controls.Add(Me.TextBox36)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.TextBox37)
        Me.Panel8.Controls.Add(Me.TextBox38)
        Me.Panel8.Controls.Add(Me.TextBox39)
        Me.Panel8.Controls.Add(Me.TextBox40)
        Me.Panel8.Location = New System.Drawing.Point(12, 1178)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(518, 185)
        Me.Panel8.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(8, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 150)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "7-"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox8.TabIndex = 0
        Me.RichTextBox8.Text = ""
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(338, 28)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(137, 20)
        Me.TextBox36.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(314, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 117)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(338, 54)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(137, 20)
        Me.TextBox37.TabIndex = 5
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(338, 80)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(137, 20)
        Me.TextBox38.TabIndex = 6
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(338, 106)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(137, 20)
        Me.TextBox39.TabIndex = 7
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(338, 132)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(137, 20)
        Me.TextBox40.TabIndex = 8
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.RichTextBox9)
        Me.Panel9.Controls.Add(Me.TextBox41)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Controls.Add(Me.TextBox42)
        Me.Panel9.Controls.Add(Me.TextBox43)
        Me.Panel9.Controls.Add(Me.TextBox44)
        Me.Panel9.Controls.Add(Me.TextBox45)
        Me.Panel9.Location = New System.Drawing.Point(12, 1560)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(518, 185)
        Me.Panel9.TabIndex = 36
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(8, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 150)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "9-"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox9.TabIndex = 0
        Me.RichTextBox9.Text = ""
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(338, 28)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(137, 20)
        Me.TextBox41.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(314, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 117)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(338, 54)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(137, 20)
        Me.TextBox42.TabIndex = 5
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(338, 80)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(137, 20)
        Me.TextBox43.TabIndex = 6
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(338, 106)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(137, 20)
        Me.TextBox44.TabIndex = 7
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(338, 132)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(137, 20)
        Me.TextBox45.TabIndex = 8
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.RichTextBox10)
        Me.Panel10.Controls.Add(Me.TextBox46)
        Me.Panel10.Controls.Add(Me.Label23)
        Me.Panel10.Controls.Add(Me.TextBox47)
        Me.Panel10.Controls.Add(Me.TextBox48)
        Me.Panel10.Controls.Add(Me.TextBox49)
        Me.Panel10.Controls.Add(Me.TextBox50)
        Me.Panel10.Location = New System.Drawing.Point(12, 1369)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(518, 185)
        Me.Panel10.TabIndex = 35
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(8, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 150)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "8-"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox10.TabIndex = 0
        Me.RichTextBox10.Text = ""
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(338, 28)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(137, 20)
        Me.TextBox46.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(314, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 117)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(338, 54)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(137, 20)
        Me.TextBox47.TabIndex = 5
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(338, 80)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(137, 20)
        Me.TextBox48.TabIndex = 6
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(338, 106)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(137, 20)
        Me.TextBox49.TabIndex = 7
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(338, 132)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(137, 20)
        Me.TextBox50.TabIndex = 8
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label24)
        Me.Panel11.Controls.Add(Me.RichTextBox11)
        Me.Panel11.Controls.Add(Me.TextBox51)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Controls.Add(Me.TextBox52)
        Me.Panel11.Controls.Add(Me.TextBox53)
        Me.Panel11.Controls.Add(Me.TextBox54)
        Me.Panel11.Controls.Add(Me.TextBox55)
        Me.Panel11.Location = New System.Drawing.Point(12, 3661)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(518, 185)
        Me.Panel11.TabIndex = 47
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(8, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 150)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "20-"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox11
        '
        Me.RichTextBox11.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox11.TabIndex = 0
        Me.RichTextBox11.Text = ""
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(338, 28)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(137, 20)
        Me.TextBox51.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(314, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 117)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(338, 54)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(137, 20)
        Me.TextBox52.TabIndex = 5
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(338, 80)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(137, 20)
        Me.TextBox53.TabIndex = 6
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(338, 106)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(137, 20)
        Me.TextBox54.TabIndex = 7
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(338, 132)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(137, 20)
        Me.TextBox55.TabIndex = 8
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.RichTextBox12)
        Me.Panel12.Controls.Add(Me.TextBox56)
        Me.Panel12.Controls.Add(Me.Label27)
        Me.Panel12.Controls.Add(Me.TextBox57)
        Me.Panel12.Controls.Add(Me.TextBox58)
        Me.Panel12.Controls.Add(Me.TextBox59)
        Me.Panel12.Controls.Add(Me.TextBox60)
        Me.Panel12.Location = New System.Drawing.Point(12, 2897)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(518, 185)
        Me.Panel12.TabIndex = 43
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(8, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 150)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "16-"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox12
        '
        Me.RichTextBox12.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox12.TabIndex = 0
        Me.RichTextBox12.Text = ""
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(338, 28)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(137, 20)
        Me.TextBox56.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(314, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 117)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(338, 54)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(137, 20)
        Me.TextBox57.TabIndex = 5
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(338, 80)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(137, 20)
        Me.TextBox58.TabIndex = 6
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(338, 106)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(137, 20)
        Me.TextBox59.TabIndex = 7
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(338, 132)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(137, 20)
        Me.TextBox60.TabIndex = 8
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label28)
        Me.Panel13.Controls.Add(Me.RichTextBox13)
        Me.Panel13.Controls.Add(Me.TextBox61)
        Me.Panel13.Controls.Add(Me.Label29)
        Me.Panel13.Controls.Add(Me.TextBox62)
        Me.Panel13.Controls.Add(Me.TextBox63)
        Me.Panel13.Controls.Add(Me.TextBox64)
        Me.Panel13.Controls.Add(Me.TextBox65)
        Me.Panel13.Location = New System.Drawing.Point(12, 2324)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(518, 185)
        Me.Panel13.TabIndex = 40
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(8, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(26, 150)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "13-"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox13.TabIndex = 0
        Me.RichTextBox13.Text = ""
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(338, 28)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(137, 20)
        Me.TextBox61.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(314, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 117)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(338, 54)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(137, 20)
        Me.TextBox62.TabIndex = 5
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(338, 80)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(137, 20)
        Me.TextBox63.TabIndex = 6
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(338, 106)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(137, 20)
        Me.TextBox64.TabIndex = 7
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(338, 132)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(137, 20)
        Me.TextBox65.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label30)
        Me.Panel14.Controls.Add(Me.RichTextBox14)
        Me.Panel14.Controls.Add(Me.TextBox66)
        Me.Panel14.Controls.Add(Me.Label31)
        Me.Panel14.Controls.Add(Me.TextBox67)
        Me.Panel14.Controls.Add(Me.TextBox68)
        Me.Panel14.Controls.Add(Me.TextBox69)
        Me.Panel14.Controls.Add(Me.TextBox70)
        Me.Panel14.Location = New System.Drawing.Point(12, 2133)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(518, 185)
        Me.Panel14.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(8, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 150)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "12-"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox14.TabIndex = 0
        Me.RichTextBox14.Text = ""
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(338, 28)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(137, 20)
        Me.TextBox66.TabIndex = 3
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(314, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 117)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(338, 54)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(137, 20)
        Me.TextBox67.TabIndex = 5
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(338, 80)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(137, 20)
        Me.TextBox68.TabIndex = 6
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(338, 106)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(137, 20)
        Me.TextBox69.TabIndex = 7
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(338, 132)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(137, 20)
        Me.TextBox70.TabIndex = 8
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label32)
        Me.Panel15.Controls.Add(Me.RichTextBox15)
        Me.Panel15.Controls.Add(Me.TextBox71)
        Me.Panel15.Controls.Add(Me.Label33)
        Me.Panel15.Controls.Add(Me.TextBox72)
        Me.Panel15.Controls.Add(Me.TextBox73)
        Me.Panel15.Controls.Add(Me.TextBox74)
        Me.Panel15.Controls.Add(Me.TextBox75)
        Me.Panel15.Location = New System.Drawing.Point(12, 3088)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(518, 185)
        Me.Panel15.TabIndex = 44
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(8, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 150)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "17-"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox15.TabIndex = 0
        Me.RichTextBox15.Text = ""
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(338, 28)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(137, 20)
        Me.TextBox71.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(314, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 117)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(338, 54)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(137, 20)
        Me.TextBox72.TabIndex = 5
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(338, 80)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(137, 20)
        Me.TextBox73.TabIndex = 6
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(338, 106)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(137, 20)
        Me.TextBox74.TabIndex = 7
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(338, 132)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(137, 20)
        Me.TextBox75.TabIndex = 8
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label34)
        Me.Panel16.Controls.Add(Me.RichTextBox16)
        Me.Panel16.Controls.Add(Me.TextBox76)
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.TextBox77)
        Me.Panel16.Controls.Add(Me.TextBox78)
        Me.Panel16.Controls.Add(Me.TextBox79)
        Me.Panel16.Controls.Add(Me.TextBox80)
        Me.Panel16.Location = New System.Drawing.Point(12, 2706)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(518, 185)
        Me.Panel16.TabIndex = 42
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(8, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 150)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "15-"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox16.TabIndex = 0
        Me.RichTextBox16.Text = ""
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(338, 28)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(137, 20)
        Me.TextBox76.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(314, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(18, 117)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(338, 54)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(137, 20)
        Me.TextBox77.TabIndex = 5
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(338, 80)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(137, 20)
        Me.TextBox78.TabIndex = 6
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(338, 106)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(137, 20)
        Me.TextBox79.TabIndex = 7
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(338, 132)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(137, 20)
        Me.TextBox80.TabIndex = 8
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label36)
        Me.Panel17.Controls.Add(Me.RichTextBox17)
        Me.Panel17.Controls.Add(Me.TextBox81)
        Me.Panel17.Controls.Add(Me.Label37)
        Me.Panel17.Controls.Add(Me.TextBox82)
        Me.Panel17.Controls.Add(Me.TextBox83)
        Me.Panel17.Controls.Add(Me.TextBox84)
        Me.Panel17.Controls.Add(Me.TextBox85)
        Me.Panel17.Location = New System.Drawing.Point(12, 3470)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(518, 185)
        Me.Panel17.TabIndex = 46
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(8, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 150)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "19-"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox17.TabIndex = 0
        Me.RichTextBox17.Text = ""
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(338, 28)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(137, 20)
        Me.TextBox81.TabIndex = 3
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(314, 30)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 117)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(338, 54)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(137, 20)
        Me.TextBox82.TabIndex = 5
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(338, 80)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(137, 20)
        Me.TextBox83.TabIndex = 6
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(338, 106)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(137, 20)
        Me.TextBox84.TabIndex = 7
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(338, 132)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(137, 20)
        Me.TextBox85.TabIndex = 8
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Controls.Add(Me.RichTextBox18)
        Me.Panel18.Controls.Add(Me.TextBox86)
        Me.Panel18.Controls.Add(Me.Label39)
        Me.Panel18.Controls.Add(Me.TextBox87)
        Me.Panel18.Controls.Add(Me.TextBox88)
        Me.Panel18.Controls.Add(Me.TextBox89)
        Me.Panel18.Controls.Add(Me.TextBox90)
        Me.Panel18.Location = New System.Drawing.Point(12, 2515)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(518, 185)
        Me.Panel18.TabIndex = 41
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(8, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(26, 150)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "14-"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox18
        '
        Me.RichTextBox18.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox18.TabIndex = 0
        Me.RichTextBox18.Text = ""
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(338, 28)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(137, 20)
        Me.TextBox86.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(314, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 117)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(338, 54)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(137, 20)
        Me.TextBox87.TabIndex = 5
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(338, 80)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(137, 20)
        Me.TextBox88.TabIndex = 6
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(338, 106)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(137, 20)
        Me.TextBox89.TabIndex = 7
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(338, 132)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(137, 20)
        Me.TextBox90.TabIndex = 8
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label40)
        Me.Panel19.Controls.Add(Me.RichTextBox19)
        Me.Panel19.Controls.Add(Me.TextBox91)
        Me.Panel19.Controls.Add(Me.Label41)
        Me.Panel19.Controls.Add(Me.TextBox92)
        Me.Panel19.Controls.Add(Me.TextBox93)
        Me.Panel19.Controls.Add(Me.TextBox94)
        Me.Panel19.Controls.Add(Me.TextBox95)
        Me.Panel19.Location = New System.Drawing.Point(12, 3279)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(518, 185)
        Me.Panel19.TabIndex = 45
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(8, 17)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 150)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "18-"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox19
        '
        Me.RichTextBox19.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox19.TabIndex = 0
        Me.RichTextBox19.Text = ""
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(338, 28)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(137, 20)
        Me.TextBox91.TabIndex = 3
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(314, 30)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 117)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(338, 54)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(137, 20)
        Me.TextBox92.TabIndex = 5
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(338, 80)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(137, 20)
        Me.TextBox93.TabIndex = 6
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(338, 106)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(137, 20)
        Me.TextBox94.TabIndex = 7
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(338, 132)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(137, 20)
        Me.TextBox95.TabIndex = 8
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Controls.Add(Me.RichTextBox20)
        Me.Panel20.Controls.Add(Me.TextBox96)
        Me.Panel20.Controls.Add(Me.Label43)
        Me.Panel20.Controls.Add(Me.TextBox97)
        Me.Panel20.Controls.Add(Me.TextBox98)
        Me.Panel20.Controls.Add(Me.TextBox99)
        Me.Panel20.Controls.Add(Me.TextBox100)
        Me.Panel20.Location = New System.Drawing.Point(12, 1942)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(518, 185)
        Me.Panel20.TabIndex = 38
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(8, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 150)
        Me.Label42.TabIndex = 26
        Me.Label42.Text = "11-"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Location = New System.Drawing.Point(40, 17)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(254, 150)
        Me.RichTextBox20.TabIndex = 0
        Me.RichTextBox20.Text = ""
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(338, 28)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(137, 20)
        Me.TextBox96.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(314, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 117)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E)"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(338, 54)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(137, 20)
        Me.TextBox97.TabIndex = 5
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(338, 80)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(137, 20)
        Me.TextBox98.TabIndex = 6
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(338, 106)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(137, 20)
        Me.TextBox99.TabIndex = 7
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(338, 132)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(137, 20)
        Me.TextBox100.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.YellowGreen
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(362, 3852)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 38)
        Me.Button1.TabIndex = 76
        Me.Button1.Text = "Kaydet"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.YellowGreen
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Location = New System.Drawing.Point(12, 3852)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(168, 38)
        Me.Button4.TabIndex = 75
        Me.Button4.Text = "Önizle"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(554, 348)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel19)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sınavkopter - 5 Şıklı Sınav Oluşturucu"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
