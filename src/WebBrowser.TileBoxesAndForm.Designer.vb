Partial Public Class WebBrowser
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.PictureBox145.Location = New System.Drawing.Point(236, 236)
        Me.PictureBox145.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox145.TabIndex = 4
        Me.PictureBox145.TabStop = False
        '
        'PictureBox146
        '
        Me.PictureBox146.BackColor = System.Drawing.Color.Black
        Me.PictureBox146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox146.Location = New System.Drawing.Point(262, 236)
        Me.PictureBox146.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox146.TabIndex = 4
        Me.PictureBox146.TabStop = False
        '
        'PictureBox147
        '
        Me.PictureBox147.BackColor = System.Drawing.Color.Black
        Me.PictureBox147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox147.Location = New System.Drawing.Point(288, 236)
        Me.PictureBox147.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox147.TabIndex = 4
        Me.PictureBox147.TabStop = False
        '
        'PictureBox148
        '
        Me.PictureBox148.BackColor = System.Drawing.Color.Black
        Me.PictureBox148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox148.Location = New System.Drawing.Point(314, 236)
        Me.PictureBox148.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox148.TabIndex = 4
        Me.PictureBox148.TabStop = False
        '
        'PictureBox149
        '
        Me.PictureBox149.BackColor = System.Drawing.Color.Black
        Me.PictureBox149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox149.Location = New System.Drawing.Point(340, 236)
        Me.PictureBox149.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox149.TabIndex = 4
        Me.PictureBox149.TabStop = False
        '
        'PictureBox150
        '
        Me.PictureBox150.BackColor = System.Drawing.Color.Black
        Me.PictureBox150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox150.Location = New System.Drawing.Point(366, 236)
        Me.PictureBox150.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox150.TabIndex = 4
        Me.PictureBox150.TabStop = False
        '
        'PictureBox151
        '
        Me.PictureBox151.BackColor = System.Drawing.Color.Black
        Me.PictureBox151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox151.Location = New System.Drawing.Point(2, 262)
        Me.PictureBox151.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox151.TabIndex = 4
        Me.PictureBox151.TabStop = False
        '
        'PictureBox152
        '
        Me.PictureBox152.BackColor = System.Drawing.Color.Black
        Me.PictureBox152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox152.Location = New System.Drawing.Point(28, 262)
        Me.PictureBox152.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox152.TabIndex = 4
        Me.PictureBox152.TabStop = False
        '
        'PictureBox153
        '
        Me.PictureBox153.BackColor = System.Drawing.Color.Black
        Me.PictureBox153.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox153.Location = New System.Drawing.Point(54, 262)
        Me.PictureBox153.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox153.TabIndex = 4
        Me.PictureBox153.TabStop = False
        '
        'PictureBox154
        '
        Me.PictureBox154.BackColor = System.Drawing.Color.Black
        Me.PictureBox154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox154.Location = New System.Drawing.Point(80, 262)
        Me.PictureBox154.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox154.TabIndex = 4
        Me.PictureBox154.TabStop = False
        '
        'PictureBox155
        '
        Me.PictureBox155.BackColor = System.Drawing.Color.Black
        Me.PictureBox155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox155.Location = New System.Drawing.Point(106, 262)
        Me.PictureBox155.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox155.TabIndex = 4
        Me.PictureBox155.TabStop = False
        '
        'PictureBox156
        '
        Me.PictureBox156.BackColor = System.Drawing.Color.Black
        Me.PictureBox156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox156.Location = New System.Drawing.Point(132, 262)
        Me.PictureBox156.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox156.TabIndex = 4
        Me.PictureBox156.TabStop = False
        '
        'PictureBox157
        '
        Me.PictureBox157.BackColor = System.Drawing.Color.Black
        Me.PictureBox157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox157.Location = New System.Drawing.Point(158, 262)
        Me.PictureBox157.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox157.TabIndex = 4
        Me.PictureBox157.TabStop = False
        '
        'PictureBox158
        '
        Me.PictureBox158.BackColor = System.Drawing.Color.Black
        Me.PictureBox158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox158.Location = New System.Drawing.Point(184, 262)
        Me.PictureBox158.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox158.TabIndex = 4
        Me.PictureBox158.TabStop = False
        '
        'PictureBox159
        '
        Me.PictureBox159.BackColor = System.Drawing.Color.Black
        Me.PictureBox159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox159.Location = New System.Drawing.Point(210, 262)
        Me.PictureBox159.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox159.TabIndex = 4
        Me.PictureBox159.TabStop = False
        '
        'PictureBox160
        '
        Me.PictureBox160.BackColor = System.Drawing.Color.Black
        Me.PictureBox160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox160.Location = New System.Drawing.Point(236, 262)
        Me.PictureBox160.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox160.TabIndex = 4
        Me.PictureBox160.TabStop = False
        '
        'PictureBox161
        '
        Me.PictureBox161.BackColor = System.Drawing.Color.Black
        Me.PictureBox161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox161.Location = New System.Drawing.Point(262, 262)
        Me.PictureBox161.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox161.TabIndex = 4
        Me.PictureBox161.TabStop = False
        '
        'PictureBox162
        '
        Me.PictureBox162.BackColor = System.Drawing.Color.Black
        Me.PictureBox162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox162.Location = New System.Drawing.Point(288, 262)
        Me.PictureBox162.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox162.TabIndex = 4
        Me.PictureBox162.TabStop = False
        '
        'PictureBox163
        '
        Me.PictureBox163.BackColor = System.Drawing.Color.Black
        Me.PictureBox163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox163.Location = New System.Drawing.Point(314, 262)
        Me.PictureBox163.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox163.TabIndex = 4
        Me.PictureBox163.TabStop = False
        '
        'PictureBox164
        '
        Me.PictureBox164.BackColor = System.Drawing.Color.Black
        Me.PictureBox164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox164.Location = New System.Drawing.Point(340, 262)
        Me.PictureBox164.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox164.TabIndex = 4
        Me.PictureBox164.TabStop = False
        '
        'PictureBox165
        '
        Me.PictureBox165.BackColor = System.Drawing.Color.Black
        Me.PictureBox165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox165.Location = New System.Drawing.Point(366, 262)
        Me.PictureBox165.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox165.TabIndex = 4
        Me.PictureBox165.TabStop = False
        '
        'PictureBox166
        '
        Me.PictureBox166.BackColor = System.Drawing.Color.Black
        Me.PictureBox166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox166.Location = New System.Drawing.Point(2, 288)
        Me.PictureBox166.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox166.TabIndex = 4
        Me.PictureBox166.TabStop = False
        '
        'PictureBox167
        '
        Me.PictureBox167.BackColor = System.Drawing.Color.Black
        Me.PictureBox167.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox167.Location = New System.Drawing.Point(28, 288)
        Me.PictureBox167.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox167.TabIndex = 4
        Me.PictureBox167.TabStop = False
        '
        'PictureBox168
        '
        Me.PictureBox168.BackColor = System.Drawing.Color.Black
        Me.PictureBox168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox168.Location = New System.Drawing.Point(54, 288)
        Me.PictureBox168.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox168.TabIndex = 4
        Me.PictureBox168.TabStop = False
        '
        'PictureBox169
        '
        Me.PictureBox169.BackColor = System.Drawing.Color.Black
        Me.PictureBox169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox169.Location = New System.Drawing.Point(80, 288)
        Me.PictureBox169.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox169.TabIndex = 4
        Me.PictureBox169.TabStop = False
        '
        'PictureBox170
        '
        Me.PictureBox170.BackColor = System.Drawing.Color.Black
        Me.PictureBox170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox170.Location = New System.Drawing.Point(106, 288)
        Me.PictureBox170.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox170.TabIndex = 4
        Me.PictureBox170.TabStop = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackColor = System.Drawing.Color.Black
        Me.PictureBox171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox171.Location = New System.Drawing.Point(132, 288)
        Me.PictureBox171.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox171.TabIndex = 4
        Me.PictureBox171.TabStop = False
        '
        'PictureBox172
        '
        Me.PictureBox172.BackColor = System.Drawing.Color.Black
        Me.PictureBox172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox172.Location = New System.Drawing.Point(158, 288)
        Me.PictureBox172.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox172.TabIndex = 4
        Me.PictureBox172.TabStop = False
        '
        'PictureBox173
        '
        Me.PictureBox173.BackColor = System.Drawing.Color.Black
        Me.PictureBox173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox173.Location = New System.Drawing.Point(184, 288)
        Me.PictureBox173.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox173.TabIndex = 4
        Me.PictureBox173.TabStop = False
        '
        'PictureBox174
        '
        Me.PictureBox174.BackColor = System.Drawing.Color.Black
        Me.PictureBox174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox174.Location = New System.Drawing.Point(210, 288)
        Me.PictureBox174.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox174.TabIndex = 4
        Me.PictureBox174.TabStop = False
        '
        'PictureBox175
        '
        Me.PictureBox175.BackColor = System.Drawing.Color.Black
        Me.PictureBox175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox175.Location = New System.Drawing.Point(236, 288)
        Me.PictureBox175.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox175.TabIndex = 4
        Me.PictureBox175.TabStop = False
        '
        'PictureBox176
        '
        Me.PictureBox176.BackColor = System.Drawing.Color.Black
        Me.PictureBox176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox176.Location = New System.Drawing.Point(262, 288)
        Me.PictureBox176.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox176.TabIndex = 4
        Me.PictureBox176.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.BackColor = System.Drawing.Color.Black
        Me.PictureBox177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox177.Location = New System.Drawing.Point(288, 288)
        Me.PictureBox177.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox177.TabIndex = 4
        Me.PictureBox177.TabStop = False
        '
        'PictureBox178
        '
        Me.PictureBox178.BackColor = System.Drawing.Color.Black
        Me.PictureBox178.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox178.Location = New System.Drawing.Point(314, 288)
        Me.PictureBox178.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox178.TabIndex = 4
        Me.PictureBox178.TabStop = False
        '
        'PictureBox179
        '
        Me.PictureBox179.BackColor = System.Drawing.Color.Black
        Me.PictureBox179.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox179.Location = New System.Drawing.Point(340, 288)
        Me.PictureBox179.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox179.TabIndex = 4
        Me.PictureBox179.TabStop = False
        '
        'PictureBox180
        '
        Me.PictureBox180.BackColor = System.Drawing.Color.Black
        Me.PictureBox180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox180.Location = New System.Drawing.Point(366, 288)
        Me.PictureBox180.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox180.TabIndex = 4
        Me.PictureBox180.TabStop = False
        '
        'PictureBox181
        '
        Me.PictureBox181.BackColor = System.Drawing.Color.Black
        Me.PictureBox181.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox181.Location = New System.Drawing.Point(2, 314)
        Me.PictureBox181.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox181.TabIndex = 4
        Me.PictureBox181.TabStop = False
        '
        'PictureBox182
        '
        Me.PictureBox182.BackColor = System.Drawing.Color.Black
        Me.PictureBox182.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox182.Location = New System.Drawing.Point(28, 314)
        Me.PictureBox182.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox182.TabIndex = 4
        Me.PictureBox182.TabStop = False
        '
        'PictureBox183
        '
        Me.PictureBox183.BackColor = System.Drawing.Color.Black
        Me.PictureBox183.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox183.Location = New System.Drawing.Point(54, 314)
        Me.PictureBox183.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox183.TabIndex = 4
        Me.PictureBox183.TabStop = False
        '
        'PictureBox184
        '
        Me.PictureBox184.BackColor = System.Drawing.Color.Black
        Me.PictureBox184.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox184.Location = New System.Drawing.Point(80, 314)
        Me.PictureBox184.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox184.TabIndex = 4
        Me.PictureBox184.TabStop = False
        '
        'PictureBox185
        '
        Me.PictureBox185.BackColor = System.Drawing.Color.Black
        Me.PictureBox185.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox185.Location = New System.Drawing.Point(106, 314)
        Me.PictureBox185.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox185.TabIndex = 4
        Me.PictureBox185.TabStop = False
        '
        'PictureBox186
        '
        Me.PictureBox186.BackColor = System.Drawing.Color.Black
        Me.PictureBox186.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox186.Location = New System.Drawing.Point(132, 314)
        Me.PictureBox186.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox186.TabIndex = 4
        Me.PictureBox186.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.BackColor = System.Drawing.Color.Black
        Me.PictureBox187.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox187.Location = New System.Drawing.Point(158, 314)
        Me.PictureBox187.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox187.TabIndex = 4
        Me.PictureBox187.TabStop = False
        '
        'PictureBox188
        '
        Me.PictureBox188.BackColor = System.Drawing.Color.Black
        Me.PictureBox188.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox188.Location = New System.Drawing.Point(184, 314)
        Me.PictureBox188.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox188.TabIndex = 4
        Me.PictureBox188.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.BackColor = System.Drawing.Color.Black
        Me.PictureBox189.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox189.Location = New System.Drawing.Point(210, 314)
        Me.PictureBox189.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox189.TabIndex = 4
        Me.PictureBox189.TabStop = False
        '
        'PictureBox190
        '
        Me.PictureBox190.BackColor = System.Drawing.Color.Black
        Me.PictureBox190.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox190.Location = New System.Drawing.Point(236, 314)
        Me.PictureBox190.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox190.TabIndex = 4
        Me.PictureBox190.TabStop = False
        '
        'PictureBox191
        '
        Me.PictureBox191.BackColor = System.Drawing.Color.Black
        Me.PictureBox191.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox191.Location = New System.Drawing.Point(262, 314)
        Me.PictureBox191.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox191.TabIndex = 4
        Me.PictureBox191.TabStop = False
        '
        'PictureBox192
        '
        Me.PictureBox192.BackColor = System.Drawing.Color.Black
        Me.PictureBox192.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox192.Location = New System.Drawing.Point(288, 314)
        Me.PictureBox192.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox192.TabIndex = 4
        Me.PictureBox192.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.BackColor = System.Drawing.Color.Black
        Me.PictureBox193.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox193.Location = New System.Drawing.Point(314, 314)
        Me.PictureBox193.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox193.TabIndex = 4
        Me.PictureBox193.TabStop = False
        '
        'PictureBox194
        '
        Me.PictureBox194.BackColor = System.Drawing.Color.Black
        Me.PictureBox194.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox194.Location = New System.Drawing.Point(340, 314)
        Me.PictureBox194.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox194.TabIndex = 4
        Me.PictureBox194.TabStop = False
        '
        'PictureBox195
        '
        Me.PictureBox195.BackColor = System.Drawing.Color.Black
        Me.PictureBox195.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox195.Location = New System.Drawing.Point(366, 314)
        Me.PictureBox195.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox195.TabIndex = 4
        Me.PictureBox195.TabStop = False
        '
        'PictureBox196
        '
        Me.PictureBox196.BackColor = System.Drawing.Color.Black
        Me.PictureBox196.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox196.Location = New System.Drawing.Point(2, 340)
        Me.PictureBox196.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox196.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox196.TabIndex = 4
        Me.PictureBox196.TabStop = False
        '
        'PictureBox197
        '
        Me.PictureBox197.BackColor = System.Drawing.Color.Black
        Me.PictureBox197.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox197.Location = New System.Drawing.Point(28, 340)
        Me.PictureBox197.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox197.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox197.TabIndex = 4
        Me.PictureBox197.TabStop = False
        '
        'PictureBox198
        '
        Me.PictureBox198.BackColor = System.Drawing.Color.Black
        Me.PictureBox198.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox198.Location = New System.Drawing.Point(54, 340)
        Me.PictureBox198.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox198.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox198.TabIndex = 4
        Me.PictureBox198.TabStop = False
        '
        'PictureBox199
        '
        Me.PictureBox199.BackColor = System.Drawing.Color.Black
        Me.PictureBox199.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox199.Location = New System.Drawing.Point(80, 340)
        Me.PictureBox199.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox199.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox199.TabIndex = 4
        Me.PictureBox199.TabStop = False
        '
        'PictureBox200
        '
        Me.PictureBox200.BackColor = System.Drawing.Color.Black
        Me.PictureBox200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox200.Location = New System.Drawing.Point(106, 340)
        Me.PictureBox200.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox200.TabIndex = 4
        Me.PictureBox200.TabStop = False
        '
        'PictureBox201
        '
        Me.PictureBox201.BackColor = System.Drawing.Color.Black
        Me.PictureBox201.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox201.Location = New System.Drawing.Point(132, 340)
        Me.PictureBox201.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox201.TabIndex = 4
        Me.PictureBox201.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackColor = System.Drawing.Color.Black
        Me.PictureBox202.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox202.Location = New System.Drawing.Point(158, 340)
        Me.PictureBox202.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox202.TabIndex = 4
        Me.PictureBox202.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.BackColor = System.Drawing.Color.Black
        Me.PictureBox203.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox203.Location = New System.Drawing.Point(184, 340)
        Me.PictureBox203.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox203.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox203.TabIndex = 4
        Me.PictureBox203.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackColor = System.Drawing.Color.Black
        Me.PictureBox204.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox204.Location = New System.Drawing.Point(210, 340)
        Me.PictureBox204.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox204.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox204.TabIndex = 4
        Me.PictureBox204.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackColor = System.Drawing.Color.Black
        Me.PictureBox205.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox205.Location = New System.Drawing.Point(236, 340)
        Me.PictureBox205.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox205.TabIndex = 4
        Me.PictureBox205.TabStop = False
        '
        'PictureBox206
        '
        Me.PictureBox206.BackColor = System.Drawing.Color.Black
        Me.PictureBox206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox206.Location = New System.Drawing.Point(262, 340)
        Me.PictureBox206.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox206.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox206.TabIndex = 4
        Me.PictureBox206.TabStop = False
        '
        'PictureBox207
        '
        Me.PictureBox207.BackColor = System.Drawing.Color.Black
        Me.PictureBox207.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox207.Location = New System.Drawing.Point(288, 340)
        Me.PictureBox207.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox207.TabIndex = 4
        Me.PictureBox207.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.BackColor = System.Drawing.Color.Black
        Me.PictureBox208.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox208.Location = New System.Drawing.Point(314, 340)
        Me.PictureBox208.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox208.TabIndex = 4
        Me.PictureBox208.TabStop = False
        '
        'PictureBox209
        '
        Me.PictureBox209.BackColor = System.Drawing.Color.Black
        Me.PictureBox209.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox209.Location = New System.Drawing.Point(340, 340)
        Me.PictureBox209.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox209.TabIndex = 4
        Me.PictureBox209.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.BackColor = System.Drawing.Color.Black
        Me.PictureBox210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox210.Location = New System.Drawing.Point(366, 340)
        Me.PictureBox210.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox210.TabIndex = 4
        Me.PictureBox210.TabStop = False
        '
        'PictureBox211
        '
        Me.PictureBox211.BackColor = System.Drawing.Color.Black
        Me.PictureBox211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox211.Location = New System.Drawing.Point(2, 366)
        Me.PictureBox211.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox211.TabIndex = 4
        Me.PictureBox211.TabStop = False
        '
        'PictureBox212
        '
        Me.PictureBox212.BackColor = System.Drawing.Color.Black
        Me.PictureBox212.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox212.Location = New System.Drawing.Point(28, 366)
        Me.PictureBox212.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox212.TabIndex = 4
        Me.PictureBox212.TabStop = False
        '
        'PictureBox213
        '
        Me.PictureBox213.BackColor = System.Drawing.Color.Black
        Me.PictureBox213.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox213.Location = New System.Drawing.Point(54, 366)
        Me.PictureBox213.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox213.TabIndex = 4
        Me.PictureBox213.TabStop = False
        '
        'PictureBox214
        '
        Me.PictureBox214.BackColor = System.Drawing.Color.Black
        Me.PictureBox214.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox214.Location = New System.Drawing.Point(80, 366)
        Me.PictureBox214.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox214.TabIndex = 4
        Me.PictureBox214.TabStop = False
        '
        'PictureBox215
        '
        Me.PictureBox215.BackColor = System.Drawing.Color.Black
        Me.PictureBox215.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox215.Location = New System.Drawing.Point(106, 366)
        Me.PictureBox215.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox215.TabIndex = 4
        Me.PictureBox215.TabStop = False
        '
        'PictureBox216
        '
        Me.PictureBox216.BackColor = System.Drawing.Color.Black
        Me.PictureBox216.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox216.Location = New System.Drawing.Point(132, 366)
        Me.PictureBox216.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox216.TabIndex = 4
        Me.PictureBox216.TabStop = False
        '
        'PictureBox217
        '
        Me.PictureBox217.BackColor = System.Drawing.Color.Black
        Me.PictureBox217.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox217.Location = New System.Drawing.Point(158, 366)
        Me.PictureBox217.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox217.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox217.TabIndex = 4
        Me.PictureBox217.TabStop = False
        '
        'PictureBox218
        '
        Me.PictureBox218.BackColor = System.Drawing.Color.Black
        Me.PictureBox218.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox218.Location = New System.Drawing.Point(184, 366)
        Me.PictureBox218.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox218.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox218.TabIndex = 4
        Me.PictureBox218.TabStop = False
        '
        'PictureBox219
        '
        Me.PictureBox219.BackColor = System.Drawing.Color.Black
        Me.PictureBox219.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox219.Location = New System.Drawing.Point(210, 366)
        Me.PictureBox219.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox219.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox219.TabIndex = 4
        Me.PictureBox219.TabStop = False
        '
        'PictureBox220
        '
        Me.PictureBox220.BackColor = System.Drawing.Color.Black
        Me.PictureBox220.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox220.Location = New System.Drawing.Point(236, 366)
        Me.PictureBox220.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox220.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox220.TabIndex = 4
        Me.PictureBox220.TabStop = False
        '
        'PictureBox221
        '
        Me.PictureBox221.BackColor = System.Drawing.Color.Black
        Me.PictureBox221.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox221.Location = New System.Drawing.Point(262, 366)
        Me.PictureBox221.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox221.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox221.TabIndex = 4
        Me.PictureBox221.TabStop = False
        '
        'PictureBox222
        '
        Me.PictureBox222.BackColor = System.Drawing.Color.Black
        Me.PictureBox222.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox222.Location = New System.Drawing.Point(288, 366)
        Me.PictureBox222.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox222.Name = "PictureBox222"
        Me.PictureBox222.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox222.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox222.TabIndex = 4
        Me.PictureBox222.TabStop = False
        '
        'PictureBox223
        '
        Me.PictureBox223.BackColor = System.Drawing.Color.Black
        Me.PictureBox223.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox223.Location = New System.Drawing.Point(314, 366)
        Me.PictureBox223.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox223.Name = "PictureBox223"
        Me.PictureBox223.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox223.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox223.TabIndex = 4
        Me.PictureBox223.TabStop = False
        '
        'PictureBox224
        '
        Me.PictureBox224.BackColor = System.Drawing.Color.Black
        Me.PictureBox224.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox224.Location = New System.Drawing.Point(340, 366)
        Me.PictureBox224.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox224.Name = "PictureBox224"
        Me.PictureBox224.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox224.TabIndex = 4
        Me.PictureBox224.TabStop = False
        '
        'PictureBox225
        '
        Me.PictureBox225.BackColor = System.Drawing.Color.Black
        Me.PictureBox225.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox225.Location = New System.Drawing.Point(366, 366)
        Me.PictureBox225.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox225.Name = "PictureBox225"
        Me.PictureBox225.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox225.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox225.TabIndex = 4
        Me.PictureBox225.TabStop = False
        '
        'WebBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 485)
        Me.Controls.Add(Me.pnlStop)
        Me.Controls.Add(Me.btnOmlaag)
        Me.Controls.Add(Me.btnRechts)
        Me.Controls.Add(Me.btnOmhoog)

    End Sub

End Class
