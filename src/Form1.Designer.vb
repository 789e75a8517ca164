<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HeightH = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LenghtL = New System.Windows.Forms.TextBox()
        Me.widthB = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumN = New System.Windows.Forms.TextBox()
        Me.HeightH1 = New System.Windows.Forms.TextBox()
        Me.gamaRC = New System.Windows.Forms.TextBox()
        Me.NumM = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DepthOutW = New System.Windows.Forms.TextBox()
        Me.Angle = New System.Windows.Forms.TextBox()
        Me.Coner = New System.Windows.Forms.TextBox()
        Me.DepthWall = New System.Windows.Forms.TextBox()
        Me.GamaQ = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PeriodRoll1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Draft1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Metacenter1 = New System.Windows.Forms.TextBox()
        Me.Restore1 = New System.Windows.Forms.TextBox()
        Me.Gravity1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Stable1 = New System.Windows.Forms.TextBox()
        Me.Stable2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Gravity2 = New System.Windows.Forms.TextBox()
        Me.Metacenter2 = New System.Windows.Forms.TextBox()
        Me.Restore2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Draft2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PeriodRoll2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DepthSlab = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(60, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "沉箱安定計算    mitadex   2022/06/16  2026/01/05更新"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(144, 276)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 22)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(168, 34)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "1  輸入浮台尺寸"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(320, 533)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "計算結果"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(76, 67)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "沉箱高(m)H="
        '
        'HeightH
        '
        Me.HeightH.BackColor = System.Drawing.SystemColors.Info
        Me.HeightH.Location = New System.Drawing.Point(155, 65)
        Me.HeightH.Margin = New System.Windows.Forms.Padding(2)
        Me.HeightH.Name = "HeightH"
        Me.HeightH.Size = New System.Drawing.Size(40, 23)
        Me.HeightH.TabIndex = 20
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(80, 125)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 15)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "沉箱長(m)L="
        '
        'LenghtL
        '
        Me.LenghtL.BackColor = System.Drawing.SystemColors.Info
        Me.LenghtL.Location = New System.Drawing.Point(154, 123)
        Me.LenghtL.Margin = New System.Windows.Forms.Padding(2)
        Me.LenghtL.Name = "LenghtL"
        Me.LenghtL.Size = New System.Drawing.Size(42, 23)
        Me.LenghtL.TabIndex = 58
        '
        'widthB
        '
        Me.widthB.BackColor = System.Drawing.SystemColors.Info
        Me.widthB.Location = New System.Drawing.Point(155, 94)
        Me.widthB.Margin = New System.Windows.Forms.Padding(2)
        Me.widthB.Name = "widthB"
        Me.widthB.Size = New System.Drawing.Size(40, 23)
        Me.widthB.TabIndex = 63
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(78, 96)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 15)
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "沉箱寬(m)B="
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button4.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(144, 240)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 22)
        Me.Button4.TabIndex = 67
        Me.Button4.Text = "2       計        算"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(403, 8)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(340, 505)
        Me.PictureBox2.TabIndex = 69
        Me.PictureBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(39, 153)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 15)
        Me.Label15.TabIndex = 81
        Me.Label15.Text = "平行法線隔牆數(M)="
        '
        'NumN
        '
        Me.NumN.BackColor = System.Drawing.SystemColors.Info
        Me.NumN.Location = New System.Drawing.Point(155, 182)
        Me.NumN.Margin = New System.Windows.Forms.Padding(2)
        Me.NumN.Name = "NumN"
        Me.NumN.Size = New System.Drawing.Size(40, 23)
        Me.NumN.TabIndex = 85
        '
        'HeightH1
        '
        Me.HeightH1.BackColor = System.Drawing.SystemColors.Info
        Me.HeightH1.Location = New System.Drawing.Point(155, 211)
        Me.HeightH1.Margin = New System.Windows.Forms.Padding(2)
        Me.HeightH1.Name = "HeightH1"
        Me.HeightH1.Size = New System.Drawing.Size(42, 23)
        Me.HeightH1.TabIndex = 84
        '
        'gamaRC
        '
        Me.gamaRC.BackColor = System.Drawing.SystemColors.Info
        Me.gamaRC.Location = New System.Drawing.Point(337, 65)
        Me.gamaRC.Margin = New System.Windows.Forms.Padding(2)
        Me.gamaRC.Name = "gamaRC"
        Me.gamaRC.Size = New System.Drawing.Size(42, 23)
        Me.gamaRC.TabIndex = 83
        Me.gamaRC.Text = "24.0"
        '
        'NumM
        '
        Me.NumM.BackColor = System.Drawing.SystemColors.Info
        Me.NumM.Location = New System.Drawing.Point(156, 153)
        Me.NumM.Margin = New System.Windows.Forms.Padding(2)
        Me.NumM.Name = "NumM"
        Me.NumM.Size = New System.Drawing.Size(40, 23)
        Me.NumM.TabIndex = 82
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(43, 184)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 15)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "垂直法線隔牆數(N)="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(26, 213)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 15)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "沉箱內加水高度H1(m)="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(235, 59)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 30)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "RC單位體積重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    grc(kN/m^3)="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(202, 95)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(139, 30)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "沉箱注入液體單位體積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         重量gq(kN/m^3)="
        '
        'DepthOutW
        '
        Me.DepthOutW.BackColor = System.Drawing.SystemColors.Info
        Me.DepthOutW.Location = New System.Drawing.Point(335, 209)
        Me.DepthOutW.Margin = New System.Windows.Forms.Padding(2)
        Me.DepthOutW.Name = "DepthOutW"
        Me.DepthOutW.Size = New System.Drawing.Size(40, 23)
        Me.DepthOutW.TabIndex = 94
        Me.DepthOutW.Text = "0.15"
        '
        'Angle
        '
        Me.Angle.BackColor = System.Drawing.SystemColors.Info
        Me.Angle.Location = New System.Drawing.Point(337, 125)
        Me.Angle.Margin = New System.Windows.Forms.Padding(2)
        Me.Angle.Name = "Angle"
        Me.Angle.Size = New System.Drawing.Size(40, 23)
        Me.Angle.TabIndex = 93
        Me.Angle.Text = "5"
        '
        'Coner
        '
        Me.Coner.BackColor = System.Drawing.SystemColors.Info
        Me.Coner.Location = New System.Drawing.Point(335, 153)
        Me.Coner.Margin = New System.Windows.Forms.Padding(2)
        Me.Coner.Name = "Coner"
        Me.Coner.Size = New System.Drawing.Size(42, 23)
        Me.Coner.TabIndex = 92
        Me.Coner.Text = "0.15"
        '
        'DepthWall
        '
        Me.DepthWall.BackColor = System.Drawing.SystemColors.Info
        Me.DepthWall.Location = New System.Drawing.Point(334, 180)
        Me.DepthWall.Margin = New System.Windows.Forms.Padding(2)
        Me.DepthWall.Name = "DepthWall"
        Me.DepthWall.Size = New System.Drawing.Size(42, 23)
        Me.DepthWall.TabIndex = 91
        Me.DepthWall.Text = "0.15"
        '
        'GamaQ
        '
        Me.GamaQ.BackColor = System.Drawing.SystemColors.Info
        Me.GamaQ.Location = New System.Drawing.Point(337, 95)
        Me.GamaQ.Margin = New System.Windows.Forms.Padding(2)
        Me.GamaQ.Name = "GamaQ"
        Me.GamaQ.Size = New System.Drawing.Size(40, 23)
        Me.GamaQ.TabIndex = 90
        Me.GamaQ.Text = "10.1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(202, 129)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(138, 15)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "傾斜角teta(°)< 37.67° ="
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(253, 155)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 15)
        Me.Label23.TabIndex = 100
        Me.Label23.Text = "隅緣高te(m)="
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(256, 185)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 15)
        Me.Label24.TabIndex = 101
        Me.Label24.Text = "隔牆厚ti(m)="
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(253, 213)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 15)
        Me.Label25.TabIndex = 102
        Me.Label25.Text = "外壁厚t0(m)="
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(154, 550)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 15)
        Me.Label27.TabIndex = 104
        Me.Label27.Text = "沉箱內未注入水時"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(491, 548)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(91, 15)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "沉箱內注入水時"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(27, 569)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 15)
        Me.Label29.TabIndex = 106
        Me.Label29.Text = "橫搖固有週期T(秒)="
        '
        'PeriodRoll1
        '
        Me.PeriodRoll1.Location = New System.Drawing.Point(135, 567)
        Me.PeriodRoll1.Margin = New System.Windows.Forms.Padding(2)
        Me.PeriodRoll1.Name = "PeriodRoll1"
        Me.PeriodRoll1.Size = New System.Drawing.Size(56, 23)
        Me.PeriodRoll1.TabIndex = 107
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(35, 593)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 15)
        Me.Label30.TabIndex = 108
        Me.Label30.Text = "沉箱吃水深D(m)="
        '
        'Draft1
        '
        Me.Draft1.Location = New System.Drawing.Point(135, 590)
        Me.Draft1.Margin = New System.Windows.Forms.Padding(2)
        Me.Draft1.Name = "Draft1"
        Me.Draft1.Size = New System.Drawing.Size(56, 23)
        Me.Draft1.TabIndex = 109
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(45, 619)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 15)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "復原力R(kNm)="
        '
        'Metacenter1
        '
        Me.Metacenter1.Location = New System.Drawing.Point(285, 564)
        Me.Metacenter1.Margin = New System.Windows.Forms.Padding(2)
        Me.Metacenter1.Name = "Metacenter1"
        Me.Metacenter1.Size = New System.Drawing.Size(56, 23)
        Me.Metacenter1.TabIndex = 112
        '
        'Restore1
        '
        Me.Restore1.Location = New System.Drawing.Point(135, 615)
        Me.Restore1.Margin = New System.Windows.Forms.Padding(2)
        Me.Restore1.Name = "Restore1"
        Me.Restore1.Size = New System.Drawing.Size(56, 23)
        Me.Restore1.TabIndex = 111
        '
        'Gravity1
        '
        Me.Gravity1.Location = New System.Drawing.Point(285, 587)
        Me.Gravity1.Margin = New System.Windows.Forms.Padding(2)
        Me.Gravity1.Name = "Gravity1"
        Me.Gravity1.Size = New System.Drawing.Size(56, 23)
        Me.Gravity1.TabIndex = 113
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(195, 568)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 15)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "定傾高MG(m)="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(211, 589)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "重心TG(m)="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(223, 617)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 15)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "安定狀態 :"
        '
        'Stable1
        '
        Me.Stable1.Location = New System.Drawing.Point(285, 615)
        Me.Stable1.Margin = New System.Windows.Forms.Padding(2)
        Me.Stable1.Name = "Stable1"
        Me.Stable1.Size = New System.Drawing.Size(56, 23)
        Me.Stable1.TabIndex = 117
        '
        'Stable2
        '
        Me.Stable2.Location = New System.Drawing.Point(626, 617)
        Me.Stable2.Margin = New System.Windows.Forms.Padding(2)
        Me.Stable2.Name = "Stable2"
        Me.Stable2.Size = New System.Drawing.Size(56, 23)
        Me.Stable2.TabIndex = 129
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(564, 619)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 15)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "安定狀態 :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(552, 591)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 15)
        Me.Label9.TabIndex = 127
        Me.Label9.Text = "重心TG(m)="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(536, 570)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 15)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "定傾高MG(m)="
        '
        'Gravity2
        '
        Me.Gravity2.Location = New System.Drawing.Point(626, 589)
        Me.Gravity2.Margin = New System.Windows.Forms.Padding(2)
        Me.Gravity2.Name = "Gravity2"
        Me.Gravity2.Size = New System.Drawing.Size(56, 23)
        Me.Gravity2.TabIndex = 125
        '
        'Metacenter2
        '
        Me.Metacenter2.Location = New System.Drawing.Point(626, 565)
        Me.Metacenter2.Margin = New System.Windows.Forms.Padding(2)
        Me.Metacenter2.Name = "Metacenter2"
        Me.Metacenter2.Size = New System.Drawing.Size(56, 23)
        Me.Metacenter2.TabIndex = 124
        '
        'Restore2
        '
        Me.Restore2.Location = New System.Drawing.Point(472, 614)
        Me.Restore2.Margin = New System.Windows.Forms.Padding(2)
        Me.Restore2.Name = "Restore2"
        Me.Restore2.Size = New System.Drawing.Size(56, 23)
        Me.Restore2.TabIndex = 123
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(379, 616)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 15)
        Me.Label14.TabIndex = 122
        Me.Label14.Text = "復原力R(kNm)="
        '
        'Draft2
        '
        Me.Draft2.Location = New System.Drawing.Point(472, 589)
        Me.Draft2.Margin = New System.Windows.Forms.Padding(2)
        Me.Draft2.Name = "Draft2"
        Me.Draft2.Size = New System.Drawing.Size(56, 23)
        Me.Draft2.TabIndex = 121
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(369, 591)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 15)
        Me.Label32.TabIndex = 120
        Me.Label32.Text = "沉箱吃水深D(m)="
        '
        'PeriodRoll2
        '
        Me.PeriodRoll2.Location = New System.Drawing.Point(472, 565)
        Me.PeriodRoll2.Margin = New System.Windows.Forms.Padding(2)
        Me.PeriodRoll2.Name = "PeriodRoll2"
        Me.PeriodRoll2.Size = New System.Drawing.Size(56, 23)
        Me.PeriodRoll2.TabIndex = 119
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(362, 567)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 15)
        Me.Label34.TabIndex = 118
        Me.Label34.Text = "橫搖固有週期T(秒)="
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(253, 240)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 15)
        Me.Label35.TabIndex = 131
        Me.Label35.Text = "底版厚ts(m)="
        '
        'DepthSlab
        '
        Me.DepthSlab.BackColor = System.Drawing.SystemColors.Info
        Me.DepthSlab.Location = New System.Drawing.Point(335, 237)
        Me.DepthSlab.Margin = New System.Windows.Forms.Padding(2)
        Me.DepthSlab.Name = "DepthSlab"
        Me.DepthSlab.Size = New System.Drawing.Size(40, 23)
        Me.DepthSlab.TabIndex = 130
        Me.DepthSlab.Text = "0.15"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 645)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.DepthSlab)
        Me.Controls.Add(Me.Stable2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Gravity2)
        Me.Controls.Add(Me.Metacenter2)
        Me.Controls.Add(Me.Restore2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Draft2)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.PeriodRoll2)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Stable1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Gravity1)
        Me.Controls.Add(Me.Metacenter1)
        Me.Controls.Add(Me.Restore1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Draft1)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.PeriodRoll1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.DepthOutW)
        Me.Controls.Add(Me.Angle)
        Me.Controls.Add(Me.Coner)
        Me.Controls.Add(Me.DepthWall)
        Me.Controls.Add(Me.GamaQ)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.NumN)
        Me.Controls.Add(Me.HeightH1)
        Me.Controls.Add(Me.gamaRC)
        Me.Controls.Add(Me.NumM)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.widthB)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LenghtL)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.HeightH)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents HeightH As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents LenghtL As TextBox
    Friend WithEvents widthB As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents NumN As TextBox
    Friend WithEvents HeightH1 As TextBox
    Friend WithEvents gamaRC As TextBox
    Friend WithEvents NumM As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents DepthOutW As TextBox
    Friend WithEvents Angle As TextBox
    Friend WithEvents Coner As TextBox
    Friend WithEvents DepthWall As TextBox
    Friend WithEvents GamaQ As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents PeriodRoll1 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Draft1 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Metacenter1 As TextBox
    Friend WithEvents Restore1 As TextBox
    Friend WithEvents Gravity1 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Stable1 As TextBox
    Friend WithEvents Stable2 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Gravity2 As TextBox
    Friend WithEvents Metacenter2 As TextBox
    Friend WithEvents Restore2 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Draft2 As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents PeriodRoll2 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents DepthSlab As TextBox
End Class
