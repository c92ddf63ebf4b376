Partial Class WebBrowser
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox109 = New System.Windows.Forms.PictureBox()
        Me.PictureBox110 = New System.Windows.Forms.PictureBox()
        Me.PictureBox111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox120 = New System.Windows.Forms.PictureBox()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox134 = New System.Windows.Forms.PictureBox()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox138 = New System.Windows.Forms.PictureBox()
        Me.PictureBox139 = New System.Windows.Forms.PictureBox()
        Me.PictureBox140 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.PictureBox153 = New System.Windows.Forms.PictureBox()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.PictureBox165 = New System.Windows.Forms.PictureBox()
        Me.PictureBox166 = New System.Windows.Forms.PictureBox()
        Me.PictureBox167 = New System.Windows.Forms.PictureBox()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox170 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox184 = New System.Windows.Forms.PictureBox()
        Me.PictureBox185 = New System.Windows.Forms.PictureBox()
        Me.PictureBox186 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.PictureBox195 = New System.Windows.Forms.PictureBox()
        Me.PictureBox196 = New System.Windows.Forms.PictureBox()
        Me.PictureBox197 = New System.Windows.Forms.PictureBox()
        Me.PictureBox198 = New System.Windows.Forms.PictureBox()
        Me.PictureBox199 = New System.Windows.Forms.PictureBox()
        Me.PictureBox200 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox204 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox206 = New System.Windows.Forms.PictureBox()
        Me.PictureBox207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox215 = New System.Windows.Forms.PictureBox()
        Me.PictureBox216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox217 = New System.Windows.Forms.PictureBox()
        Me.PictureBox218 = New System.Windows.Forms.PictureBox()
        Me.PictureBox219 = New System.Windows.Forms.PictureBox()
        Me.PictureBox220 = New System.Windows.Forms.PictureBox()
        Me.PictureBox221 = New System.Windows.Forms.PictureBox()
        Me.PictureBox222 = New System.Windows.Forms.PictureBox()
        Me.PictureBox223 = New System.Windows.Forms.PictureBox()
        Me.PictureBox224 = New System.Windows.Forms.PictureBox()
        Me.PictureBox225 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txbMarkerLat = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txbMarkerLong = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZoom = New System.Windows.Forms.TextBox()
        Me.btnOmhoog = New System.Windows.Forms.Button()
        Me.btnLinks = New System.Windows.Forms.Button()
        Me.btnRechts = New System.Windows.Forms.Button()
        Me.btnOmlaag = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbnM = New System.Windows.Forms.RadioButton()
        Me.rbnS = New System.Windows.Forms.RadioButton()
        Me.rbnT = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txbMap = New System.Windows.Forms.TextBox()
        Me.btnMap = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rbnPng = New System.Windows.Forms.RadioButton()
        Me.rbnJpg = New System.Windows.Forms.RadioButton()
        Me.cbxOverschrijven = New System.Windows.Forms.CheckBox()
        Me.btnLaden = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pnlStop = New System.Windows.Forms.Panel()
        Me.lblWacht = New System.Windows.Forms.Label()
        Me.pbrStop = New System.Windows.Forms.ProgressBar()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.lblBrowser1 = New System.Windows.Forms.Label()
        Me.lblBrowser2 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlStop.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(400, 394)
        Me.WebBrowser1.TabIndex = 0
        '
        'WebBrowser2
        '
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(3840, 3940)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txbMarkerLat)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txbMarkerLong)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtZoom)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 396)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 86)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Marker"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lat:"
        '
        'txbMarkerLat
        '
        Me.txbMarkerLat.Location = New System.Drawing.Point(50, 15)
        Me.txbMarkerLat.Name = "txbMarkerLat"
        Me.txbMarkerLat.Size = New System.Drawing.Size(88, 20)
        Me.txbMarkerLat.TabIndex = 1
        Me.txbMarkerLat.Text = "52.0907"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Lng:"
        '
        'txbMarkerLong
        '
        Me.txbMarkerLong.Location = New System.Drawing.Point(50, 38)
        Me.txbMarkerLong.Name = "txbMarkerLong"
        Me.txbMarkerLong.Size = New System.Drawing.Size(88, 20)
        Me.txbMarkerLong.TabIndex = 3
        Me.txbMarkerLong.Text = "5.1214"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Zoom:"
        '
        'txtZoom
        '
        Me.txtZoom.Location = New System.Drawing.Point(50, 61)
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.Size = New System.Drawing.Size(40, 20)
        Me.txtZoom.TabIndex = 5
        Me.txtZoom.Text = "12"
        '
        'btnOmhoog
        '
        Me.btnOmhoog.Image = Global.GoogleMapsTilesGrabber.My.Resources.Resources.PijlB
        Me.btnOmhoog.UseVisualStyleBackColor = True
        Me.btnOmhoog.Location = New System.Drawing.Point(176, 398)
        Me.btnOmhoog.Name = "btnOmhoog"
        Me.btnOmhoog.Size = New System.Drawing.Size(24, 24)
        Me.btnOmhoog.TabIndex = 3
        '
        'btnLinks
        '
        Me.btnLinks.Image = Global.GoogleMapsTilesGrabber.My.Resources.Resources.PijlL
        Me.btnLinks.UseVisualStyleBackColor = True
        Me.btnLinks.Location = New System.Drawing.Point(151, 423)
        Me.btnLinks.Name = "btnLinks"
        Me.btnLinks.Size = New System.Drawing.Size(24, 24)
        Me.btnLinks.TabIndex = 4
        '
        'btnRechts
        '
        Me.btnRechts.Image = Global.GoogleMapsTilesGrabber.My.Resources.Resources.PijlR
        Me.btnRechts.UseVisualStyleBackColor = True
        Me.btnRechts.Location = New System.Drawing.Point(201, 423)
        Me.btnRechts.Name = "btnRechts"
        Me.btnRechts.Size = New System.Drawing.Size(24, 24)
        Me.btnRechts.TabIndex = 5
        '
        'btnOmlaag
        '
        Me.btnOmlaag.Image = Global.GoogleMapsTilesGrabber.My.Resources.Resources.PijlO
        Me.btnOmlaag.UseVisualStyleBackColor = True
        Me.btnOmlaag.Location = New System.Drawing.Point(176, 448)
        Me.btnOmlaag.Name = "btnOmlaag"
        Me.btnOmlaag.Size = New System.Drawing.Size(24, 24)
        Me.btnOmlaag.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbnM)
        Me.GroupBox2.Controls.Add(Me.rbnS)
        Me.GroupBox2.Controls.Add(Me.rbnT)
        Me.GroupBox2.Location = New System.Drawing.Point(232, 396)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 70)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.Text = "Kaarttype / Map type"
        '
        'rbnM
        '
        Me.rbnM.AutoSize = True
        Me.rbnM.Checked = True
        Me.rbnM.Tag = "G_NORMAL_MAP"
        Me.rbnM.TabStop = True
        Me.rbnM.UseVisualStyleBackColor = True
        Me.rbnM.Location = New System.Drawing.Point(6, 16)
        Me.rbnM.Name = "rbnM"
        Me.rbnM.Size = New System.Drawing.Size(108, 17)
        Me.rbnM.TabIndex = 0
        Me.rbnM.Text = "Kaart / Map"
        '
        'rbnS
        '
        Me.rbnS.AutoSize = True
        Me.rbnS.Tag = "G_SATELLITE_MAP"
        Me.rbnS.UseVisualStyleBackColor = True
        Me.rbnS.Location = New System.Drawing.Point(6, 33)
        Me.rbnS.Name = "rbnS"
        Me.rbnS.Size = New System.Drawing.Size(108, 17)
        Me.rbnS.TabIndex = 1
        Me.rbnS.Text = "Satelliet / Satellite"
        '
        'rbnT
        '
        Me.rbnT.AutoSize = True
        Me.rbnT.Tag = "G_HYBRID_MAP"
        Me.rbnT.UseVisualStyleBackColor = True
        Me.rbnT.Location = New System.Drawing.Point(6, 50)
        Me.rbnT.Name = "rbnT"
        Me.rbnT.Size = New System.Drawing.Size(108, 17)
        Me.rbnT.TabIndex = 2
        Me.rbnT.Text = "Hybride / Hybrid"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txbMap)
        Me.GroupBox3.Controls.Add(Me.btnMap)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.rbnPng)
        Me.GroupBox3.Controls.Add(Me.rbnJpg)
        Me.GroupBox3.Controls.Add(Me.cbxOverschrijven)
        Me.GroupBox3.Location = New System.Drawing.Point(358, 396)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 70)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.Text = "Opslaan / Save"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Map / Folder:"
        '
        'txbMap
        '
        Me.txbMap.Location = New System.Drawing.Point(80, 15)
        Me.txbMap.Name = "txbMap"
        Me.txbMap.Size = New System.Drawing.Size(210, 20)
        Me.txbMap.TabIndex = 1
        Me.txbMap.Text = ""
        '
        'btnMap
        '
        Me.btnMap.UseVisualStyleBackColor = True
        Me.btnMap.Location = New System.Drawing.Point(294, 13)
        Me.btnMap.Name = "btnMap"
        Me.btnMap.Size = New System.Drawing.Size(30, 23)
        Me.btnMap.TabIndex = 2
        Me.btnMap.Text = "..."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Type:"
        '
        'rbnPng
        '
        Me.rbnPng.AutoSize = True
        Me.rbnPng.Checked = True
        Me.rbnPng.TabStop = True
        Me.rbnPng.UseVisualStyleBackColor = True
        Me.rbnPng.Location = New System.Drawing.Point(80, 42)
        Me.rbnPng.Name = "rbnPng"
        Me.rbnPng.Size = New System.Drawing.Size(50, 17)
        Me.rbnPng.TabIndex = 4
        Me.rbnPng.Text = "PNG"
        '
        'rbnJpg
        '
        Me.rbnJpg.AutoSize = True
        Me.rbnJpg.UseVisualStyleBackColor = True
        Me.rbnJpg.Location = New System.Drawing.Point(135, 42)
        Me.rbnJpg.Name = "rbnJpg"
        Me.rbnJpg.Size = New System.Drawing.Size(50, 17)
        Me.rbnJpg.TabIndex = 5
        Me.rbnJpg.Text = "JPG"
        '
        'cbxOverschrijven
        '
        Me.cbxOverschrijven.AutoSize = True
        Me.cbxOverschrijven.UseVisualStyleBackColor = True
        Me.cbxOverschrijven.Location = New System.Drawing.Point(190, 43)
        Me.cbxOverschrijven.Name = "cbxOverschrijven"
        Me.cbxOverschrijven.Size = New System.Drawing.Size(134, 17)
        Me.cbxOverschrijven.TabIndex = 6
        Me.cbxOverschrijven.Text = "Overschrijven / Overwrite"
        '
        'btnLaden
        '
        Me.btnLaden.UseVisualStyleBackColor = True
        Me.btnLaden.Location = New System.Drawing.Point(694, 400)
        Me.btnLaden.Name = "btnLaden"
        Me.btnLaden.Size = New System.Drawing.Size(94, 36)
        Me.btnLaden.TabIndex = 9
        Me.btnLaden.Text = "Laden / Load"
        '
        'btnSave
        '
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Location = New System.Drawing.Point(694, 440)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(94, 36)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Opslaan / Save"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(232, 468)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Tiles: 15 x 15"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LinkLabel1.Location = New System.Drawing.Point(358, 468)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(330, 14)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.Text = "www.mapmaker.example"
        '
        'pnlStop
        '
        Me.pnlStop.Controls.Add(Me.lblWacht)
        Me.pnlStop.Controls.Add(Me.pbrStop)
        Me.pnlStop.Controls.Add(Me.btnStop)
        Me.pnlStop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStop.Visible = False
        Me.pnlStop.Location = New System.Drawing.Point(246, 150)
        Me.pnlStop.Name = "pnlStop"
        Me.pnlStop.Size = New System.Drawing.Size(300, 100)
        Me.pnlStop.TabIndex = 13
        '
        'lblWacht
        '
        Me.lblWacht.Location = New System.Drawing.Point(10, 8)
        Me.lblWacht.Name = "lblWacht"
        Me.lblWacht.Size = New System.Drawing.Size(280, 30)
        Me.lblWacht.TabIndex = 0
        Me.lblWacht.Text = "Even geduld, de tiles worden geladen..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please wait, loading the tiles..."
        '
        'pbrStop
        '
        Me.pbrStop.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbrStop.Location = New System.Drawing.Point(10, 42)
        Me.pbrStop.Name = "pbrStop"
        Me.pbrStop.Size = New System.Drawing.Size(280, 20)
        Me.pbrStop.TabIndex = 1
        '
        'btnStop
        '
        Me.btnStop.UseVisualStyleBackColor = True
        Me.btnStop.Location = New System.Drawing.Point(110, 68)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(80, 24)
        Me.btnStop.TabIndex = 2
        Me.btnStop.Text = "Stop"
        '
        'lblBrowser1
        '
        Me.lblBrowser1.Visible = False
        Me.lblBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.lblBrowser1.Name = "lblBrowser1"
        Me.lblBrowser1.Size = New System.Drawing.Size(10, 10)
        Me.lblBrowser1.TabIndex = 14
        Me.lblBrowser1.Text = "<html>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<meta http-equiv=""content-type"" content=""text/html; charset=utf-8""/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<title>map1</title>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<script src=""KKKKK"" type=""text/javascript""></script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<body style=""margin: 0px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<div id=""map"" style=""position: absolute; left: 0px; top: 0px; width: 400px; height: 394px""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<script type=""text/javascript"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var map = new GMap2(document.getElementById(""map""));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "map.setCenter(new GLatLng(LATLATLAT, LNGLNGLNG), ZZZZZ, TTTTT);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var marker = new GMarker(map.getCenter());" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "map.addOverlay(marker);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "function N() { marker.setLatLng(map.getCenter()); }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "function C() { var p = marker.getLatLng(); return p.lat() + "";"" + p.lng(); }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "function Z() { return map.getZoom(); }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</html>"
        '
        'lblBrowser2
        '
        Me.lblBrowser2.Visible = False
        Me.lblBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.lblBrowser2.Name = "lblBrowser2"
        Me.lblBrowser2.Size = New System.Drawing.Size(10, 10)
        Me.lblBrowser2.TabIndex = 15
        Me.lblBrowser2.Text = "<html>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<meta http-equiv=""content-type"" content=""text/html; charset=utf-8""/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<title>map2</title>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<script src=""KKKKK"" type=""text/javascript""></script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<body style=""margin: 0px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<div id=""map"" style=""position: absolute; left: 0px; top: 0px; width: 3840px; height: 3940px""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "<script type=""text/javascript"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var geladen = false;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var map = new GMap2(document.getElementById(""map""));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GEvent.addListener(map, ""tilesloaded"", function () { geladen = true; });" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var projectie = TTTTT.getProjection();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "var p = projectie.fromLatLngToPixel(new GLatLng(LATLATLAT, LNGLNGLNG), ZZZZZ);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "map.setCenter(projectie.fromPixelToLatLng(new GPoint(Math.floor(p.x / 256) * 256 + 128, Math.floor(p.y / 256) * 256 + 128), ZZZZZ), ZZZZZ, TTTTT);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "function G() { return geladen; }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "</html>"
        Me.ToolTip1.SetToolTip(Me.btnOmhoog, "Blok omhoog / Block up")
        Me.ToolTip1.SetToolTip(Me.btnLinks, "Blok naar links / Block left")
        Me.ToolTip1.SetToolTip(Me.btnRechts, "Blok naar rechts / Block right")
        Me.ToolTip1.SetToolTip(Me.btnOmlaag, "Blok omlaag / Block down")
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox4)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox5)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox6)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox7)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox8)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox9)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox10)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox11)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox12)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox13)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox14)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox15)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox16)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox17)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox18)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox19)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox20)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox21)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox22)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox23)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox24)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox25)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox26)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox27)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox28)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox29)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox30)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox31)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox32)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox33)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox34)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox35)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox36)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox37)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox38)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox39)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox40)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox41)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox42)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox43)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox44)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox45)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox46)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox47)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.Controls.Add(Me.btnLinks)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnLaden)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblBrowser1)
        Me.Controls.Add(Me.lblBrowser2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "WebBrowser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Google Maps Tiles Grabber"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.pnlStop.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
