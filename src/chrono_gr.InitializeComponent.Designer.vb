Partial Class chrono_gr
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chrono_gr))
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.seconde1 = New System.Windows.Forms.Label()
        Me.seconde10 = New System.Windows.Forms.Label()
        Me.minuut1 = New System.Windows.Forms.Label()
        Me.punt2 = New System.Windows.Forms.Label()
        Me.minuut10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tijdsec1 = New System.Windows.Forms.Label()
        Me.tijdsec10 = New System.Windows.Forms.Label()
        Me.tijdmin1 = New System.Windows.Forms.Label()
        Me.punt1 = New System.Windows.Forms.Label()
        Me.tijdmin10 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.btStart = New System.Windows.Forms.Button()
        Me.btStijgend = New System.Windows.Forms.Button()
        Me.btDalend = New System.Windows.Forms.Button()
        Me.btVerder = New System.Windows.Forms.Button()
        Me.btPauze = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbTel1 = New System.Windows.Forms.Label()
        Me.lbTel = New System.Windows.Forms.Label()
        Me.tijd0 = New System.Windows.Forms.Label()
        Me.tTijd = New System.Windows.Forms.Timer(Me.components)
        Me.tChronoSec1 = New System.Windows.Forms.Timer(Me.components)
        Me.tChronoSec2 = New System.Windows.Forms.Timer(Me.components)
        Me.tChronoSec3 = New System.Windows.Forms.Timer(Me.components)
        Me.tChronoSec4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.lijstgroep = New System.Windows.Forms.Panel()
        Me.lijst7 = New System.Windows.Forms.Label()
        Me.lijst1 = New System.Windows.Forms.Label()
        Me.lijst3 = New System.Windows.Forms.Label()
        Me.lijst10 = New System.Windows.Forms.Label()
        Me.lijst2 = New System.Windows.Forms.Label()
        Me.lijst9 = New System.Windows.Forms.Label()
        Me.lijst4 = New System.Windows.Forms.Label()
        Me.lijst12 = New System.Windows.Forms.Label()
        Me.lijst5 = New System.Windows.Forms.Label()
        Me.lijst11 = New System.Windows.Forms.Label()
        Me.lijst6 = New System.Windows.Forms.Label()
        Me.lijst8 = New System.Windows.Forms.Label()
        Me.Timer1100 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.lijstgroep.SuspendLayout()
        Me.SuspendLayout()
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 0)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(75, 23)
        Me.audio.TabIndex = 0
        Me.audio.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.seconde1)
        Me.Panel2.Controls.Add(Me.seconde10)
        Me.Panel2.Controls.Add(Me.minuut1)
        Me.Panel2.Controls.Add(Me.punt2)
        Me.Panel2.Controls.Add(Me.minuut10)
        Me.Panel2.Location = New System.Drawing.Point(10, 208)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 82)
        Me.Panel2.TabIndex = 2358
        '
        'seconde1
        '
        Me.seconde1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.seconde1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.seconde1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seconde1.ForeColor = System.Drawing.Color.Violet
        Me.seconde1.Location = New System.Drawing.Point(187, 5)
        Me.seconde1.Name = "seconde1"
        Me.seconde1.Size = New System.Drawing.Size(48, 72)
        Me.seconde1.TabIndex = 16
        Me.seconde1.Text = "0"
        Me.seconde1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'seconde10
        '
        Me.seconde10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.seconde10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.seconde10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seconde10.ForeColor = System.Drawing.Color.Violet
        Me.seconde10.Location = New System.Drawing.Point(139, 5)
        Me.seconde10.Name = "seconde10"
        Me.seconde10.Size = New System.Drawing.Size(48, 72)
        Me.seconde10.TabIndex = 12
        Me.seconde10.Text = "0"
        Me.seconde10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'minuut1
        '
        Me.minuut1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.minuut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.minuut1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minuut1.ForeColor = System.Drawing.Color.Black
        Me.minuut1.Location = New System.Drawing.Point(52, 5)
        Me.minuut1.Name = "minuut1"
        Me.minuut1.Size = New System.Drawing.Size(48, 72)
        Me.minuut1.TabIndex = 13
        Me.minuut1.Text = "0"
        Me.minuut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'punt2
        '
        Me.punt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.punt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.punt2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punt2.ForeColor = System.Drawing.Color.Blue
        Me.punt2.Location = New System.Drawing.Point(100, 5)
        Me.punt2.Name = "punt2"
        Me.punt2.Size = New System.Drawing.Size(60, 72)
        Me.punt2.TabIndex = 14
        Me.punt2.Text = "."
        Me.punt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'minuut10
        '
        Me.minuut10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.minuut10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.minuut10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minuut10.ForeColor = System.Drawing.Color.Black
        Me.minuut10.Location = New System.Drawing.Point(4, 5)
        Me.minuut10.Name = "minuut10"
        Me.minuut10.Size = New System.Drawing.Size(48, 72)
        Me.minuut10.TabIndex = 15
        Me.minuut10.Text = "0"
        Me.minuut10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.tijdsec1)
        Me.Panel1.Controls.Add(Me.tijdsec10)
        Me.Panel1.Controls.Add(Me.tijdmin1)
        Me.Panel1.Controls.Add(Me.punt1)
        Me.Panel1.Controls.Add(Me.tijdmin10)
        Me.Panel1.Location = New System.Drawing.Point(10, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 82)
        Me.Panel1.TabIndex = 2357
        '
        'tijdsec1
        '
        Me.tijdsec1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tijdsec1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tijdsec1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tijdsec1.ForeColor = System.Drawing.Color.Red
        Me.tijdsec1.Location = New System.Drawing.Point(187, 5)
        Me.tijdsec1.Name = "tijdsec1"
        Me.tijdsec1.Size = New System.Drawing.Size(48, 72)
        Me.tijdsec1.TabIndex = 21
        Me.tijdsec1.Text = "0"
        Me.tijdsec1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tijdsec10
        '
        Me.tijdsec10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tijdsec10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tijdsec10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tijdsec10.ForeColor = System.Drawing.Color.Red
        Me.tijdsec10.Location = New System.Drawing.Point(139, 5)
        Me.tijdsec10.Name = "tijdsec10"
        Me.tijdsec10.Size = New System.Drawing.Size(48, 72)
        Me.tijdsec10.TabIndex = 17
        Me.tijdsec10.Text = "0"
        Me.tijdsec10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tijdmin1
        '
        Me.tijdmin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tijdmin1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tijdmin1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tijdmin1.ForeColor = System.Drawing.Color.Blue
        Me.tijdmin1.Location = New System.Drawing.Point(53, 5)
        Me.tijdmin1.Name = "tijdmin1"
        Me.tijdmin1.Size = New System.Drawing.Size(48, 72)
        Me.tijdmin1.TabIndex = 18
        Me.tijdmin1.Text = "0"
        Me.tijdmin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'punt1
        '
        Me.punt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.punt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.punt1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punt1.ForeColor = System.Drawing.Color.Black
        Me.punt1.Location = New System.Drawing.Point(101, 5)
        Me.punt1.Name = "punt1"
        Me.punt1.Size = New System.Drawing.Size(60, 72)
        Me.punt1.TabIndex = 19
        Me.punt1.Text = "."
        Me.punt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tijdmin10
        '
        Me.tijdmin10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tijdmin10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tijdmin10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tijdmin10.ForeColor = System.Drawing.Color.Blue
        Me.tijdmin10.Location = New System.Drawing.Point(5, 5)
        Me.tijdmin10.Name = "tijdmin10"
        Me.tijdmin10.Size = New System.Drawing.Size(48, 72)
        Me.tijdmin10.TabIndex = 20
        Me.tijdmin10.Text = "0"
        Me.tijdmin10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btStop.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(277, 210)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(199, 80)
        Me.btStop.TabIndex = 2360
        Me.btStop.Text = "Stop"
        Me.btStop.UseVisualStyleBackColor = False
        Me.btStop.Visible = False
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btStart.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStart.Location = New System.Drawing.Point(277, 112)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(199, 80)
        Me.btStart.TabIndex = 2359
        Me.btStart.Text = "Start"
        Me.btStart.UseVisualStyleBackColor = False
        Me.btStart.Visible = False
        '
        'btStijgend
        '
        Me.btStijgend.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btStijgend.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStijgend.Location = New System.Drawing.Point(277, 111)
        Me.btStijgend.Name = "btStijgend"
        Me.btStijgend.Size = New System.Drawing.Size(199, 80)
        Me.btStijgend.TabIndex = 2364
        Me.btStijgend.Text = "Stijgend"
        Me.btStijgend.UseVisualStyleBackColor = False
        '
        'btDalend
        '
        Me.btDalend.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btDalend.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDalend.Location = New System.Drawing.Point(277, 211)
        Me.btDalend.Name = "btDalend"
        Me.btDalend.Size = New System.Drawing.Size(199, 80)
        Me.btDalend.TabIndex = 2363
        Me.btDalend.Text = "Dalend"
        Me.btDalend.UseVisualStyleBackColor = False
        '
        'btVerder
        '
        Me.btVerder.AutoSize = True
        Me.btVerder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerder.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerder.Location = New System.Drawing.Point(503, 211)
        Me.btVerder.Name = "btVerder"
        Me.btVerder.Size = New System.Drawing.Size(180, 80)
        Me.btVerder.TabIndex = 2362
        Me.btVerder.Text = "Verder"
        Me.btVerder.UseVisualStyleBackColor = False
        '
        'btPauze
        '
        Me.btPauze.AutoSize = True
        Me.btPauze.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPauze.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPauze.Location = New System.Drawing.Point(503, 111)
        Me.btPauze.Name = "btPauze"
        Me.btPauze.Size = New System.Drawing.Size(180, 80)
        Me.btPauze.TabIndex = 2361
        Me.btPauze.Text = "Pauze"
        Me.btPauze.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.lbTel1)
        Me.Panel3.Controls.Add(Me.lbTel)
        Me.Panel3.Controls.Add(Me.tijd0)
        Me.Panel3.Location = New System.Drawing.Point(9, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(675, 80)
        Me.Panel3.TabIndex = 2365
        '
        'lbTel1
        '
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbTel1.Location = New System.Drawing.Point(169, 12)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(42, 23)
        Me.lbTel1.TabIndex = 2359
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        '
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbTel.Location = New System.Drawing.Point(125, 12)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(42, 23)
        Me.lbTel.TabIndex = 2358
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
        '
        'tijd0
        '
        Me.tijd0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tijd0.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tijd0.ForeColor = System.Drawing.Color.Blue
        Me.tijd0.Location = New System.Drawing.Point(5, 5)
        Me.tijd0.Name = "tijd0"
        Me.tijd0.Size = New System.Drawing.Size(665, 70)
        Me.tijd0.TabIndex = 2357
        Me.tijd0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tTijd
        '
        Me.tTijd.Interval = 1000
        '
        'tChronoSec1
        '
        Me.tChronoSec1.Interval = 1000
        '
        'tChronoSec2
        '
        Me.tChronoSec2.Interval = 1000
        '
        'tChronoSec3
        '
        Me.tChronoSec3.Interval = 1000
        '
        'tChronoSec4
        '
        Me.tChronoSec4.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Enabled = True
        Me.Timer10.Interval = 10
        '
        'lijstgroep
        '
        Me.lijstgroep.Controls.Add(Me.lijst7)
        Me.lijstgroep.Controls.Add(Me.lijst1)
        Me.lijstgroep.Controls.Add(Me.lijst3)
        Me.lijstgroep.Controls.Add(Me.lijst10)
        Me.lijstgroep.Controls.Add(Me.lijst2)
        Me.lijstgroep.Controls.Add(Me.lijst9)
        Me.lijstgroep.Controls.Add(Me.lijst4)
        Me.lijstgroep.Controls.Add(Me.lijst12)
        Me.lijstgroep.Controls.Add(Me.lijst5)
        Me.lijstgroep.Controls.Add(Me.lijst11)
        Me.lijstgroep.Controls.Add(Me.lijst6)
        Me.lijstgroep.Controls.Add(Me.lijst8)
        Me.lijstgroep.Location = New System.Drawing.Point(3, 13)
        Me.lijstgroep.Name = "lijstgroep"
        Me.lijstgroep.Size = New System.Drawing.Size(689, 290)
        Me.lijstgroep.TabIndex = 2366
        Me.lijstgroep.Visible = False
        '
        'lijst7
        '
        Me.lijst7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst7.ForeColor = System.Drawing.Color.Blue
        Me.lijst7.Location = New System.Drawing.Point(350, 8)
        Me.lijst7.Name = "lijst7"
        Me.lijst7.Size = New System.Drawing.Size(330, 43)
        Me.lijst7.TabIndex = 2346
        Me.lijst7.Text = "3.30 min."
        Me.lijst7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst1
        '
        Me.lijst1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst1.ForeColor = System.Drawing.Color.Blue
        Me.lijst1.Location = New System.Drawing.Point(10, 8)
        Me.lijst1.Name = "lijst1"
        Me.lijst1.Size = New System.Drawing.Size(330, 43)
        Me.lijst1.TabIndex = 2341
        Me.lijst1.Text = "0.30 min."
        Me.lijst1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst3
        '
        Me.lijst3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst3.ForeColor = System.Drawing.Color.Blue
        Me.lijst3.Location = New System.Drawing.Point(10, 102)
        Me.lijst3.Name = "lijst3"
        Me.lijst3.Size = New System.Drawing.Size(330, 43)
        Me.lijst3.TabIndex = 2342
        Me.lijst3.Text = "1.30 min."
        Me.lijst3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst10
        '
        Me.lijst10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst10.ForeColor = System.Drawing.Color.Blue
        Me.lijst10.Location = New System.Drawing.Point(350, 148)
        Me.lijst10.Name = "lijst10"
        Me.lijst10.Size = New System.Drawing.Size(330, 43)
        Me.lijst10.TabIndex = 2352
        Me.lijst10.Text = "5.00 min."
        Me.lijst10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst2
        '
        Me.lijst2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst2.ForeColor = System.Drawing.Color.Blue
        Me.lijst2.Location = New System.Drawing.Point(10, 55)
        Me.lijst2.Name = "lijst2"
        Me.lijst2.Size = New System.Drawing.Size(330, 43)
        Me.lijst2.TabIndex = 2343
        Me.lijst2.Text = "1.00 min."
        Me.lijst2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst9
        '
        Me.lijst9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst9.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst9.ForeColor = System.Drawing.Color.Blue
        Me.lijst9.Location = New System.Drawing.Point(350, 102)
        Me.lijst9.Name = "lijst9"
        Me.lijst9.Size = New System.Drawing.Size(330, 43)
        Me.lijst9.TabIndex = 2351
        Me.lijst9.Text = "4.30 min."
        Me.lijst9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst4
        '
        Me.lijst4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst4.ForeColor = System.Drawing.Color.Blue
        Me.lijst4.Location = New System.Drawing.Point(10, 148)
        Me.lijst4.Name = "lijst4"
        Me.lijst4.Size = New System.Drawing.Size(330, 43)
        Me.lijst4.TabIndex = 2344
        Me.lijst4.Text = "2.00 min."
        Me.lijst4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst12
        '
        Me.lijst12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst12.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst12.ForeColor = System.Drawing.Color.Blue
        Me.lijst12.Location = New System.Drawing.Point(350, 240)
        Me.lijst12.Name = "lijst12"
        Me.lijst12.Size = New System.Drawing.Size(330, 43)
        Me.lijst12.TabIndex = 2350
        Me.lijst12.Text = "6.00 min."
        Me.lijst12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst5
        '
        Me.lijst5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst5.ForeColor = System.Drawing.Color.Blue
        Me.lijst5.Location = New System.Drawing.Point(11, 194)
        Me.lijst5.Name = "lijst5"
        Me.lijst5.Size = New System.Drawing.Size(330, 43)
        Me.lijst5.TabIndex = 2345
        Me.lijst5.Text = "2.30 min."
        Me.lijst5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst11
        '
        Me.lijst11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst11.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst11.ForeColor = System.Drawing.Color.Blue
        Me.lijst11.Location = New System.Drawing.Point(350, 194)
        Me.lijst11.Name = "lijst11"
        Me.lijst11.Size = New System.Drawing.Size(330, 43)
        Me.lijst11.TabIndex = 2349
        Me.lijst11.Text = "5.30 min."
        Me.lijst11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst6
        '
        Me.lijst6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst6.ForeColor = System.Drawing.Color.Blue
        Me.lijst6.Location = New System.Drawing.Point(10, 240)
        Me.lijst6.Name = "lijst6"
        Me.lijst6.Size = New System.Drawing.Size(330, 43)
        Me.lijst6.TabIndex = 2347
        Me.lijst6.Text = "3.00 min."
        Me.lijst6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijst8
        '
        Me.lijst8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lijst8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lijst8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lijst8.ForeColor = System.Drawing.Color.Blue
        Me.lijst8.Location = New System.Drawing.Point(350, 55)
        Me.lijst8.Name = "lijst8"
        Me.lijst8.Size = New System.Drawing.Size(330, 43)
        Me.lijst8.TabIndex = 2348
        Me.lijst8.Text = "4.00 min."
        Me.lijst8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1100
        '
        Me.Timer1100.Interval = 1100
        '
        'chrono_gr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(697, 302)
        Me.Controls.Add(Me.lijstgroep)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btStijgend)
        Me.Controls.Add(Me.btDalend)
        Me.Controls.Add(Me.btVerder)
        Me.Controls.Add(Me.btPauze)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.audio)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "chrono_gr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datum,  tijd  en  chronometer"
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.lijstgroep.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
