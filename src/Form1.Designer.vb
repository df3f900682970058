Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtLogFile As System.Windows.Forms.TextBox
    Friend WithEvents tt1 As System.Windows.Forms.Timer
    Friend WithEvents lblUsage As System.Windows.Forms.Label
    Friend WithEvents chkMovingAvg As System.Windows.Forms.CheckBox
    Friend WithEvents lblMovingAvg As System.Windows.Forms.Label
    Friend WithEvents chkEnableLog As System.Windows.Forms.CheckBox
    Friend WithEvents pb90100 As System.Windows.Forms.ProgressBar
    Friend WithEvents tt2 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtHistory As System.Windows.Forms.TextBox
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
    Friend WithEvents pb8090 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb7080 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb6070 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb5060 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb4050 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb3040 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb2030 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb1020 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb010 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl7080 As System.Windows.Forms.Label
    Friend WithEvents lbl1020 As System.Windows.Forms.Label
    Friend WithEvents lbl2030 As System.Windows.Forms.Label
    Friend WithEvents lbl010 As System.Windows.Forms.Label
    Friend WithEvents lbl5060 As System.Windows.Forms.Label
    Friend WithEvents lbl90100 As System.Windows.Forms.Label
    Friend WithEvents lbl3040 As System.Windows.Forms.Label
    Friend WithEvents lbl4050 As System.Windows.Forms.Label
    Friend WithEvents lbl6070 As System.Windows.Forms.Label
    Friend WithEvents lbl8090 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkMovingAvg = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLogFile = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.lblUsage = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.tt1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblMovingAvg = New System.Windows.Forms.Label()
        Me.chkEnableLog = New System.Windows.Forms.CheckBox()
        Me.txtHistory = New System.Windows.Forms.TextBox()
        Me.tt2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pb90100 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pb8090 = New System.Windows.Forms.ProgressBar()
        Me.pb7080 = New System.Windows.Forms.ProgressBar()
        Me.pb6070 = New System.Windows.Forms.ProgressBar()
        Me.pb5060 = New System.Windows.Forms.ProgressBar()
        Me.pb4050 = New System.Windows.Forms.ProgressBar()
        Me.pb3040 = New System.Windows.Forms.ProgressBar()
        Me.pb2030 = New System.Windows.Forms.ProgressBar()
        Me.pb1020 = New System.Windows.Forms.ProgressBar()
        Me.pb010 = New System.Windows.Forms.ProgressBar()
        Me.lbl7080 = New System.Windows.Forms.Label()
        Me.lbl1020 = New System.Windows.Forms.Label()
        Me.lbl2030 = New System.Windows.Forms.Label()
        Me.lbl010 = New System.Windows.Forms.Label()
        Me.lbl8090 = New System.Windows.Forms.Label()
        Me.lbl5060 = New System.Windows.Forms.Label()
        Me.lbl90100 = New System.Windows.Forms.Label()
        Me.lbl3040 = New System.Windows.Forms.Label()
        Me.lbl4050 = New System.Windows.Forms.Label()
        Me.lbl6070 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Current CPU Usage:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMovingAvg
        '
        Me.chkMovingAvg.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMovingAvg.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMovingAvg.Location = New System.Drawing.Point(24, 72)
        Me.chkMovingAvg.Name = "chkMovingAvg"
        Me.chkMovingAvg.Size = New System.Drawing.Size(192, 24)
        Me.chkMovingAvg.TabIndex = 2
        Me.chkMovingAvg.Text = "Calc Moving Average:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "5 Sec Moving Average:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Log File:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogFile
        '
        Me.txtLogFile.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogFile.Location = New System.Drawing.Point(104, 136)
        Me.txtLogFile.Name = "txtLogFile"
        Me.txtLogFile.Size = New System.Drawing.Size(208, 20)
        Me.txtLogFile.TabIndex = 4
        Me.txtLogFile.Text = ""
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(312, 136)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.TabIndex = 5
        Me.btnBrowse.Text = "Browse"
        '
        'lblUsage
        '
        Me.lblUsage.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsage.Location = New System.Drawing.Point(184, 40)
        Me.lblUsage.Name = "lblUsage"
        Me.lblUsage.Size = New System.Drawing.Size(128, 23)
        Me.lblUsage.TabIndex = 6
        Me.lblUsage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ofd
        '
        Me.ofd.CheckFileExists = False
        Me.ofd.Title = "Open Log File"
        '
        'tt1
        '
        Me.tt1.Enabled = True
        Me.tt1.Interval = 500
        '
        'lblMovingAvg
        '
        Me.lblMovingAvg.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMovingAvg.Location = New System.Drawing.Point(208, 104)
        Me.lblMovingAvg.Name = "lblMovingAvg"
        Me.lblMovingAvg.Size = New System.Drawing.Size(128, 23)
        Me.lblMovingAvg.TabIndex = 6
        Me.lblMovingAvg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEnableLog
        '
        Me.chkEnableLog.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEnableLog.Enabled = False
        Me.chkEnableLog.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableLog.Location = New System.Drawing.Point(22, 168)
        Me.chkEnableLog.Name = "chkEnableLog"
        Me.chkEnableLog.Size = New System.Drawing.Size(194, 24)
        Me.chkEnableLog.TabIndex = 8
        Me.chkEnableLog.Text = "Log Moving Average:"
        '
        'txtHistory
        '
        Me.txtHistory.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHistory.Location = New System.Drawing.Point(408, 40)
        Me.txtHistory.Multiline = True
        Me.txtHistory.Name = "txtHistory"
        Me.txtHistory.Size = New System.Drawing.Size(144, 168)
        Me.txtHistory.TabIndex = 10
        Me.txtHistory.Text = ""
        '
        'tt2
        '
        Me.tt2.Enabled = True
        Me.tt2.Interval = 5000
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(408, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 23)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "5 Second History:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pb90100
        '
        Me.pb90100.Location = New System.Drawing.Point(104, 232)
        Me.pb90100.Name = "pb90100"
        Me.pb90100.Size = New System.Drawing.Size(368, 8)
        Me.pb90100.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(40, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 23)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "90-100"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 23)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "80-90"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "70-80"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 23)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "60-70"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(40, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "50-60"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 23)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "30-40"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(40, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 23)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "40-50"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 23)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "20-30"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(40, 352)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 23)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "10-20"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(40, 368)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "0-10"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pb8090
        '
        Me.pb8090.Location = New System.Drawing.Point(104, 248)
        Me.pb8090.Name = "pb8090"
        Me.pb8090.Size = New System.Drawing.Size(368, 8)
        Me.pb8090.TabIndex = 11
        '
        'pb7080
        '
        Me.pb7080.Location = New System.Drawing.Point(104, 264)
        Me.pb7080.Name = "pb7080"
        Me.pb7080.Size = New System.Drawing.Size(368, 8)
        Me.pb7080.TabIndex = 11
        '
        'pb6070
        '
        Me.pb6070.Location = New System.Drawing.Point(104, 280)
        Me.pb6070.Name = "pb6070"
        Me.pb6070.Size = New System.Drawing.Size(368, 8)
        Me.pb6070.TabIndex = 11
        '
        'pb5060
        '
        Me.pb5060.Location = New System.Drawing.Point(104, 296)
        Me.pb5060.Name = "pb5060"
        Me.pb5060.Size = New System.Drawing.Size(368, 8)
        Me.pb5060.TabIndex = 11
        '
        'pb4050
        '
        Me.pb4050.Location = New System.Drawing.Point(104, 312)
        Me.pb4050.Name = "pb4050"
        Me.pb4050.Size = New System.Drawing.Size(368, 8)
        Me.pb4050.TabIndex = 11
        '
        'pb3040
        '
        Me.pb3040.Location = New System.Drawing.Point(104, 328)
        Me.pb3040.Name = "pb3040"
        Me.pb3040.Size = New System.Drawing.Size(368, 8)
        Me.pb3040.TabIndex = 11
        '
        'pb2030
        '
        Me.pb2030.Location = New System.Drawing.Point(104, 344)
        Me.pb2030.Name = "pb2030"
        Me.pb2030.Size = New System.Drawing.Size(368, 8)
        Me.pb2030.TabIndex = 11
        '
        'pb1020
        '
        Me.pb1020.Location = New System.Drawing.Point(104, 360)
        Me.pb1020.Name = "pb1020"
        Me.pb1020.Size = New System.Drawing.Size(368, 8)
        Me.pb1020.TabIndex = 11
        '
        'pb010
        '
        Me.pb010.Location = New System.Drawing.Point(104, 376)
        Me.pb010.Name = "pb010"
        Me.pb010.Size = New System.Drawing.Size(368, 8)
        Me.pb010.TabIndex = 11
        '
        'lbl7080
        '
        Me.lbl7080.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7080.Location = New System.Drawing.Point(480, 258)
        Me.lbl7080.Name = "lbl7080"
        Me.lbl7080.Size = New System.Drawing.Size(48, 16)
        Me.lbl7080.TabIndex = 1
        Me.lbl7080.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1020
        '
        Me.lbl1020.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1020.Location = New System.Drawing.Point(480, 354)
        Me.lbl1020.Name = "lbl1020"
        Me.lbl1020.Size = New System.Drawing.Size(48, 16)
        Me.lbl1020.TabIndex = 1
        Me.lbl1020.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2030
        '
        Me.lbl2030.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2030.Location = New System.Drawing.Point(480, 338)
        Me.lbl2030.Name = "lbl2030"
        Me.lbl2030.Size = New System.Drawing.Size(48, 16)
        Me.lbl2030.TabIndex = 1
        Me.lbl2030.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl010
        '
        Me.lbl010.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl010.Location = New System.Drawing.Point(480, 370)
        Me.lbl010.Name = "lbl010"
        Me.lbl010.Size = New System.Drawing.Size(48, 16)
        Me.lbl010.TabIndex = 1
        Me.lbl010.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl8090
        '
        Me.lbl8090.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8090.Location = New System.Drawing.Point(480, 242)
        Me.lbl8090.Name = "lbl8090"
        Me.lbl8090.Size = New System.Drawing.Size(48, 16)
        Me.lbl8090.TabIndex = 1
        Me.lbl8090.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl5060
        '
        Me.lbl5060.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5060.Location = New System.Drawing.Point(480, 290)
        Me.lbl5060.Name = "lbl5060"
        Me.lbl5060.Size = New System.Drawing.Size(48, 16)
        Me.lbl5060.TabIndex = 1
        Me.lbl5060.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl90100
        '
        Me.lbl90100.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90100.Location = New System.Drawing.Point(480, 226)
        Me.lbl90100.Name = "lbl90100"
        Me.lbl90100.Size = New System.Drawing.Size(48, 16)
        Me.lbl90100.TabIndex = 1
        Me.lbl90100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3040
        '
        Me.lbl3040.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3040.Location = New System.Drawing.Point(480, 322)
        Me.lbl3040.Name = "lbl3040"
        Me.lbl3040.Size = New System.Drawing.Size(48, 16)
        Me.lbl3040.TabIndex = 1
        Me.lbl3040.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4050
        '
        Me.lbl4050.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4050.Location = New System.Drawing.Point(480, 306)
        Me.lbl4050.Name = "lbl4050"
        Me.lbl4050.Size = New System.Drawing.Size(48, 16)
        Me.lbl4050.TabIndex = 1
        Me.lbl4050.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl6070
        '
        Me.lbl6070.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6070.Location = New System.Drawing.Point(480, 274)
        Me.lbl6070.Name = "lbl6070"
        Me.lbl6070.Size = New System.Drawing.Size(48, 16)
        Me.lbl6070.TabIndex = 1
        Me.lbl6070.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(192, 23)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Since Program Start:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 406)
        Me.Controls.Add(Me.pb90100)
        Me.Controls.Add(Me.txtHistory)
        Me.Controls.Add(Me.chkEnableLog)
        Me.Controls.Add(Me.lblUsage)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtLogFile)
        Me.Controls.Add(Me.chkMovingAvg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblMovingAvg)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.pb8090)
        Me.Controls.Add(Me.pb7080)
        Me.Controls.Add(Me.pb6070)
        Me.Controls.Add(Me.pb5060)
        Me.Controls.Add(Me.pb4050)
        Me.Controls.Add(Me.pb3040)
        Me.Controls.Add(Me.pb2030)
        Me.Controls.Add(Me.pb1020)
        Me.Controls.Add(Me.pb010)
        Me.Controls.Add(Me.lbl7080)
        Me.Controls.Add(Me.lbl1020)
        Me.Controls.Add(Me.lbl2030)
        Me.Controls.Add(Me.lbl010)
        Me.Controls.Add(Me.lbl8090)
        Me.Controls.Add(Me.lbl5060)
        Me.Controls.Add(Me.lbl90100)
        Me.Controls.Add(Me.lbl3040)
        Me.Controls.Add(Me.lbl4050)
        Me.Controls.Add(Me.lbl6070)
        Me.Controls.Add(Me.Label15)
        Me.Name = "Form1"
        Me.Text = "CPU Usage Logger"
        Me.ResumeLayout(False)

    End Sub

End Class
