Partial Class WebBrowser
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox48)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox49)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox50)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox51)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox52)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox53)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox54)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox55)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox56)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox57)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox58)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox59)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox60)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox61)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox62)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox63)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox64)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox65)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox66)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox67)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox68)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox69)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox70)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox71)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox72)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox73)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox74)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox75)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox76)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox77)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox78)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox79)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox80)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox81)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox82)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox83)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox84)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox85)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox86)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox87)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox88)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox89)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox90)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox91)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox92)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox93)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox94)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox95)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox96)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox97)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox98)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox99)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox100)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox101)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox102)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox103)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox104)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox105)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox106)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox107)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox108)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox109)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox110)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox111)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox112)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox113)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox114)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox115)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox116)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox117)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox118)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox119)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox120)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox121)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox122)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox123)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox124)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox125)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox126)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox127)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox128)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox129)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox130)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox131)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox132)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox133)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox134)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox135)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox136)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox137)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox138)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox139)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox140)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox141)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox142)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox143)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox144)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox145)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox146)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox147)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox148)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox149)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox150)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox151)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox152)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox153)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox154)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox155)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox156)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox157)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox158)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox159)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox160)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox161)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox162)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox163)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox164)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox165)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox166)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox167)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox168)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox169)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox170)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox171)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox172)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox173)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox174)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox175)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox176)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox177)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox178)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox179)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox180)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox181)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox182)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox183)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox184)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox185)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox186)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox187)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox188)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox189)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox190)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox191)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox192)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox193)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox194)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox195)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox196)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox197)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox198)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox199)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox200)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox201)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox202)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox203)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox204)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox205)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox206)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox207)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox208)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox209)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox210)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox211)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox212)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox213)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox214)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox215)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox216)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox217)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox218)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox219)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox220)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox221)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox222)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox223)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox224)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox225)
        Me.FlowLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(400, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(394, 394)
        Me.FlowLayoutPanel1.TabIndex = 67
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(28, 2)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(54, 2)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(80, 2)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(106, 2)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(132, 2)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Location = New System.Drawing.Point(158, 2)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Black
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(184, 2)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Black
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(210, 2)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 4
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Black
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(236, 2)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 4
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Black
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Location = New System.Drawing.Point(262, 2)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Black
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Location = New System.Drawing.Point(288, 2)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 4
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Black
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Location = New System.Drawing.Point(314, 2)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 4
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Black
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox14.Location = New System.Drawing.Point(340, 2)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 4
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Black
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox15.Location = New System.Drawing.Point(366, 2)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 4
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Black
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox16.Location = New System.Drawing.Point(2, 28)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 4
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Black
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox17.Location = New System.Drawing.Point(28, 28)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 4
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Black
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox18.Location = New System.Drawing.Point(54, 28)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 4
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Black
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox19.Location = New System.Drawing.Point(80, 28)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 4
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Black
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox20.Location = New System.Drawing.Point(106, 28)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 4
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Black
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox21.Location = New System.Drawing.Point(132, 28)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 4
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Black
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox22.Location = New System.Drawing.Point(158, 28)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 4
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Black
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox23.Location = New System.Drawing.Point(184, 28)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 4
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Black
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox24.Location = New System.Drawing.Point(210, 28)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 4
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Black
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox25.Location = New System.Drawing.Point(236, 28)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 4
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Black
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox26.Location = New System.Drawing.Point(262, 28)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 4
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Black
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox27.Location = New System.Drawing.Point(288, 28)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox27.TabIndex = 4
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Black
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox28.Location = New System.Drawing.Point(314, 28)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox28.TabIndex = 4
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Black
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox29.Location = New System.Drawing.Point(340, 28)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 4
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Black
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox30.Location = New System.Drawing.Point(366, 28)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 4
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Black
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox31.Location = New System.Drawing.Point(2, 54)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox31.TabIndex = 4
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Black
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox32.Location = New System.Drawing.Point(28, 54)
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox32.TabIndex = 4
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Black
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox33.Location = New System.Drawing.Point(54, 54)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox33.TabIndex = 4
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Black
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox34.Location = New System.Drawing.Point(80, 54)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox34.TabIndex = 4
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Black
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox35.Location = New System.Drawing.Point(106, 54)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox35.TabIndex = 4
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Black
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox36.Location = New System.Drawing.Point(132, 54)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox36.TabIndex = 4
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.Black
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox37.Location = New System.Drawing.Point(158, 54)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox37.TabIndex = 4
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Black
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox38.Location = New System.Drawing.Point(184, 54)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox38.TabIndex = 4
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Black
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox39.Location = New System.Drawing.Point(210, 54)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox39.TabIndex = 4
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Black
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox40.Location = New System.Drawing.Point(236, 54)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox40.TabIndex = 4
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.Black
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox41.Location = New System.Drawing.Point(262, 54)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox41.TabIndex = 4
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Black
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox42.Location = New System.Drawing.Point(288, 54)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox42.TabIndex = 4
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Black
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox43.Location = New System.Drawing.Point(314, 54)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox43.TabIndex = 4
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.Black
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox44.Location = New System.Drawing.Point(340, 54)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox44.TabIndex = 4
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Black
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox45.Location = New System.Drawing.Point(366, 54)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox45.TabIndex = 4
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.Black
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox46.Location = New System.Drawing.Point(2, 80)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox46.TabIndex = 4
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.Black
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox47.Location = New System.Drawing.Point(28, 80)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox47.TabIndex = 4
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.Black
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox48.Location = New System.Drawing.Point(54, 80)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox48.TabIndex = 4
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Black
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox49.Location = New System.Drawing.Point(80, 80)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox49.TabIndex = 4
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.Black
        Me.PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox50.Location = New System.Drawing.Point(106, 80)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox50.TabIndex = 4
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Black
        Me.PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox51.Location = New System.Drawing.Point(132, 80)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox51.TabIndex = 4
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.Black
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox52.Location = New System.Drawing.Point(158, 80)
        Me.PictureBox52.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox52.TabIndex = 4
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.Black
        Me.PictureBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox53.Location = New System.Drawing.Point(184, 80)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox53.TabIndex = 4
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.Black
        Me.PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox54.Location = New System.Drawing.Point(210, 80)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox54.TabIndex = 4
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.Black
        Me.PictureBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox55.Location = New System.Drawing.Point(236, 80)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox55.TabIndex = 4
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.Black
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox56.Location = New System.Drawing.Point(262, 80)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox56.TabIndex = 4
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.Black
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox57.Location = New System.Drawing.Point(288, 80)
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox57.TabIndex = 4
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.Color.Black
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox58.Location = New System.Drawing.Point(314, 80)
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox58.TabIndex = 4
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.Color.Black
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox59.Location = New System.Drawing.Point(340, 80)
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox59.TabIndex = 4
        Me.PictureBox59.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.Color.Black
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox60.Location = New System.Drawing.Point(366, 80)
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox60.TabIndex = 4
        Me.PictureBox60.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.Color.Black
        Me.PictureBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox61.Location = New System.Drawing.Point(2, 106)
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox61.TabIndex = 4
        Me.PictureBox61.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.BackColor = System.Drawing.Color.Black
        Me.PictureBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox62.Location = New System.Drawing.Point(28, 106)
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox62.TabIndex = 4
        Me.PictureBox62.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.Color.Black
    End Sub
End Class
