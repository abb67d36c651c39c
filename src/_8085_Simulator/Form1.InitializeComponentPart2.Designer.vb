Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox369)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox370)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox371)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox372)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox373)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox374)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox375)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox376)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox377)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox378)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox379)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox380)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox381)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox382)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox383)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox384)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox385)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox386)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox387)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox388)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox389)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox390)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox391)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox392)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox393)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox394)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox395)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox396)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox397)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox398)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox399)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox400)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox401)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox402)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox403)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox404)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox405)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox406)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox407)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox408)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox409)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox410)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox411)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox412)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox413)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox414)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox415)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox416)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(504, 24)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(421, 674)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(20, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "EE"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(29, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(20, 20)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = "EE"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(55, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(20, 20)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = "EE"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(81, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 20)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.Text = "EE"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(107, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(20, 20)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.Text = "EE"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(133, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(20, 20)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.Text = "EE"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(159, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(20, 20)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.Text = "EE"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(185, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(20, 20)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.Text = "EE"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(211, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(20, 20)
        Me.TextBox9.TabIndex = 8
        Me.TextBox9.Text = "EE"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(237, 3)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(20, 20)
        Me.TextBox10.TabIndex = 9
        Me.TextBox10.Text = "EE"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(263, 3)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(20, 20)
        Me.TextBox11.TabIndex = 10
        Me.TextBox11.Text = "EE"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(289, 3)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(20, 20)
        Me.TextBox12.TabIndex = 11
        Me.TextBox12.Text = "EE"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(315, 3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(20, 20)
        Me.TextBox13.TabIndex = 12
        Me.TextBox13.Text = "EE"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(341, 3)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(20, 20)
        Me.TextBox14.TabIndex = 13
        Me.TextBox14.Text = "EE"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(367, 3)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(20, 20)
        Me.TextBox15.TabIndex = 14
        Me.TextBox15.Text = "EE"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(393, 3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(20, 20)
        Me.TextBox16.TabIndex = 15
        Me.TextBox16.Text = "EE"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(3, 29)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(20, 20)
        Me.TextBox17.TabIndex = 16
        Me.TextBox17.Text = "EE"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(29, 29)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(20, 20)
        Me.TextBox18.TabIndex = 17
        Me.TextBox18.Text = "EE"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(55, 29)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(20, 20)
        Me.TextBox19.TabIndex = 18
        Me.TextBox19.Text = "EE"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(81, 29)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(20, 20)
        Me.TextBox20.TabIndex = 19
        Me.TextBox20.Text = "EE"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(107, 29)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(20, 20)
        Me.TextBox21.TabIndex = 20
        Me.TextBox21.Text = "EE"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(133, 29)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(20, 20)
        Me.TextBox22.TabIndex = 21
        Me.TextBox22.Text = "EE"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(159, 29)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(20, 20)
        Me.TextBox23.TabIndex = 22
        Me.TextBox23.Text = "EE"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(185, 29)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(20, 20)
        Me.TextBox24.TabIndex = 23
        Me.TextBox24.Text = "EE"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(211, 29)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(20, 20)
        Me.TextBox25.TabIndex = 24
        Me.TextBox25.Text = "EE"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(237, 29)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(20, 20)
        Me.TextBox26.TabIndex = 25
        Me.TextBox26.Text = "EE"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(263, 29)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(20, 20)
        Me.TextBox27.TabIndex = 26
        Me.TextBox27.Text = "EE"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(289, 29)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(20, 20)
        Me.TextBox28.TabIndex = 27
        Me.TextBox28.Text = "EE"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(315, 29)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(20, 20)
        Me.TextBox29.TabIndex = 28
        Me.TextBox29.Text = "EE"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(341, 29)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(20, 20)
        Me.TextBox30.TabIndex = 29
        Me.TextBox30.Text = "EE"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(367, 29)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(20, 20)
        Me.TextBox31.TabIndex = 30
        Me.TextBox31.Text = "EE"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(393, 29)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(20, 20)
        Me.TextBox32.TabIndex = 31
        Me.TextBox32.Text = "EE"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(3, 55)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(20, 20)
        Me.TextBox33.TabIndex = 32
        Me.TextBox33.Text = "EE"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(29, 55)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(20, 20)
        Me.TextBox34.TabIndex = 33
        Me.TextBox34.Text = "EE"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(55, 55)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(20, 20)
        Me.TextBox35.TabIndex = 34
        Me.TextBox35.Text = "EE"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(81, 55)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(20, 20)
        Me.TextBox36.TabIndex = 35
        Me.TextBox36.Text = "EE"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(107, 55)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(20, 20)
        Me.TextBox37.TabIndex = 36
        Me.TextBox37.Text = "EE"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(133, 55)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(20, 20)
        Me.TextBox38.TabIndex = 37
        Me.TextBox38.Text = "EE"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(159, 55)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(20, 20)
        Me.TextBox39.TabIndex = 38
        Me.TextBox39.Text = "EE"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(185, 55)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(20, 20)
        Me.TextBox40.TabIndex = 39
        Me.TextBox40.Text = "EE"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(211, 55)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(20, 20)
        Me.TextBox41.TabIndex = 40
        Me.TextBox41.Text = "EE"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(237, 55)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(20, 20)
        Me.TextBox42.TabIndex = 41
        Me.TextBox42.Text = "EE"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(263, 55)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(20, 20)
        Me.TextBox43.TabIndex = 42
        Me.TextBox43.Text = "EE"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(289, 55)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(20, 20)
        Me.TextBox44.TabIndex = 43
        Me.TextBox44.Text = "EE"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(315, 55)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(20, 20)
        Me.TextBox45.TabIndex = 44
        Me.TextBox45.Text = "EE"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(341, 55)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(20, 20)
        Me.TextBox46.TabIndex = 45
        Me.TextBox46.Text = "EE"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(367, 55)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(20, 20)
        Me.TextBox47.TabIndex = 46
        Me.TextBox47.Text = "EE"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(393, 55)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(20, 20)
        Me.TextBox48.TabIndex = 47
        Me.TextBox48.Text = "EE"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(3, 81)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(20, 20)
        Me.TextBox49.TabIndex = 48
        Me.TextBox49.Text = "EE"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(29, 81)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(20, 20)
        Me.TextBox50.TabIndex = 49
        Me.TextBox50.Text = "EE"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(55, 81)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(20, 20)
        Me.TextBox51.TabIndex = 50
        Me.TextBox51.Text = "EE"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(81, 81)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(20, 20)
        Me.TextBox52.TabIndex = 51
        Me.TextBox52.Text = "EE"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(107, 81)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(20, 20)
        Me.TextBox53.TabIndex = 52
        Me.TextBox53.Text = "EE"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(133, 81)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(20, 20)
        Me.TextBox54.TabIndex = 53
        Me.TextBox54.Text = "EE"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(159, 81)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(20, 20)
        Me.TextBox55.TabIndex = 54
        Me.TextBox55.Text = "EE"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(185, 81)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(20, 20)
        Me.TextBox56.TabIndex = 55
        Me.TextBox56.Text = "EE"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(211, 81)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(20, 20)
        Me.TextBox57.TabIndex = 56
        Me.TextBox57.Text = "EE"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(237, 81)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(20, 20)
        Me.TextBox58.TabIndex = 57
        Me.TextBox58.Text = "EE"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(263, 81)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(20, 20)
        Me.TextBox59.TabIndex = 58
        Me.TextBox59.Text = "EE"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(289, 81)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(20, 20)
        Me.TextBox60.TabIndex = 59
        Me.TextBox60.Text = "EE"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(315, 81)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(20, 20)
        Me.TextBox61.TabIndex = 60
        Me.TextBox61.Text = "EE"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(341, 81)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(20, 20)
        Me.TextBox62.TabIndex = 61
        Me.TextBox62.Text = "EE"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(367, 81)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(20, 20)
        Me.TextBox63.TabIndex = 62
        Me.TextBox63.Text = "EE"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(393, 81)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(20, 20)
        Me.TextBox64.TabIndex = 63
        Me.TextBox64.Text = "EE"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(3, 107)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(20, 20)
        Me.TextBox65.TabIndex = 64
        Me.TextBox65.Text = "EE"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(29, 107)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(20, 20)
        Me.TextBox66.TabIndex = 65
        Me.TextBox66.Text = "EE"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(55, 107)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(20, 20)
        Me.TextBox67.TabIndex = 66
        Me.TextBox67.Text = "EE"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(81, 107)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(20, 20)
        Me.TextBox68.TabIndex = 67
        Me.TextBox68.Text = "EE"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(107, 107)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(20, 20)
        Me.TextBox69.TabIndex = 68
        Me.TextBox69.Text = "EE"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(133, 107)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(20, 20)
        Me.TextBox70.TabIndex = 69
        Me.TextBox70.Text = "EE"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(159, 107)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(20, 20)
        Me.TextBox71.TabIndex = 70
        Me.TextBox71.Text = "EE"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(185, 107)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(20, 20)
        Me.TextBox72.TabIndex = 71
        Me.TextBox72.Text = "EE"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(211, 107)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(20, 20)
        Me.TextBox73.TabIndex = 72
        Me.TextBox73.Text = "EE"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(237, 107)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(20, 20)
        Me.TextBox74.TabIndex = 73
        Me.TextBox74.Text = "EE"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(263, 107)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(20, 20)
        Me.TextBox75.TabIndex = 74
        Me.TextBox75.Text = "EE"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(289, 107)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(20, 20)
        Me.TextBox76.TabIndex = 75
        Me.TextBox76.Text = "EE"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(315, 107)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(20, 20)
        Me.TextBox77.TabIndex = 76
        Me.TextBox77.Text = "EE"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(341, 107)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(20, 20)
        Me.TextBox78.TabIndex = 77
        Me.TextBox78.Text = "EE"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(367, 107)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(20, 20)
        Me.TextBox79.TabIndex = 78
        Me.TextBox79.Text = "EE"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(393, 107)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(20, 20)
        Me.TextBox80.TabIndex = 79
        Me.TextBox80.Text = "EE"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(3, 133)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(20, 20)
        Me.TextBox81.TabIndex = 80
        Me.TextBox81.Text = "EE"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(29, 133)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(20, 20)
        Me.TextBox82.TabIndex = 81
        Me.TextBox82.Text = "EE"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(55, 133)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(20, 20)
        Me.TextBox83.TabIndex = 82
        Me.TextBox83.Text = "EE"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(81, 133)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(20, 20)
        Me.TextBox84.TabIndex = 83
        Me.TextBox84.Text = "EE"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(107, 133)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(20, 20)
        Me.TextBox85.TabIndex = 84
        Me.TextBox85.Text = "EE"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(133, 133)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(20, 20)
        Me.TextBox86.TabIndex = 85
        Me.TextBox86.Text = "EE"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(159, 133)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(20, 20)
        Me.TextBox87.TabIndex = 86
        Me.TextBox87.Text = "EE"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(185, 133)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(20, 20)
        Me.TextBox88.TabIndex = 87
        Me.TextBox88.Text = "EE"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(211, 133)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(20, 20)
        Me.TextBox89.TabIndex = 88
        Me.TextBox89.Text = "EE"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(237, 133)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(20, 20)
        Me.TextBox90.TabIndex = 89
        Me.TextBox90.Text = "EE"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(263, 133)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(20, 20)
        Me.TextBox91.TabIndex = 90
        Me.TextBox91.Text = "EE"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(289, 133)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(20, 20)
        Me.TextBox92.TabIndex = 91
        Me.TextBox92.Text = "EE"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(315, 133)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(20, 20)
        Me.TextBox93.TabIndex = 92
        Me.TextBox93.Text = "EE"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(341, 133)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(20, 20)
        Me.TextBox94.TabIndex = 93
        Me.TextBox94.Text = "EE"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(367, 133)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(20, 20)
        Me.TextBox95.TabIndex = 94
        Me.TextBox95.Text = "EE"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(393, 133)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(20, 20)
        Me.TextBox96.TabIndex = 95
        Me.TextBox96.Text = "EE"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(3, 159)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(20, 20)
        Me.TextBox97.TabIndex = 96
        Me.TextBox97.Text = "EE"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(29, 159)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(20, 20)
        Me.TextBox98.TabIndex = 97
        Me.TextBox98.Text = "EE"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(55, 159)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(20, 20)
        Me.TextBox99.TabIndex = 98
        Me.TextBox99.Text = "EE"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(81, 159)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(20, 20)
        Me.TextBox100.TabIndex = 99
        Me.TextBox100.Text = "EE"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(107, 159)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(20, 20)
        Me.TextBox101.TabIndex = 100
        Me.TextBox101.Text = "EE"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(133, 159)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(20, 20)
        Me.TextBox102.TabIndex = 101
        Me.TextBox102.Text = "EE"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(159, 159)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(20, 20)
        Me.TextBox103.TabIndex = 102
        Me.TextBox103.Text = "EE"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(185, 159)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(20, 20)
        Me.TextBox104.TabIndex = 103
        Me.TextBox104.Text = "EE"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(211, 159)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(20, 20)
        Me.TextBox105.TabIndex = 104
        Me.TextBox105.Text = "EE"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(237, 159)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(20, 20)
        Me.TextBox106.TabIndex = 105
        Me.TextBox106.Text = "EE"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(263, 159)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(20, 20)
        Me.TextBox107.TabIndex = 106
        Me.TextBox107.Text = "EE"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(289, 159)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(20, 20)
        Me.TextBox108.TabIndex = 107
        Me.TextBox108.Text = "EE"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(315, 159)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(20, 20)
        Me.TextBox109.TabIndex = 108
        Me.TextBox109.Text = "EE"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(341, 159)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(20, 20)
        Me.TextBox110.TabIndex = 109
        Me.TextBox110.Text = "EE"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(367, 159)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(20, 20)
        Me.TextBox111.TabIndex = 110
        Me.TextBox111.Text = "EE"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(393, 159)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(20, 20)
        Me.TextBox112.TabIndex = 111
        Me.TextBox112.Text = "EE"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(3, 185)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(20, 20)
        Me.TextBox113.TabIndex = 112
        Me.TextBox113.Text = "EE"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(29, 185)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(20, 20)
        Me.TextBox114.TabIndex = 113
        Me.TextBox114.Text = "EE"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(55, 185)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(20, 20)
        Me.TextBox115.TabIndex = 114
        Me.TextBox115.Text = "EE"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(81, 185)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(20, 20)
        Me.TextBox116.TabIndex = 115
        Me.TextBox116.Text = "EE"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(107, 185)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(20, 20)
        Me.TextBox117.TabIndex = 116
        Me.TextBox117.Text = "EE"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(133, 185)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(20, 20)
        Me.TextBox118.TabIndex = 117
        Me.TextBox118.Text = "EE"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(159, 185)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(20, 20)
        Me.TextBox119.TabIndex = 118
        Me.TextBox119.Text = "EE"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(185, 185)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(20, 20)
        Me.TextBox120.TabIndex = 119
        Me.TextBox120.Text = "EE"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(211, 185)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(20, 20)
        Me.TextBox121.TabIndex = 120
        Me.TextBox121.Text = "EE"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(237, 185)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(20, 20)
        Me.TextBox122.TabIndex = 121
        Me.TextBox122.Text = "EE"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(263, 185)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(20, 20)
        Me.TextBox123.TabIndex = 122
        Me.TextBox123.Text = "EE"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(289, 185)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(20, 20)
        Me.TextBox124.TabIndex = 123
        Me.TextBox124.Text = "EE"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(315, 185)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(20, 20)
        Me.TextBox125.TabIndex = 124
        Me.TextBox125.Text = "EE"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(341, 185)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(20, 20)
        Me.TextBox126.TabIndex = 125
        Me.TextBox126.Text = "EE"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(367, 185)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(20, 20)
        Me.TextBox127.TabIndex = 126
        Me.TextBox127.Text = "EE"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(393, 185)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(20, 20)
        Me.TextBox128.TabIndex = 127
        Me.TextBox128.Text = "EE"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(3, 211)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(20, 20)
        Me.TextBox129.TabIndex = 128
        Me.TextBox129.Text = "EE"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(29, 211)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(20, 20)
        Me.TextBox130.TabIndex = 129
        Me.TextBox130.Text = "EE"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(55, 211)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(20, 20)
        Me.TextBox131.TabIndex = 130
        Me.TextBox131.Text = "EE"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(81, 211)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(20, 20)
        Me.TextBox132.TabIndex = 131
        Me.TextBox132.Text = "EE"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(107, 211)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(20, 20)
        Me.TextBox133.TabIndex = 132
        Me.TextBox133.Text = "EE"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(133, 211)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(20, 20)
        Me.TextBox134.TabIndex = 133
        Me.TextBox134.Text = "EE"
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.White
        Me.TextBox135.Location = New System.Drawing.Point(159, 211)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(20, 20)
        Me.TextBox135.TabIndex = 134
        Me.TextBox135.Text = "EE"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(185, 211)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(20, 20)
        Me.TextBox136.TabIndex = 135
        Me.TextBox136.Text = "EE"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(211, 211)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(20, 20)
        Me.TextBox137.TabIndex = 136
        Me.TextBox137.Text = "EE"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(237, 211)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(20, 20)
        Me.TextBox138.TabIndex = 137
        Me.TextBox138.Text = "EE"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(263, 211)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(20, 20)
        Me.TextBox139.TabIndex = 138
        Me.TextBox139.Text = "EE"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(289, 211)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(20, 20)
        Me.TextBox140.TabIndex = 139
        Me.TextBox140.Text = "EE"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(315, 211)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(20, 20)
        Me.TextBox141.TabIndex = 140
        Me.TextBox141.Text = "EE"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(341, 211)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(20, 20)
        Me.TextBox142.TabIndex = 141
        Me.TextBox142.Text = "EE"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(367, 211)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(20, 20)
        Me.TextBox143.TabIndex = 142
        Me.TextBox143.Text = "EE"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(393, 211)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(20, 20)
        Me.TextBox144.TabIndex = 143
        Me.TextBox144.Text = "EE"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(3, 237)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(20, 20)
        Me.TextBox145.TabIndex = 144
        Me.TextBox145.Text = "EE"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(29, 237)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(20, 20)
        Me.TextBox146.TabIndex = 145
        Me.TextBox146.Text = "EE"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(55, 237)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(20, 20)
        Me.TextBox147.TabIndex = 146
        Me.TextBox147.Text = "EE"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(81, 237)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(20, 20)
        Me.TextBox148.TabIndex = 147
        Me.TextBox148.Text = "EE"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(107, 237)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(20, 20)
        Me.TextBox149.TabIndex = 148
        Me.TextBox149.Text = "EE"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(133, 237)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(20, 20)
        Me.TextBox150.TabIndex = 149
        Me.TextBox150.Text = "EE"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(159, 237)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(20, 20)
        Me.TextBox151.TabIndex = 150
        Me.TextBox151.Text = "EE"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(185, 237)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(20, 20)
        Me.TextBox152.TabIndex = 151
        Me.TextBox152.Text = "EE"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(211, 237)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(20, 20)
        Me.TextBox153.TabIndex = 152
        Me.TextBox153.Text = "EE"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(237, 237)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(20, 20)
        Me.TextBox154.TabIndex = 153
        Me.TextBox154.Text = "EE"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(263, 237)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(20, 20)
        Me.TextBox155.TabIndex = 154
        Me.TextBox155.Text = "EE"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(289, 237)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(20, 20)
        Me.TextBox156.TabIndex = 155
        Me.TextBox156.Text = "EE"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(315, 237)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(20, 20)
        Me.TextBox157.TabIndex = 156
        Me.TextBox157.Text = "EE"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(341, 237)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(20, 20)
        Me.TextBox158.TabIndex = 157
        Me.TextBox158.Text = "EE"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(367, 237)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(20, 20)
        Me.TextBox159.TabIndex = 158
        Me.TextBox159.Text = "EE"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(393, 237)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(20, 20)
        Me.TextBox160.TabIndex = 159
        Me.TextBox160.Text = "EE"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(3, 263)
        Me.TextBox161.Name = "TextBox161"
    End Sub

End Class
End Namespace
