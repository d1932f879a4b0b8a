Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button4 As Button
    Friend WithEvents btnConnect As Button
    Friend WithEvents btnDisconnect As System.Windows.Forms.Button
    Friend WithEvents btn_PI13 As System.Windows.Forms.Button
    Friend WithEvents btn_PI12 As System.Windows.Forms.Button
    Friend WithEvents btn_PI11 As System.Windows.Forms.Button
    Friend WithEvents btn_PI10 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_PB13 As System.Windows.Forms.Button
    Friend WithEvents btn_PB10 As System.Windows.Forms.Button
    Friend WithEvents btn_PH7 As System.Windows.Forms.Button
    Friend WithEvents btn_PB11 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_PD21 As System.Windows.Forms.Button
    Friend WithEvents btn_PD23 As System.Windows.Forms.Button
    Friend WithEvents btn_PD26 As System.Windows.Forms.Button
    Friend WithEvents btn_PD25 As System.Windows.Forms.Button
    Friend WithEvents btn_PD20 As System.Windows.Forms.Button
    Friend WithEvents btn_PD22 As System.Windows.Forms.Button
    Friend WithEvents btn_PD27 As System.Windows.Forms.Button
    Friend WithEvents btn_PD24 As System.Windows.Forms.Button
    Friend WithEvents btn_PB2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btn_PD13 As System.Windows.Forms.Button
    Friend WithEvents btn_PD15 As System.Windows.Forms.Button
    Friend WithEvents btn_PD16 As System.Windows.Forms.Button
    Friend WithEvents btn_PD18 As System.Windows.Forms.Button
    Friend WithEvents btn_PD14 As System.Windows.Forms.Button
    Friend WithEvents btn_PD17 As System.Windows.Forms.Button
    Friend WithEvents btn_PD19 As System.Windows.Forms.Button
    Friend WithEvents btn_PD12 As System.Windows.Forms.Button
    Friend WithEvents btn_PD2 As System.Windows.Forms.Button
    Friend WithEvents btn_PD4 As System.Windows.Forms.Button
    Friend WithEvents btn_PD6 As System.Windows.Forms.Button
    Friend WithEvents btn_PD0 As System.Windows.Forms.Button
    Friend WithEvents btn_PD9 As System.Windows.Forms.Button
    Friend WithEvents btn_PD11 As System.Windows.Forms.Button
    Friend WithEvents btn_PD1 As System.Windows.Forms.Button
    Friend WithEvents btn_PD3 As System.Windows.Forms.Button
    Friend WithEvents btn_PD5 As System.Windows.Forms.Button
    Friend WithEvents btn_PD7 As System.Windows.Forms.Button
    Friend WithEvents btn_PD8 As System.Windows.Forms.Button
    Friend WithEvents btn_PD10 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txt_Live = New System.Windows.Forms.Label()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btn_PB2 = New System.Windows.Forms.Button()
        Me.btn_PB10 = New System.Windows.Forms.Button()
        Me.btn_PB11 = New System.Windows.Forms.Button()
        Me.btn_PB13 = New System.Windows.Forms.Button()
        Me.btn_PB18 = New System.Windows.Forms.Button()
        Me.btn_PB19 = New System.Windows.Forms.Button()
        Me.btn_PD0 = New System.Windows.Forms.Button()
        Me.btn_PD1 = New System.Windows.Forms.Button()
        Me.btn_PD2 = New System.Windows.Forms.Button()
        Me.btn_PD3 = New System.Windows.Forms.Button()
        Me.btn_PD4 = New System.Windows.Forms.Button()
        Me.btn_PD5 = New System.Windows.Forms.Button()
        Me.btn_PD6 = New System.Windows.Forms.Button()
        Me.btn_PD7 = New System.Windows.Forms.Button()
        Me.btn_PD8 = New System.Windows.Forms.Button()
        Me.btn_PD9 = New System.Windows.Forms.Button()
        Me.btn_PD10 = New System.Windows.Forms.Button()
        Me.btn_PD11 = New System.Windows.Forms.Button()
        Me.btn_PD12 = New System.Windows.Forms.Button()
        Me.btn_PD13 = New System.Windows.Forms.Button()
        Me.btn_PD14 = New System.Windows.Forms.Button()
        Me.btn_PD15 = New System.Windows.Forms.Button()
        Me.btn_PD16 = New System.Windows.Forms.Button()
        Me.btn_PD17 = New System.Windows.Forms.Button()
        Me.btn_PD18 = New System.Windows.Forms.Button()
        Me.btn_PD19 = New System.Windows.Forms.Button()
        Me.btn_PD20 = New System.Windows.Forms.Button()
        Me.btn_PD21 = New System.Windows.Forms.Button()
        Me.btn_PD22 = New System.Windows.Forms.Button()
        Me.btn_PD23 = New System.Windows.Forms.Button()
        Me.btn_PD24 = New System.Windows.Forms.Button()
        Me.btn_PD25 = New System.Windows.Forms.Button()
        Me.btn_PD26 = New System.Windows.Forms.Button()
        Me.btn_PD27 = New System.Windows.Forms.Button()
        Me.btn_PE4 = New System.Windows.Forms.Button()
        Me.btn_PE5 = New System.Windows.Forms.Button()
        Me.btn_PE6 = New System.Windows.Forms.Button()
        Me.btn_PE7 = New System.Windows.Forms.Button()
        Me.btn_PE8 = New System.Windows.Forms.Button()
        Me.btn_PE9 = New System.Windows.Forms.Button()
        Me.btn_PE10 = New System.Windows.Forms.Button()
        Me.btn_PE11 = New System.Windows.Forms.Button()
        Me.btn_PG0 = New System.Windows.Forms.Button()
        Me.btn_PG1 = New System.Windows.Forms.Button()
        Me.btn_PG2 = New System.Windows.Forms.Button()
        Me.btn_PG3 = New System.Windows.Forms.Button()
        Me.btn_PG4 = New System.Windows.Forms.Button()
        Me.btn_PG5 = New System.Windows.Forms.Button()
        Me.btn_PG6 = New System.Windows.Forms.Button()
        Me.btn_PG7 = New System.Windows.Forms.Button()
        Me.btn_PG8 = New System.Windows.Forms.Button()
        Me.btn_PG9 = New System.Windows.Forms.Button()
        Me.btn_PG10 = New System.Windows.Forms.Button()
        Me.btn_PG11 = New System.Windows.Forms.Button()
        Me.btn_PH7 = New System.Windows.Forms.Button()
        Me.btn_PH14 = New System.Windows.Forms.Button()
        Me.btn_PH15 = New System.Windows.Forms.Button()
        Me.btn_PI4 = New System.Windows.Forms.Button()
        Me.btn_PI5 = New System.Windows.Forms.Button()
        Me.btn_PI6 = New System.Windows.Forms.Button()
        Me.btn_PI7 = New System.Windows.Forms.Button()
        Me.btn_PI8 = New System.Windows.Forms.Button()
        Me.btn_PI9 = New System.Windows.Forms.Button()
        Me.btn_PI10 = New System.Windows.Forms.Button()
        Me.btn_PI11 = New System.Windows.Forms.Button()
        Me.btn_PI12 = New System.Windows.Forms.Button()
        Me.btn_PI13 = New System.Windows.Forms.Button()
        Me.Life = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.CubieIO.My.Resources.Resources.cubieboard22
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 240)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'txt_Live
        '
        Me.txt_Live.AutoSize = True
        Me.txt_Live.Location = New System.Drawing.Point(12, 264)
        Me.txt_Live.Name = "txt_Live"
        Me.txt_Live.Size = New System.Drawing.Size(47, 13)
        Me.txt_Live.TabIndex = 1
        Me.txt_Live.Text = "txt_Live"
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(12, 288)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "Connect"
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Location = New System.Drawing.Point(93, 288)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(75, 23)
        Me.btnDisconnect.TabIndex = 3
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(174, 288)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Button4"
        '
        'btn_PB2
        '
        Me.btn_PB2.Enabled = False
        Me.btn_PB2.Location = New System.Drawing.Point(344, 12)
        Me.btn_PB2.Name = "btn_PB2"
        Me.btn_PB2.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB2.TabIndex = 5
        Me.btn_PB2.Text = "PB2 ON"
        '
        'btn_PB10
        '
        Me.btn_PB10.Enabled = False
        Me.btn_PB10.Location = New System.Drawing.Point(425, 12)
        Me.btn_PB10.Name = "btn_PB10"
        Me.btn_PB10.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB10.TabIndex = 6
        Me.btn_PB10.Text = "PB10 ON"
        '
        'btn_PB11
        '
        Me.btn_PB11.Enabled = False
        Me.btn_PB11.Location = New System.Drawing.Point(506, 12)
        Me.btn_PB11.Name = "btn_PB11"
        Me.btn_PB11.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB11.TabIndex = 7
        Me.btn_PB11.Text = "PB11 ON"
        '
        'btn_PB13
        '
        Me.btn_PB13.Enabled = False
        Me.btn_PB13.Location = New System.Drawing.Point(587, 12)
        Me.btn_PB13.Name = "btn_PB13"
        Me.btn_PB13.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB13.TabIndex = 8
        Me.btn_PB13.Text = "PB13 ON"
        '
        'btn_PB18
        '
        Me.btn_PB18.Enabled = False
        Me.btn_PB18.Location = New System.Drawing.Point(668, 12)
        Me.btn_PB18.Name = "btn_PB18"
        Me.btn_PB18.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB18.TabIndex = 9
        Me.btn_PB18.Text = "PB18 ON"
        '
        'btn_PB19
        '
        Me.btn_PB19.Enabled = False
        Me.btn_PB19.Location = New System.Drawing.Point(749, 12)
        Me.btn_PB19.Name = "btn_PB19"
        Me.btn_PB19.Size = New System.Drawing.Size(75, 23)
        Me.btn_PB19.TabIndex = 10
        Me.btn_PB19.Text = "PB19 ON"
        '
        'btn_PD0
        '
        Me.btn_PD0.Enabled = False
        Me.btn_PD0.Location = New System.Drawing.Point(830, 12)
        Me.btn_PD0.Name = "btn_PD0"
        Me.btn_PD0.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD0.TabIndex = 11
        Me.btn_PD0.Text = "PD0 ON"
        '
        'btn_PD1
        '
        Me.btn_PD1.Enabled = False
        Me.btn_PD1.Location = New System.Drawing.Point(911, 12)
        Me.btn_PD1.Name = "btn_PD1"
        Me.btn_PD1.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD1.TabIndex = 12
        Me.btn_PD1.Text = "PD1 ON"
        '
        'btn_PD2
        '
        Me.btn_PD2.Enabled = False
        Me.btn_PD2.Location = New System.Drawing.Point(344, 41)
        Me.btn_PD2.Name = "btn_PD2"
        Me.btn_PD2.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD2.TabIndex = 13
        Me.btn_PD2.Text = "PD2 ON"
        '
        'btn_PD3
        '
        Me.btn_PD3.Enabled = False
        Me.btn_PD3.Location = New System.Drawing.Point(425, 41)
        Me.btn_PD3.Name = "btn_PD3"
        Me.btn_PD3.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD3.TabIndex = 14
        Me.btn_PD3.Text = "PD3 ON"
        '
        'btn_PD4
        '
        Me.btn_PD4.Enabled = False
        Me.btn_PD4.Location = New System.Drawing.Point(506, 41)
        Me.btn_PD4.Name = "btn_PD4"
        Me.btn_PD4.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD4.TabIndex = 15
        Me.btn_PD4.Text = "PD4 ON"
        '
        'btn_PD5
        '
        Me.btn_PD5.Enabled = False
        Me.btn_PD5.Location = New System.Drawing.Point(587, 41)
        Me.btn_PD5.Name = "btn_PD5"
        Me.btn_PD5.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD5.TabIndex = 16
        Me.btn_PD5.Text = "PD5 ON"
        '
        'btn_PD6
        '
        Me.btn_PD6.Enabled = False
        Me.btn_PD6.Location = New System.Drawing.Point(668, 41)
        Me.btn_PD6.Name = "btn_PD6"
        Me.btn_PD6.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD6.TabIndex = 17
        Me.btn_PD6.Text = "PD6 ON"
        '
        'btn_PD7
        '
        Me.btn_PD7.Enabled = False
        Me.btn_PD7.Location = New System.Drawing.Point(749, 41)
        Me.btn_PD7.Name = "btn_PD7"
        Me.btn_PD7.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD7.TabIndex = 18
        Me.btn_PD7.Text = "PD7 ON"
        '
        'btn_PD8
        '
        Me.btn_PD8.Enabled = False
        Me.btn_PD8.Location = New System.Drawing.Point(830, 41)
        Me.btn_PD8.Name = "btn_PD8"
        Me.btn_PD8.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD8.TabIndex = 19
        Me.btn_PD8.Text = "PD8 ON"
        '
        'btn_PD9
        '
        Me.btn_PD9.Enabled = False
        Me.btn_PD9.Location = New System.Drawing.Point(911, 41)
        Me.btn_PD9.Name = "btn_PD9"
        Me.btn_PD9.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD9.TabIndex = 20
        Me.btn_PD9.Text = "PD9 ON"
        '
        'btn_PD10
        '
        Me.btn_PD10.Enabled = False
        Me.btn_PD10.Location = New System.Drawing.Point(344, 70)
        Me.btn_PD10.Name = "btn_PD10"
        Me.btn_PD10.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD10.TabIndex = 21
        Me.btn_PD10.Text = "PD10 ON"
        '
        'btn_PD11
        '
        Me.btn_PD11.Enabled = False
        Me.btn_PD11.Location = New System.Drawing.Point(425, 70)
        Me.btn_PD11.Name = "btn_PD11"
        Me.btn_PD11.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD11.TabIndex = 22
        Me.btn_PD11.Text = "PD11 ON"
        '
        'btn_PD12
        '
        Me.btn_PD12.Enabled = False
        Me.btn_PD12.Location = New System.Drawing.Point(506, 70)
        Me.btn_PD12.Name = "btn_PD12"
        Me.btn_PD12.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD12.TabIndex = 23
        Me.btn_PD12.Text = "PD12 ON"
        '
        'btn_PD13
        '
        Me.btn_PD13.Enabled = False
        Me.btn_PD13.Location = New System.Drawing.Point(587, 70)
        Me.btn_PD13.Name = "btn_PD13"
        Me.btn_PD13.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD13.TabIndex = 24
        Me.btn_PD13.Text = "PD13 ON"
        '
        'btn_PD14
        '
        Me.btn_PD14.Enabled = False
        Me.btn_PD14.Location = New System.Drawing.Point(668, 70)
        Me.btn_PD14.Name = "btn_PD14"
        Me.btn_PD14.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD14.TabIndex = 25
        Me.btn_PD14.Text = "PD14 ON"
        '
        'btn_PD15
        '
        Me.btn_PD15.Enabled = False
        Me.btn_PD15.Location = New System.Drawing.Point(749, 70)
        Me.btn_PD15.Name = "btn_PD15"
        Me.btn_PD15.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD15.TabIndex = 26
        Me.btn_PD15.Text = "PD15 ON"
        '
        'btn_PD16
        '
        Me.btn_PD16.Enabled = False
        Me.btn_PD16.Location = New System.Drawing.Point(830, 70)
        Me.btn_PD16.Name = "btn_PD16"
        Me.btn_PD16.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD16.TabIndex = 27
        Me.btn_PD16.Text = "PD16 ON"
        '
        'btn_PD17
        '
        Me.btn_PD17.Enabled = False
        Me.btn_PD17.Location = New System.Drawing.Point(911, 70)
        Me.btn_PD17.Name = "btn_PD17"
        Me.btn_PD17.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD17.TabIndex = 28
        Me.btn_PD17.Text = "PD17 ON"
        '
        'btn_PD18
        '
        Me.btn_PD18.Enabled = False
        Me.btn_PD18.Location = New System.Drawing.Point(344, 99)
        Me.btn_PD18.Name = "btn_PD18"
        Me.btn_PD18.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD18.TabIndex = 29
        Me.btn_PD18.Text = "PD18 ON"
        '
        'btn_PD19
        '
        Me.btn_PD19.Enabled = False
        Me.btn_PD19.Location = New System.Drawing.Point(425, 99)
        Me.btn_PD19.Name = "btn_PD19"
        Me.btn_PD19.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD19.TabIndex = 30
        Me.btn_PD19.Text = "PD19 ON"
        '
        'btn_PD20
        '
        Me.btn_PD20.Enabled = False
        Me.btn_PD20.Location = New System.Drawing.Point(506, 99)
        Me.btn_PD20.Name = "btn_PD20"
        Me.btn_PD20.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD20.TabIndex = 31
        Me.btn_PD20.Text = "PD20 ON"
        '
        'btn_PD21
        '
        Me.btn_PD21.Enabled = False
        Me.btn_PD21.Location = New System.Drawing.Point(587, 99)
        Me.btn_PD21.Name = "btn_PD21"
        Me.btn_PD21.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD21.TabIndex = 32
        Me.btn_PD21.Text = "PD21 ON"
        '
        'btn_PD22
        '
        Me.btn_PD22.Enabled = False
        Me.btn_PD22.Location = New System.Drawing.Point(668, 99)
        Me.btn_PD22.Name = "btn_PD22"
        Me.btn_PD22.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD22.TabIndex = 33
        Me.btn_PD22.Text = "PD22 ON"
        '
        'btn_PD23
        '
        Me.btn_PD23.Enabled = False
        Me.btn_PD23.Location = New System.Drawing.Point(749, 99)
        Me.btn_PD23.Name = "btn_PD23"
        Me.btn_PD23.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD23.TabIndex = 34
        Me.btn_PD23.Text = "PD23 ON"
        '
        'btn_PD24
        '
        Me.btn_PD24.Enabled = False
        Me.btn_PD24.Location = New System.Drawing.Point(830, 99)
        Me.btn_PD24.Name = "btn_PD24"
        Me.btn_PD24.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD24.TabIndex = 35
        Me.btn_PD24.Text = "PD24 ON"
        '
        'btn_PD25
        '
        Me.btn_PD25.Enabled = False
        Me.btn_PD25.Location = New System.Drawing.Point(911, 99)
        Me.btn_PD25.Name = "btn_PD25"
        Me.btn_PD25.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD25.TabIndex = 36
        Me.btn_PD25.Text = "PD25 ON"
        '
        'btn_PD26
        '
        Me.btn_PD26.Enabled = False
        Me.btn_PD26.Location = New System.Drawing.Point(344, 128)
        Me.btn_PD26.Name = "btn_PD26"
        Me.btn_PD26.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD26.TabIndex = 37
        Me.btn_PD26.Text = "PD26 ON"
        '
        'btn_PD27
        '
        Me.btn_PD27.Enabled = False
        Me.btn_PD27.Location = New System.Drawing.Point(425, 128)
        Me.btn_PD27.Name = "btn_PD27"
        Me.btn_PD27.Size = New System.Drawing.Size(75, 23)
        Me.btn_PD27.TabIndex = 38
        Me.btn_PD27.Text = "PD27 ON"
        '
        'btn_PE4
        '
        Me.btn_PE4.Enabled = False
        Me.btn_PE4.Location = New System.Drawing.Point(506, 128)
        Me.btn_PE4.Name = "btn_PE4"
        Me.btn_PE4.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE4.TabIndex = 39
        Me.btn_PE4.Text = "PE4 ON"
        '
        'btn_PE5
        '
        Me.btn_PE5.Enabled = False
        Me.btn_PE5.Location = New System.Drawing.Point(587, 128)
        Me.btn_PE5.Name = "btn_PE5"
        Me.btn_PE5.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE5.TabIndex = 40
        Me.btn_PE5.Text = "PE5 ON"
        '
        'btn_PE6
        '
        Me.btn_PE6.Enabled = False
        Me.btn_PE6.Location = New System.Drawing.Point(668, 128)
        Me.btn_PE6.Name = "btn_PE6"
        Me.btn_PE6.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE6.TabIndex = 41
        Me.btn_PE6.Text = "PE6 ON"
        '
        'btn_PE7
        '
        Me.btn_PE7.Enabled = False
        Me.btn_PE7.Location = New System.Drawing.Point(749, 128)
        Me.btn_PE7.Name = "btn_PE7"
        Me.btn_PE7.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE7.TabIndex = 42
        Me.btn_PE7.Text = "PE7 ON"
        '
        'btn_PE8
        '
        Me.btn_PE8.Enabled = False
        Me.btn_PE8.Location = New System.Drawing.Point(830, 128)
        Me.btn_PE8.Name = "btn_PE8"
        Me.btn_PE8.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE8.TabIndex = 43
        Me.btn_PE8.Text = "PE8 ON"
        '
        'btn_PE9
        '
        Me.btn_PE9.Enabled = False
        Me.btn_PE9.Location = New System.Drawing.Point(911, 128)
        Me.btn_PE9.Name = "btn_PE9"
        Me.btn_PE9.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE9.TabIndex = 44
        Me.btn_PE9.Text = "PE9 ON"
        '
        'btn_PE10
        '
        Me.btn_PE10.Enabled = False
        Me.btn_PE10.Location = New System.Drawing.Point(344, 157)
        Me.btn_PE10.Name = "btn_PE10"
        Me.btn_PE10.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE10.TabIndex = 45
        Me.btn_PE10.Text = "PE10 ON"
        '
        'btn_PE11
        '
        Me.btn_PE11.Enabled = False
        Me.btn_PE11.Location = New System.Drawing.Point(425, 157)
        Me.btn_PE11.Name = "btn_PE11"
        Me.btn_PE11.Size = New System.Drawing.Size(75, 23)
        Me.btn_PE11.TabIndex = 46
        Me.btn_PE11.Text = "PE11 ON"
        '
        'btn_PG0
        '
        Me.btn_PG0.Enabled = False
        Me.btn_PG0.Location = New System.Drawing.Point(506, 157)
        Me.btn_PG0.Name = "btn_PG0"
        Me.btn_PG0.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG0.TabIndex = 47
        Me.btn_PG0.Text = "PG0 ON"
        '
        'btn_PG1
        '
        Me.btn_PG1.Enabled = False
        Me.btn_PG1.Location = New System.Drawing.Point(587, 157)
        Me.btn_PG1.Name = "btn_PG1"
        Me.btn_PG1.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG1.TabIndex = 48
        Me.btn_PG1.Text = "PG1 ON"
        '
        'btn_PG2
        '
        Me.btn_PG2.Enabled = False
        Me.btn_PG2.Location = New System.Drawing.Point(668, 157)
        Me.btn_PG2.Name = "btn_PG2"
        Me.btn_PG2.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG2.TabIndex = 49
        Me.btn_PG2.Text = "PG2 ON"
        '
        'btn_PG3
        '
        Me.btn_PG3.Enabled = False
        Me.btn_PG3.Location = New System.Drawing.Point(749, 157)
        Me.btn_PG3.Name = "btn_PG3"
        Me.btn_PG3.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG3.TabIndex = 50
        Me.btn_PG3.Text = "PG3 ON"
        '
        'btn_PG4
        '
        Me.btn_PG4.Enabled = False
        Me.btn_PG4.Location = New System.Drawing.Point(830, 157)
        Me.btn_PG4.Name = "btn_PG4"
        Me.btn_PG4.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG4.TabIndex = 51
        Me.btn_PG4.Text = "PG4 ON"
        '
        'btn_PG5
        '
        Me.btn_PG5.Enabled = False
        Me.btn_PG5.Location = New System.Drawing.Point(911, 157)
        Me.btn_PG5.Name = "btn_PG5"
        Me.btn_PG5.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG5.TabIndex = 52
        Me.btn_PG5.Text = "PG5 ON"
        '
        'btn_PG6
        '
        Me.btn_PG6.Enabled = False
        Me.btn_PG6.Location = New System.Drawing.Point(344, 186)
        Me.btn_PG6.Name = "btn_PG6"
        Me.btn_PG6.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG6.TabIndex = 53
        Me.btn_PG6.Text = "PG6 ON"
        '
        'btn_PG7
        '
        Me.btn_PG7.Enabled = False
        Me.btn_PG7.Location = New System.Drawing.Point(425, 186)
        Me.btn_PG7.Name = "btn_PG7"
        Me.btn_PG7.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG7.TabIndex = 54
        Me.btn_PG7.Text = "PG7 ON"
        '
        'btn_PG8
        '
        Me.btn_PG8.Enabled = False
        Me.btn_PG8.Location = New System.Drawing.Point(506, 186)
        Me.btn_PG8.Name = "btn_PG8"
        Me.btn_PG8.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG8.TabIndex = 55
        Me.btn_PG8.Text = "PG8 ON"
        '
        'btn_PG9
        '
        Me.btn_PG9.Enabled = False
        Me.btn_PG9.Location = New System.Drawing.Point(587, 186)
        Me.btn_PG9.Name = "btn_PG9"
        Me.btn_PG9.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG9.TabIndex = 56
        Me.btn_PG9.Text = "PG9 ON"
        '
        'btn_PG10
        '
        Me.btn_PG10.Enabled = False
        Me.btn_PG10.Location = New System.Drawing.Point(668, 186)
        Me.btn_PG10.Name = "btn_PG10"
        Me.btn_PG10.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG10.TabIndex = 57
        Me.btn_PG10.Text = "PG10 ON"
        '
        'btn_PG11
        '
        Me.btn_PG11.Enabled = False
        Me.btn_PG11.Location = New System.Drawing.Point(749, 186)
        Me.btn_PG11.Name = "btn_PG11"
        Me.btn_PG11.Size = New System.Drawing.Size(75, 23)
        Me.btn_PG11.TabIndex = 58
        Me.btn_PG11.Text = "PG11 ON"
        '
        'btn_PH7
        '
        Me.btn_PH7.Enabled = False
        Me.btn_PH7.Location = New System.Drawing.Point(830, 186)
        Me.btn_PH7.Name = "btn_PH7"
        Me.btn_PH7.Size = New System.Drawing.Size(75, 23)
        Me.btn_PH7.TabIndex = 59
        Me.btn_PH7.Text = "PH7 ON"
        '
        'btn_PH14
        '
        Me.btn_PH14.Enabled = False
        Me.btn_PH14.Location = New System.Drawing.Point(911, 186)
        Me.btn_PH14.Name = "btn_PH14"
        Me.btn_PH14.Size = New System.Drawing.Size(75, 23)
        Me.btn_PH14.TabIndex = 60
        Me.btn_PH14.Text = "PH14 ON"
        '
        'btn_PH15
        '
        Me.btn_PH15.Enabled = False
        Me.btn_PH15.Location = New System.Drawing.Point(344, 215)
        Me.btn_PH15.Name = "btn_PH15"
        Me.btn_PH15.Size = New System.Drawing.Size(75, 23)
        Me.btn_PH15.TabIndex = 61
        Me.btn_PH15.Text = "PH15 ON"
        '
        'btn_PI4
        '
        Me.btn_PI4.Enabled = False
        Me.btn_PI4.Location = New System.Drawing.Point(425, 215)
        Me.btn_PI4.Name = "btn_PI4"
        Me.btn_PI4.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI4.TabIndex = 62
        Me.btn_PI4.Text = "PI4 ON"
        '
        'btn_PI5
        '
        Me.btn_PI5.Enabled = False
        Me.btn_PI5.Location = New System.Drawing.Point(506, 215)
        Me.btn_PI5.Name = "btn_PI5"
        Me.btn_PI5.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI5.TabIndex = 63
        Me.btn_PI5.Text = "PI5 ON"
        '
        'btn_PI6
        '
        Me.btn_PI6.Enabled = False
        Me.btn_PI6.Location = New System.Drawing.Point(587, 215)
        Me.btn_PI6.Name = "btn_PI6"
        Me.btn_PI6.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI6.TabIndex = 64
        Me.btn_PI6.Text = "PI6 ON"
        '
        'btn_PI7
        '
        Me.btn_PI7.Enabled = False
        Me.btn_PI7.Location = New System.Drawing.Point(668, 215)
        Me.btn_PI7.Name = "btn_PI7"
        Me.btn_PI7.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI7.TabIndex = 65
        Me.btn_PI7.Text = "PI7 ON"
        '
        'btn_PI8
        '
        Me.btn_PI8.Enabled = False
        Me.btn_PI8.Location = New System.Drawing.Point(749, 215)
        Me.btn_PI8.Name = "btn_PI8"
        Me.btn_PI8.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI8.TabIndex = 66
        Me.btn_PI8.Text = "PI8 ON"
        '
        'btn_PI9
        '
        Me.btn_PI9.Enabled = False
        Me.btn_PI9.Location = New System.Drawing.Point(830, 215)
        Me.btn_PI9.Name = "btn_PI9"
        Me.btn_PI9.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI9.TabIndex = 67
        Me.btn_PI9.Text = "PI9 ON"
        '
        'btn_PI10
        '
        Me.btn_PI10.Enabled = False
        Me.btn_PI10.Location = New System.Drawing.Point(911, 215)
        Me.btn_PI10.Name = "btn_PI10"
        Me.btn_PI10.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI10.TabIndex = 68
        Me.btn_PI10.Text = "PI10 ON"
        '
        'btn_PI11
        '
        Me.btn_PI11.Enabled = False
        Me.btn_PI11.Location = New System.Drawing.Point(344, 244)
        Me.btn_PI11.Name = "btn_PI11"
        Me.btn_PI11.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI11.TabIndex = 69
        Me.btn_PI11.Text = "PI11 ON"
        '
        'btn_PI12
        '
        Me.btn_PI12.Enabled = False
        Me.btn_PI12.Location = New System.Drawing.Point(425, 244)
        Me.btn_PI12.Name = "btn_PI12"
        Me.btn_PI12.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI12.TabIndex = 70
        Me.btn_PI12.Text = "PI12 ON"
        '
        'btn_PI13
        '
        Me.btn_PI13.Enabled = False
        Me.btn_PI13.Location = New System.Drawing.Point(506, 244)
        Me.btn_PI13.Name = "btn_PI13"
        Me.btn_PI13.Size = New System.Drawing.Size(75, 23)
        Me.btn_PI13.TabIndex = 71
        Me.btn_PI13.Text = "PI13 ON"
        '
        'Life
        '
        Me.Life.Enabled = True
        Me.Life.Interval = 1000
        '
        'main
        '
        Me.ClientSize = New System.Drawing.Size(1000, 323)
        Me.Controls.Add(Me.btn_PI13)
        Me.Controls.Add(Me.btn_PI12)
        Me.Controls.Add(Me.btn_PI11)
        Me.Controls.Add(Me.btn_PI10)
        Me.Controls.Add(Me.btn_PI9)
        Me.Controls.Add(Me.btn_PI8)
        Me.Controls.Add(Me.btn_PI7)
        Me.Controls.Add(Me.btn_PI6)
        Me.Controls.Add(Me.btn_PI5)
        Me.Controls.Add(Me.btn_PI4)
        Me.Controls.Add(Me.btn_PH15)
        Me.Controls.Add(Me.btn_PH14)
        Me.Controls.Add(Me.btn_PH7)
        Me.Controls.Add(Me.btn_PG11)
        Me.Controls.Add(Me.btn_PG10)
        Me.Controls.Add(Me.btn_PG9)
        Me.Controls.Add(Me.btn_PG8)
        Me.Controls.Add(Me.btn_PG7)
        Me.Controls.Add(Me.btn_PG6)
        Me.Controls.Add(Me.btn_PG5)
        Me.Controls.Add(Me.btn_PG4)
        Me.Controls.Add(Me.btn_PG3)
        Me.Controls.Add(Me.btn_PG2)
        Me.Controls.Add(Me.btn_PG1)
        Me.Controls.Add(Me.btn_PG0)
        Me.Controls.Add(Me.btn_PE11)
        Me.Controls.Add(Me.btn_PE10)
        Me.Controls.Add(Me.btn_PE9)
        Me.Controls.Add(Me.btn_PE8)
        Me.Controls.Add(Me.btn_PE7)
        Me.Controls.Add(Me.btn_PE6)
        Me.Controls.Add(Me.btn_PE5)
        Me.Controls.Add(Me.btn_PE4)
        Me.Controls.Add(Me.btn_PD27)
        Me.Controls.Add(Me.btn_PD26)
        Me.Controls.Add(Me.btn_PD25)
        Me.Controls.Add(Me.btn_PD24)
        Me.Controls.Add(Me.btn_PD23)
        Me.Controls.Add(Me.btn_PD22)
        Me.Controls.Add(Me.btn_PD21)
        Me.Controls.Add(Me.btn_PD20)
        Me.Controls.Add(Me.btn_PD19)
        Me.Controls.Add(Me.btn_PD18)
        Me.Controls.Add(Me.btn_PD17)
        Me.Controls.Add(Me.btn_PD16)
        Me.Controls.Add(Me.btn_PD15)
        Me.Controls.Add(Me.btn_PD14)
        Me.Controls.Add(Me.btn_PD13)
        Me.Controls.Add(Me.btn_PD12)
        Me.Controls.Add(Me.btn_PD11)
        Me.Controls.Add(Me.btn_PD10)
        Me.Controls.Add(Me.btn_PD9)
        Me.Controls.Add(Me.btn_PD8)
        Me.Controls.Add(Me.btn_PD7)
        Me.Controls.Add(Me.btn_PD6)
        Me.Controls.Add(Me.btn_PD5)
        Me.Controls.Add(Me.btn_PD4)
        Me.Controls.Add(Me.btn_PD3)
        Me.Controls.Add(Me.btn_PD2)
        Me.Controls.Add(Me.btn_PD1)
        Me.Controls.Add(Me.btn_PD0)
        Me.Controls.Add(Me.btn_PB19)
        Me.Controls.Add(Me.btn_PB18)
        Me.Controls.Add(Me.btn_PB13)
        Me.Controls.Add(Me.btn_PB11)
        Me.Controls.Add(Me.btn_PB10)
        Me.Controls.Add(Me.btn_PB2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnDisconnect)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.txt_Live)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "main"
        Me.Text = "CubieIO"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
