Partial Public Class WebBrowser
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'PictureBox63
        '
        Me.PictureBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox63.Location = New System.Drawing.Point(54, 106)
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox63.TabIndex = 4
        Me.PictureBox63.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BackColor = System.Drawing.Color.Black
        Me.PictureBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox64.Location = New System.Drawing.Point(80, 106)
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox64.TabIndex = 4
        Me.PictureBox64.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.Black
        Me.PictureBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox65.Location = New System.Drawing.Point(106, 106)
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox65.TabIndex = 4
        Me.PictureBox65.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackColor = System.Drawing.Color.Black
        Me.PictureBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox66.Location = New System.Drawing.Point(132, 106)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox66.TabIndex = 4
        Me.PictureBox66.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackColor = System.Drawing.Color.Black
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox67.Location = New System.Drawing.Point(158, 106)
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox67.TabIndex = 4
        Me.PictureBox67.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackColor = System.Drawing.Color.Black
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox68.Location = New System.Drawing.Point(184, 106)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox68.TabIndex = 4
        Me.PictureBox68.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.Color.Black
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox69.Location = New System.Drawing.Point(210, 106)
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox69.TabIndex = 4
        Me.PictureBox69.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackColor = System.Drawing.Color.Black
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox70.Location = New System.Drawing.Point(236, 106)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox70.TabIndex = 4
        Me.PictureBox70.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackColor = System.Drawing.Color.Black
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox71.Location = New System.Drawing.Point(262, 106)
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox71.TabIndex = 4
        Me.PictureBox71.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackColor = System.Drawing.Color.Black
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox72.Location = New System.Drawing.Point(288, 106)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox72.TabIndex = 4
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.Color.Black
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox73.Location = New System.Drawing.Point(314, 106)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox73.TabIndex = 4
        Me.PictureBox73.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackColor = System.Drawing.Color.Black
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox74.Location = New System.Drawing.Point(340, 106)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox74.TabIndex = 4
        Me.PictureBox74.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.Black
        Me.PictureBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox75.Location = New System.Drawing.Point(366, 106)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox75.TabIndex = 4
        Me.PictureBox75.TabStop = False
        '
        'PictureBox76
        '
        Me.PictureBox76.BackColor = System.Drawing.Color.Black
        Me.PictureBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox76.Location = New System.Drawing.Point(2, 132)
        Me.PictureBox76.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox76.TabIndex = 4
        Me.PictureBox76.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.BackColor = System.Drawing.Color.Black
        Me.PictureBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox77.Location = New System.Drawing.Point(28, 132)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox77.TabIndex = 4
        Me.PictureBox77.TabStop = False
        '
        'PictureBox78
        '
        Me.PictureBox78.BackColor = System.Drawing.Color.Black
        Me.PictureBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox78.Location = New System.Drawing.Point(54, 132)
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox78.TabIndex = 4
        Me.PictureBox78.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.Color.Black
        Me.PictureBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox79.Location = New System.Drawing.Point(80, 132)
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox79.TabIndex = 4
        Me.PictureBox79.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BackColor = System.Drawing.Color.Black
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox80.Location = New System.Drawing.Point(106, 132)
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox80.TabIndex = 4
        Me.PictureBox80.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackColor = System.Drawing.Color.Black
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox81.Location = New System.Drawing.Point(132, 132)
        Me.PictureBox81.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox81.TabIndex = 4
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackColor = System.Drawing.Color.Black
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox82.Location = New System.Drawing.Point(158, 132)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox82.TabIndex = 4
        Me.PictureBox82.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.Color.Black
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox83.Location = New System.Drawing.Point(184, 132)
        Me.PictureBox83.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox83.TabIndex = 4
        Me.PictureBox83.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackColor = System.Drawing.Color.Black
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox84.Location = New System.Drawing.Point(210, 132)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox84.TabIndex = 4
        Me.PictureBox84.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackColor = System.Drawing.Color.Black
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox85.Location = New System.Drawing.Point(236, 132)
        Me.PictureBox85.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox85.TabIndex = 4
        Me.PictureBox85.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.BackColor = System.Drawing.Color.Black
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox86.Location = New System.Drawing.Point(262, 132)
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox86.TabIndex = 4
        Me.PictureBox86.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackColor = System.Drawing.Color.Black
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox87.Location = New System.Drawing.Point(288, 132)
        Me.PictureBox87.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox87.TabIndex = 4
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackColor = System.Drawing.Color.Black
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox88.Location = New System.Drawing.Point(314, 132)
        Me.PictureBox88.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox88.TabIndex = 4
        Me.PictureBox88.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackColor = System.Drawing.Color.Black
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox89.Location = New System.Drawing.Point(340, 132)
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox89.TabIndex = 4
        Me.PictureBox89.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BackColor = System.Drawing.Color.Black
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox90.Location = New System.Drawing.Point(366, 132)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox90.TabIndex = 4
        Me.PictureBox90.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackColor = System.Drawing.Color.Black
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox91.Location = New System.Drawing.Point(2, 158)
        Me.PictureBox91.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox91.TabIndex = 4
        Me.PictureBox91.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BackColor = System.Drawing.Color.Black
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox92.Location = New System.Drawing.Point(28, 158)
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox92.TabIndex = 4
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackColor = System.Drawing.Color.Black
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox93.Location = New System.Drawing.Point(54, 158)
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox93.TabIndex = 4
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackColor = System.Drawing.Color.Black
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox94.Location = New System.Drawing.Point(80, 158)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox94.TabIndex = 4
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackColor = System.Drawing.Color.Black
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox95.Location = New System.Drawing.Point(106, 158)
        Me.PictureBox95.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox95.TabIndex = 4
        Me.PictureBox95.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackColor = System.Drawing.Color.Black
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox96.Location = New System.Drawing.Point(132, 158)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox96.TabIndex = 4
        Me.PictureBox96.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackColor = System.Drawing.Color.Black
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox97.Location = New System.Drawing.Point(158, 158)
        Me.PictureBox97.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox97.TabIndex = 4
        Me.PictureBox97.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.BackColor = System.Drawing.Color.Black
        Me.PictureBox98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox98.Location = New System.Drawing.Point(184, 158)
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox98.TabIndex = 4
        Me.PictureBox98.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.Black
        Me.PictureBox99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox99.Location = New System.Drawing.Point(210, 158)
        Me.PictureBox99.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox99.TabIndex = 4
        Me.PictureBox99.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.BackColor = System.Drawing.Color.Black
        Me.PictureBox100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox100.Location = New System.Drawing.Point(236, 158)
        Me.PictureBox100.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox100.TabIndex = 4
        Me.PictureBox100.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BackColor = System.Drawing.Color.Black
        Me.PictureBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox101.Location = New System.Drawing.Point(262, 158)
        Me.PictureBox101.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox101.TabIndex = 4
        Me.PictureBox101.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackColor = System.Drawing.Color.Black
        Me.PictureBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox102.Location = New System.Drawing.Point(288, 158)
        Me.PictureBox102.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox102.TabIndex = 4
        Me.PictureBox102.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.Color.Black
        Me.PictureBox103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox103.Location = New System.Drawing.Point(314, 158)
        Me.PictureBox103.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox103.TabIndex = 4
        Me.PictureBox103.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackColor = System.Drawing.Color.Black
        Me.PictureBox104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox104.Location = New System.Drawing.Point(340, 158)
        Me.PictureBox104.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox104.TabIndex = 4
        Me.PictureBox104.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BackColor = System.Drawing.Color.Black
        Me.PictureBox105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox105.Location = New System.Drawing.Point(366, 158)
        Me.PictureBox105.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox105.TabIndex = 4
        Me.PictureBox105.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BackColor = System.Drawing.Color.Black
        Me.PictureBox106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox106.Location = New System.Drawing.Point(2, 184)
        Me.PictureBox106.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox106.TabIndex = 4
        Me.PictureBox106.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BackColor = System.Drawing.Color.Black
        Me.PictureBox107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox107.Location = New System.Drawing.Point(28, 184)
        Me.PictureBox107.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox107.TabIndex = 4
        Me.PictureBox107.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackColor = System.Drawing.Color.Black
        Me.PictureBox108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox108.Location = New System.Drawing.Point(54, 184)
        Me.PictureBox108.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox108.TabIndex = 4
        Me.PictureBox108.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BackColor = System.Drawing.Color.Black
        Me.PictureBox109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox109.Location = New System.Drawing.Point(80, 184)
        Me.PictureBox109.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox109.TabIndex = 4
        Me.PictureBox109.TabStop = False
        '
        'PictureBox110
        '
        Me.PictureBox110.BackColor = System.Drawing.Color.Black
        Me.PictureBox110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox110.Location = New System.Drawing.Point(106, 184)
        Me.PictureBox110.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox110.TabIndex = 4
        Me.PictureBox110.TabStop = False
        '
        'PictureBox111
        '
        Me.PictureBox111.BackColor = System.Drawing.Color.Black
        Me.PictureBox111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox111.Location = New System.Drawing.Point(132, 184)
        Me.PictureBox111.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox111.TabIndex = 4
        Me.PictureBox111.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BackColor = System.Drawing.Color.Black
        Me.PictureBox112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox112.Location = New System.Drawing.Point(158, 184)
        Me.PictureBox112.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox112.TabIndex = 4
        Me.PictureBox112.TabStop = False
        '
        'PictureBox113
        '
        Me.PictureBox113.BackColor = System.Drawing.Color.Black
        Me.PictureBox113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox113.Location = New System.Drawing.Point(184, 184)
        Me.PictureBox113.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox113.TabIndex = 4
        Me.PictureBox113.TabStop = False
        '
        'PictureBox114
        '
        Me.PictureBox114.BackColor = System.Drawing.Color.Black
        Me.PictureBox114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox114.Location = New System.Drawing.Point(210, 184)
        Me.PictureBox114.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox114.TabIndex = 4
        Me.PictureBox114.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.BackColor = System.Drawing.Color.Black
        Me.PictureBox115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox115.Location = New System.Drawing.Point(236, 184)
        Me.PictureBox115.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox115.TabIndex = 4
        Me.PictureBox115.TabStop = False
        '
        'PictureBox116
        '
        Me.PictureBox116.BackColor = System.Drawing.Color.Black
        Me.PictureBox116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox116.Location = New System.Drawing.Point(262, 184)
        Me.PictureBox116.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox116.TabIndex = 4
        Me.PictureBox116.TabStop = False
        '
        'PictureBox117
        '
        Me.PictureBox117.BackColor = System.Drawing.Color.Black
        Me.PictureBox117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox117.Location = New System.Drawing.Point(288, 184)
        Me.PictureBox117.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox117.TabIndex = 4
        Me.PictureBox117.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BackColor = System.Drawing.Color.Black
        Me.PictureBox118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox118.Location = New System.Drawing.Point(314, 184)
        Me.PictureBox118.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox118.TabIndex = 4
        Me.PictureBox118.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackColor = System.Drawing.Color.Black
        Me.PictureBox119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox119.Location = New System.Drawing.Point(340, 184)
        Me.PictureBox119.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox119.TabIndex = 4
        Me.PictureBox119.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BackColor = System.Drawing.Color.Black
        Me.PictureBox120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox120.Location = New System.Drawing.Point(366, 184)
        Me.PictureBox120.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox120.TabIndex = 4
        Me.PictureBox120.TabStop = False
        '
        'PictureBox121
        '
        Me.PictureBox121.BackColor = System.Drawing.Color.Black
        Me.PictureBox121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox121.Location = New System.Drawing.Point(2, 210)
        Me.PictureBox121.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox121.TabIndex = 4
        Me.PictureBox121.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BackColor = System.Drawing.Color.Black
        Me.PictureBox122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox122.Location = New System.Drawing.Point(28, 210)
        Me.PictureBox122.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox122.TabIndex = 4
        Me.PictureBox122.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackColor = System.Drawing.Color.Black
        Me.PictureBox123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox123.Location = New System.Drawing.Point(54, 210)
        Me.PictureBox123.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox123.TabIndex = 4
        Me.PictureBox123.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackColor = System.Drawing.Color.Black
        Me.PictureBox124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox124.Location = New System.Drawing.Point(80, 210)
        Me.PictureBox124.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox124.TabIndex = 4
        Me.PictureBox124.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BackColor = System.Drawing.Color.Black
        Me.PictureBox125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox125.Location = New System.Drawing.Point(106, 210)
        Me.PictureBox125.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox125.TabIndex = 4
        Me.PictureBox125.TabStop = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackColor = System.Drawing.Color.Black
        Me.PictureBox126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox126.Location = New System.Drawing.Point(132, 210)
        Me.PictureBox126.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox126.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox126.TabIndex = 4
        Me.PictureBox126.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackColor = System.Drawing.Color.Black
        Me.PictureBox127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox127.Location = New System.Drawing.Point(158, 210)
        Me.PictureBox127.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox127.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox127.TabIndex = 4
        Me.PictureBox127.TabStop = False
        '
        'PictureBox128
        '
        Me.PictureBox128.BackColor = System.Drawing.Color.Black
        Me.PictureBox128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox128.Location = New System.Drawing.Point(184, 210)
        Me.PictureBox128.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox128.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox128.TabIndex = 4
        Me.PictureBox128.TabStop = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackColor = System.Drawing.Color.Black
        Me.PictureBox129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox129.Location = New System.Drawing.Point(210, 210)
        Me.PictureBox129.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox129.TabIndex = 4
        Me.PictureBox129.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackColor = System.Drawing.Color.Black
        Me.PictureBox130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox130.Location = New System.Drawing.Point(236, 210)
        Me.PictureBox130.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox130.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox130.TabIndex = 4
        Me.PictureBox130.TabStop = False
        '
        'PictureBox131
        '
        Me.PictureBox131.BackColor = System.Drawing.Color.Black
        Me.PictureBox131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox131.Location = New System.Drawing.Point(262, 210)
        Me.PictureBox131.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox131.TabIndex = 4
        Me.PictureBox131.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackColor = System.Drawing.Color.Black
        Me.PictureBox132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox132.Location = New System.Drawing.Point(288, 210)
        Me.PictureBox132.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox132.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox132.TabIndex = 4
        Me.PictureBox132.TabStop = False
        '
        'PictureBox133
        '
        Me.PictureBox133.BackColor = System.Drawing.Color.Black
        Me.PictureBox133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox133.Location = New System.Drawing.Point(314, 210)
        Me.PictureBox133.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox133.TabIndex = 4
        Me.PictureBox133.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackColor = System.Drawing.Color.Black
        Me.PictureBox134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox134.Location = New System.Drawing.Point(340, 210)
        Me.PictureBox134.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox134.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox134.TabIndex = 4
        Me.PictureBox134.TabStop = False
        '
        'PictureBox135
        '
        Me.PictureBox135.BackColor = System.Drawing.Color.Black
        Me.PictureBox135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox135.Location = New System.Drawing.Point(366, 210)
        Me.PictureBox135.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox135.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox135.TabIndex = 4
        Me.PictureBox135.TabStop = False
        '
        'PictureBox136
        '
        Me.PictureBox136.BackColor = System.Drawing.Color.Black
        Me.PictureBox136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox136.Location = New System.Drawing.Point(2, 236)
        Me.PictureBox136.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox136.TabIndex = 4
        Me.PictureBox136.TabStop = False
        '
        'PictureBox137
        '
        Me.PictureBox137.BackColor = System.Drawing.Color.Black
        Me.PictureBox137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox137.Location = New System.Drawing.Point(28, 236)
        Me.PictureBox137.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox137.TabIndex = 4
        Me.PictureBox137.TabStop = False
        '
        'PictureBox138
        '
        Me.PictureBox138.BackColor = System.Drawing.Color.Black
        Me.PictureBox138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox138.Location = New System.Drawing.Point(54, 236)
        Me.PictureBox138.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox138.Name = "PictureBox138"
        Me.PictureBox138.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox138.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox138.TabIndex = 4
        Me.PictureBox138.TabStop = False
        '
        'PictureBox139
        '
        Me.PictureBox139.BackColor = System.Drawing.Color.Black
        Me.PictureBox139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox139.Location = New System.Drawing.Point(80, 236)
        Me.PictureBox139.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox139.Name = "PictureBox139"
        Me.PictureBox139.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox139.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox139.TabIndex = 4
        Me.PictureBox139.TabStop = False
        '
        'PictureBox140
        '
        Me.PictureBox140.BackColor = System.Drawing.Color.Black
        Me.PictureBox140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox140.Location = New System.Drawing.Point(106, 236)
        Me.PictureBox140.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox140.TabIndex = 4
        Me.PictureBox140.TabStop = False
        '
        'PictureBox141
        '
        Me.PictureBox141.BackColor = System.Drawing.Color.Black
        Me.PictureBox141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox141.Location = New System.Drawing.Point(132, 236)
        Me.PictureBox141.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox141.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox141.TabIndex = 4
        Me.PictureBox141.TabStop = False
        '
        'PictureBox142
        '
        Me.PictureBox142.BackColor = System.Drawing.Color.Black
        Me.PictureBox142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox142.Location = New System.Drawing.Point(158, 236)
        Me.PictureBox142.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox142.TabIndex = 4
        Me.PictureBox142.TabStop = False
        '
        'PictureBox143
        '
        Me.PictureBox143.BackColor = System.Drawing.Color.Black
        Me.PictureBox143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox143.Location = New System.Drawing.Point(184, 236)
        Me.PictureBox143.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox143.TabIndex = 4
        Me.PictureBox143.TabStop = False
        '
        'PictureBox144
        '
        Me.PictureBox144.BackColor = System.Drawing.Color.Black
        Me.PictureBox144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox144.Location = New System.Drawing.Point(210, 236)
        Me.PictureBox144.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox144.TabIndex = 4
        Me.PictureBox144.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.BackColor = System.Drawing.Color.Black
        Me.PictureBox145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    End Sub

End Class
