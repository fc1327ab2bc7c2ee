<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class level2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.player = New System.Windows.Forms.Label()
        Me.passage38 = New System.Windows.Forms.Label()
        Me.passage37 = New System.Windows.Forms.Label()
        Me.passage36 = New System.Windows.Forms.Label()
        Me.passage34 = New System.Windows.Forms.Label()
        Me.passage33 = New System.Windows.Forms.Label()
        Me.passage32 = New System.Windows.Forms.Label()
        Me.passage31 = New System.Windows.Forms.Label()
        Me.passage30 = New System.Windows.Forms.Label()
        Me.passage29 = New System.Windows.Forms.Label()
        Me.cheatbox = New System.Windows.Forms.Label()
        Me.passage28 = New System.Windows.Forms.Label()
        Me.passage27 = New System.Windows.Forms.Label()
        Me.passage26 = New System.Windows.Forms.Label()
        Me.passage24 = New System.Windows.Forms.Label()
        Me.passage23 = New System.Windows.Forms.Label()
        Me.passage22 = New System.Windows.Forms.Label()
        Me.passage21 = New System.Windows.Forms.Label()
        Me.passage20 = New System.Windows.Forms.Label()
        Me.passage19 = New System.Windows.Forms.Label()
        Me.passage18 = New System.Windows.Forms.Label()
        Me.passage17 = New System.Windows.Forms.Label()
        Me.passage16 = New System.Windows.Forms.Label()
        Me.passage15 = New System.Windows.Forms.Label()
        Me.pathwayforward = New System.Windows.Forms.Label()
        Me.passage14 = New System.Windows.Forms.Label()
        Me.vwall11 = New System.Windows.Forms.Label()
        Me.passage13 = New System.Windows.Forms.Label()
        Me.Keyred = New System.Windows.Forms.PictureBox()
        Me.passage12 = New System.Windows.Forms.Label()
        Me.passage11 = New System.Windows.Forms.Label()
        Me.passage10 = New System.Windows.Forms.Label()
        Me.passage9 = New System.Windows.Forms.Label()
        Me.passage8 = New System.Windows.Forms.Label()
        Me.passage7 = New System.Windows.Forms.Label()
        Me.passage6 = New System.Windows.Forms.Label()
        Me.passage5 = New System.Windows.Forms.Label()
        Me.passage4 = New System.Windows.Forms.Label()
        Me.passage3 = New System.Windows.Forms.Label()
        Me.passage2 = New System.Windows.Forms.Label()
        Me.passage1 = New System.Windows.Forms.Label()
        Me.hwall6 = New System.Windows.Forms.Label()
        Me.hwall5 = New System.Windows.Forms.Label()
        Me.hwall4 = New System.Windows.Forms.Label()
        Me.hwall3 = New System.Windows.Forms.Label()
        Me.hwall2 = New System.Windows.Forms.Label()
        Me.hwall1 = New System.Windows.Forms.Label()
        Me.vwall10 = New System.Windows.Forms.Label()
        Me.vwall9 = New System.Windows.Forms.Label()
        Me.vwall8 = New System.Windows.Forms.Label()
        Me.vwall7 = New System.Windows.Forms.Label()
        Me.vwall6 = New System.Windows.Forms.Label()
        Me.vwall5 = New System.Windows.Forms.Label()
        Me.vwall4 = New System.Windows.Forms.Label()
        Me.vwall3 = New System.Windows.Forms.Label()
        Me.vwall2 = New System.Windows.Forms.Label()
        Me.vwall1 = New System.Windows.Forms.Label()
        Me.backpassage = New System.Windows.Forms.Label()
        Me.secondlevel = New System.Windows.Forms.Label()
        Me.truth1 = New System.Windows.Forms.Label()
        Me.truth2 = New System.Windows.Forms.Label()
        Me.truth3 = New System.Windows.Forms.Label()
        Me.truth4 = New System.Windows.Forms.Label()
        Me.truth5 = New System.Windows.Forms.Label()
        Me.truth6 = New System.Windows.Forms.Label()
        Me.truth7 = New System.Windows.Forms.Label()
        Me.truth8 = New System.Windows.Forms.Label()
        Me.truth9 = New System.Windows.Forms.Label()
        Me.truth10 = New System.Windows.Forms.Label()
        Me.truth11 = New System.Windows.Forms.Label()
        Me.truth12 = New System.Windows.Forms.Label()
        Me.truth13 = New System.Windows.Forms.Label()
        Me.truth14 = New System.Windows.Forms.Label()
        Me.truth15 = New System.Windows.Forms.Label()
        Me.truth16 = New System.Windows.Forms.Label()
        Me.truth17 = New System.Windows.Forms.Label()
        Me.truth18 = New System.Windows.Forms.Label()
        Me.truth19 = New System.Windows.Forms.Label()
        Me.truth20 = New System.Windows.Forms.Label()
        Me.truth21 = New System.Windows.Forms.Label()
        Me.truth22 = New System.Windows.Forms.Label()
        Me.truth23 = New System.Windows.Forms.Label()
        Me.truth24 = New System.Windows.Forms.Label()
        Me.truth25 = New System.Windows.Forms.Label()
        Me.truth26 = New System.Windows.Forms.Label()
        Me.truth27 = New System.Windows.Forms.Label()
        Me.truth28 = New System.Windows.Forms.Label()
        Me.truth29 = New System.Windows.Forms.Label()
        Me.truth30 = New System.Windows.Forms.Label()
        Me.truth31 = New System.Windows.Forms.Label()
        Me.truth32 = New System.Windows.Forms.Label()
        Me.truth33 = New System.Windows.Forms.Label()
        Me.truth34 = New System.Windows.Forms.Label()
        Me.truth35 = New System.Windows.Forms.Label()
        Me.truth36 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Keyred, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'player
        '
        Me.player.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.player.Location = New System.Drawing.Point(95, 469)
        Me.player.Name = "player"
        Me.player.Size = New System.Drawing.Size(40, 40)
        Me.player.TabIndex = 116
        '
        'passage38
        '
        Me.passage38.BackColor = System.Drawing.SystemColors.Control
        Me.passage38.Location = New System.Drawing.Point(1059, 344)
        Me.passage38.Name = "passage38"
        Me.passage38.Size = New System.Drawing.Size(95, 67)
        Me.passage38.TabIndex = 115
        '
        'passage37
        '
        Me.passage37.BackColor = System.Drawing.SystemColors.Control
        Me.passage37.Location = New System.Drawing.Point(959, 446)
        Me.passage37.Name = "passage37"
        Me.passage37.Size = New System.Drawing.Size(95, 67)
        Me.passage37.TabIndex = 114
        '
        'passage36
        '
        Me.passage36.BackColor = System.Drawing.SystemColors.Control
        Me.passage36.Location = New System.Drawing.Point(148, 446)
        Me.passage36.Name = "passage36"
        Me.passage36.Size = New System.Drawing.Size(95, 67)
        Me.passage36.TabIndex = 113
        '
        'passage34
        '
        Me.passage34.BackColor = System.Drawing.SystemColors.Control
        Me.passage34.Location = New System.Drawing.Point(141, 857)
        Me.passage34.Name = "passage34"
        Me.passage34.Size = New System.Drawing.Size(95, 67)
        Me.passage34.TabIndex = 112
        '
        'passage33
        '
        Me.passage33.BackColor = System.Drawing.SystemColors.Control
        Me.passage33.Location = New System.Drawing.Point(1344, 38)
        Me.passage33.Name = "passage33"
        Me.passage33.Size = New System.Drawing.Size(95, 67)
        Me.passage33.TabIndex = 111
        '
        'passage32
        '
        Me.passage32.BackColor = System.Drawing.SystemColors.Control
        Me.passage32.Location = New System.Drawing.Point(1168, 446)
        Me.passage32.Name = "passage32"
        Me.passage32.Size = New System.Drawing.Size(95, 67)
        Me.passage32.TabIndex = 110
        '
        'passage31
        '
        Me.passage31.BackColor = System.Drawing.SystemColors.Control
        Me.passage31.Location = New System.Drawing.Point(1755, 241)
        Me.passage31.Name = "passage31"
        Me.passage31.Size = New System.Drawing.Size(95, 67)
        Me.passage31.TabIndex = 109
        '
        'passage30
        '
        Me.passage30.BackColor = System.Drawing.SystemColors.Control
        Me.passage30.Location = New System.Drawing.Point(638, 752)
        Me.passage30.Name = "passage30"
        Me.passage30.Size = New System.Drawing.Size(95, 67)
        Me.passage30.TabIndex = 108
        '
        'passage29
        '
        Me.passage29.BackColor = System.Drawing.SystemColors.Control
        Me.passage29.Location = New System.Drawing.Point(350, 857)
        Me.passage29.Name = "passage29"
        Me.passage29.Size = New System.Drawing.Size(95, 67)
        Me.passage29.TabIndex = 107
        '
        'cheatbox
        '
        Me.cheatbox.BackColor = System.Drawing.Color.LawnGreen
        Me.cheatbox.Location = New System.Drawing.Point(1805, 801)
        Me.cheatbox.Name = "cheatbox"
        Me.cheatbox.Size = New System.Drawing.Size(83, 211)
        Me.cheatbox.TabIndex = 106
        Me.cheatbox.Text = "click to see the answer"
        Me.cheatbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passage28
        '
        Me.passage28.BackColor = System.Drawing.SystemColors.Control
        Me.passage28.Location = New System.Drawing.Point(1344, 446)
        Me.passage28.Name = "passage28"
        Me.passage28.Size = New System.Drawing.Size(95, 67)
        Me.passage28.TabIndex = 105
        '
        'passage27
        '
        Me.passage27.BackColor = System.Drawing.SystemColors.Control
        Me.passage27.Location = New System.Drawing.Point(1552, 446)
        Me.passage27.Name = "passage27"
        Me.passage27.Size = New System.Drawing.Size(95, 67)
        Me.passage27.TabIndex = 104
        '
        'passage26
        '
        Me.passage26.BackColor = System.Drawing.SystemColors.Control
        Me.passage26.Location = New System.Drawing.Point(746, 446)
        Me.passage26.Name = "passage26"
        Me.passage26.Size = New System.Drawing.Size(95, 67)
        Me.passage26.TabIndex = 103
        '
        'passage24
        '
        Me.passage24.BackColor = System.Drawing.SystemColors.Control
        Me.passage24.Location = New System.Drawing.Point(638, 358)
        Me.passage24.Name = "passage24"
        Me.passage24.Size = New System.Drawing.Size(95, 67)
        Me.passage24.TabIndex = 102
        '
        'passage23
        '
        Me.passage23.BackColor = System.Drawing.SystemColors.Control
        Me.passage23.Location = New System.Drawing.Point(638, 154)
        Me.passage23.Name = "passage23"
        Me.passage23.Size = New System.Drawing.Size(95, 67)
        Me.passage23.TabIndex = 101
        '
        'passage22
        '
        Me.passage22.BackColor = System.Drawing.SystemColors.Control
        Me.passage22.Location = New System.Drawing.Point(833, 144)
        Me.passage22.Name = "passage22"
        Me.passage22.Size = New System.Drawing.Size(95, 67)
        Me.passage22.TabIndex = 100
        '
        'passage21
        '
        Me.passage21.BackColor = System.Drawing.SystemColors.Control
        Me.passage21.Location = New System.Drawing.Point(1045, 154)
        Me.passage21.Name = "passage21"
        Me.passage21.Size = New System.Drawing.Size(95, 67)
        Me.passage21.TabIndex = 99
        '
        'passage20
        '
        Me.passage20.BackColor = System.Drawing.SystemColors.Control
        Me.passage20.Location = New System.Drawing.Point(842, 358)
        Me.passage20.Name = "passage20"
        Me.passage20.Size = New System.Drawing.Size(95, 67)
        Me.passage20.TabIndex = 98
        '
        'passage19
        '
        Me.passage19.BackColor = System.Drawing.SystemColors.Control
        Me.passage19.Location = New System.Drawing.Point(1255, 154)
        Me.passage19.Name = "passage19"
        Me.passage19.Size = New System.Drawing.Size(95, 67)
        Me.passage19.TabIndex = 97
        '
        'passage18
        '
        Me.passage18.BackColor = System.Drawing.SystemColors.Control
        Me.passage18.Location = New System.Drawing.Point(1642, 344)
        Me.passage18.Name = "passage18"
        Me.passage18.Size = New System.Drawing.Size(95, 67)
        Me.passage18.TabIndex = 96
        '
        'passage17
        '
        Me.passage17.BackColor = System.Drawing.SystemColors.Control
        Me.passage17.Location = New System.Drawing.Point(746, 241)
        Me.passage17.Name = "passage17"
        Me.passage17.Size = New System.Drawing.Size(95, 67)
        Me.passage17.TabIndex = 95
        '
        'passage16
        '
        Me.passage16.BackColor = System.Drawing.SystemColors.Control
        Me.passage16.Location = New System.Drawing.Point(1552, 38)
        Me.passage16.Name = "passage16"
        Me.passage16.Size = New System.Drawing.Size(95, 67)
        Me.passage16.TabIndex = 94
        '
        'passage15
        '
        Me.passage15.BackColor = System.Drawing.SystemColors.Control
        Me.passage15.Location = New System.Drawing.Point(1755, 38)
        Me.passage15.Name = "passage15"
        Me.passage15.Size = New System.Drawing.Size(76, 67)
        Me.passage15.TabIndex = 93
        '
        'pathwayforward
        '
        Me.pathwayforward.BackColor = System.Drawing.Color.Red
        Me.pathwayforward.Location = New System.Drawing.Point(1862, 79)
        Me.pathwayforward.Name = "pathwayforward"
        Me.pathwayforward.Size = New System.Drawing.Size(47, 111)
        Me.pathwayforward.TabIndex = 92
        '
        'passage14
        '
        Me.passage14.BackColor = System.Drawing.SystemColors.Control
        Me.passage14.Location = New System.Drawing.Point(48, 752)
        Me.passage14.Name = "passage14"
        Me.passage14.Size = New System.Drawing.Size(95, 67)
        Me.passage14.TabIndex = 90
        '
        'vwall11
        '
        Me.vwall11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall11.Location = New System.Drawing.Point(1899, -20)
        Me.vwall11.Name = "vwall11"
        Me.vwall11.Size = New System.Drawing.Size(10, 1080)
        Me.vwall11.TabIndex = 89
        '
        'passage13
        '
        Me.passage13.BackColor = System.Drawing.SystemColors.Control
        Me.passage13.Location = New System.Drawing.Point(1159, 241)
        Me.passage13.Name = "passage13"
        Me.passage13.Size = New System.Drawing.Size(95, 67)
        Me.passage13.TabIndex = 88
        '
        'Keyred
        '
        Me.Keyred.BackColor = System.Drawing.Color.Red
        Me.Keyred.Location = New System.Drawing.Point(603, 12)
        Me.Keyred.Name = "Keyred"
        Me.Keyred.Size = New System.Drawing.Size(45, 29)
        Me.Keyred.TabIndex = 87
        Me.Keyred.TabStop = False
        '
        'passage12
        '
        Me.passage12.BackColor = System.Drawing.SystemColors.Control
        Me.passage12.Location = New System.Drawing.Point(851, 752)
        Me.passage12.Name = "passage12"
        Me.passage12.Size = New System.Drawing.Size(95, 67)
        Me.passage12.TabIndex = 86
        '
        'passage11
        '
        Me.passage11.BackColor = System.Drawing.SystemColors.Control
        Me.passage11.Location = New System.Drawing.Point(539, 857)
        Me.passage11.Name = "passage11"
        Me.passage11.Size = New System.Drawing.Size(95, 67)
        Me.passage11.TabIndex = 85
        '
        'passage10
        '
        Me.passage10.BackColor = System.Drawing.SystemColors.Control
        Me.passage10.Location = New System.Drawing.Point(539, 446)
        Me.passage10.Name = "passage10"
        Me.passage10.Size = New System.Drawing.Size(95, 67)
        Me.passage10.TabIndex = 84
        '
        'passage9
        '
        Me.passage9.BackColor = System.Drawing.SystemColors.Control
        Me.passage9.Location = New System.Drawing.Point(456, 558)
        Me.passage9.Name = "passage9"
        Me.passage9.Size = New System.Drawing.Size(95, 67)
        Me.passage9.TabIndex = 83
        '
        'passage8
        '
        Me.passage8.BackColor = System.Drawing.SystemColors.Control
        Me.passage8.Location = New System.Drawing.Point(350, 661)
        Me.passage8.Name = "passage8"
        Me.passage8.Size = New System.Drawing.Size(95, 67)
        Me.passage8.TabIndex = 82
        '
        'passage7
        '
        Me.passage7.BackColor = System.Drawing.SystemColors.Control
        Me.passage7.Location = New System.Drawing.Point(148, 648)
        Me.passage7.Name = "passage7"
        Me.passage7.Size = New System.Drawing.Size(95, 67)
        Me.passage7.TabIndex = 81
        '
        'passage6
        '
        Me.passage6.BackColor = System.Drawing.SystemColors.Control
        Me.passage6.Location = New System.Drawing.Point(58, 558)
        Me.passage6.Name = "passage6"
        Me.passage6.Size = New System.Drawing.Size(95, 67)
        Me.passage6.TabIndex = 80
        '
        'passage5
        '
        Me.passage5.BackColor = System.Drawing.SystemColors.Control
        Me.passage5.Location = New System.Drawing.Point(48, 358)
        Me.passage5.Name = "passage5"
        Me.passage5.Size = New System.Drawing.Size(95, 67)
        Me.passage5.TabIndex = 79
        '
        'passage4
        '
        Me.passage4.BackColor = System.Drawing.SystemColors.Control
        Me.passage4.Location = New System.Drawing.Point(58, 154)
        Me.passage4.Name = "passage4"
        Me.passage4.Size = New System.Drawing.Size(95, 67)
        Me.passage4.TabIndex = 78
        '
        'passage3
        '
        Me.passage3.BackColor = System.Drawing.SystemColors.Control
        Me.passage3.Location = New System.Drawing.Point(239, 154)
        Me.passage3.Name = "passage3"
        Me.passage3.Size = New System.Drawing.Size(95, 67)
        Me.passage3.TabIndex = 77
        '
        'passage2
        '
        Me.passage2.BackColor = System.Drawing.SystemColors.Control
        Me.passage2.Location = New System.Drawing.Point(1447, 154)
        Me.passage2.Name = "passage2"
        Me.passage2.Size = New System.Drawing.Size(95, 67)
        Me.passage2.TabIndex = 76
        '
        'passage1
        '
        Me.passage1.BackColor = System.Drawing.SystemColors.Control
        Me.passage1.Location = New System.Drawing.Point(141, 58)
        Me.passage1.Name = "passage1"
        Me.passage1.Size = New System.Drawing.Size(95, 67)
        Me.passage1.TabIndex = 75
        '
        'hwall6
        '
        Me.hwall6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall6.Location = New System.Drawing.Point(-11, 1012)
        Me.hwall6.Name = "hwall6"
        Me.hwall6.Size = New System.Drawing.Size(1920, 10)
        Me.hwall6.TabIndex = 74
        '
        'hwall5
        '
        Me.hwall5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall5.Location = New System.Drawing.Point(-11, 780)
        Me.hwall5.Name = "hwall5"
        Me.hwall5.Size = New System.Drawing.Size(1920, 10)
        Me.hwall5.TabIndex = 73
        '
        'hwall4
        '
        Me.hwall4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall4.Location = New System.Drawing.Point(-5, 580)
        Me.hwall4.Name = "hwall4"
        Me.hwall4.Size = New System.Drawing.Size(1920, 10)
        Me.hwall4.TabIndex = 72
        '
        'hwall3
        '
        Me.hwall3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall3.Location = New System.Drawing.Point(-11, 380)
        Me.hwall3.Name = "hwall3"
        Me.hwall3.Size = New System.Drawing.Size(1920, 10)
        Me.hwall3.TabIndex = 71
        '
        'hwall2
        '
        Me.hwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall2.Location = New System.Drawing.Point(-11, 180)
        Me.hwall2.Name = "hwall2"
        Me.hwall2.Size = New System.Drawing.Size(1920, 10)
        Me.hwall2.TabIndex = 70
        '
        'hwall1
        '
        Me.hwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall1.Location = New System.Drawing.Point(-11, -20)
        Me.hwall1.Name = "hwall1"
        Me.hwall1.Size = New System.Drawing.Size(1920, 10)
        Me.hwall1.TabIndex = 69
        '
        'vwall10
        '
        Me.vwall10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall10.Location = New System.Drawing.Point(1789, -20)
        Me.vwall10.Name = "vwall10"
        Me.vwall10.Size = New System.Drawing.Size(10, 1080)
        Me.vwall10.TabIndex = 68
        '
        'vwall9
        '
        Me.vwall9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall9.Location = New System.Drawing.Point(1589, -20)
        Me.vwall9.Name = "vwall9"
        Me.vwall9.Size = New System.Drawing.Size(10, 1080)
        Me.vwall9.TabIndex = 67
        '
        'vwall8
        '
        Me.vwall8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall8.Location = New System.Drawing.Point(1389, -20)
        Me.vwall8.Name = "vwall8"
        Me.vwall8.Size = New System.Drawing.Size(10, 1080)
        Me.vwall8.TabIndex = 66
        '
        'vwall7
        '
        Me.vwall7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall7.Location = New System.Drawing.Point(1195, -20)
        Me.vwall7.Name = "vwall7"
        Me.vwall7.Size = New System.Drawing.Size(10, 1080)
        Me.vwall7.TabIndex = 65
        '
        'vwall6
        '
        Me.vwall6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall6.Location = New System.Drawing.Point(989, -20)
        Me.vwall6.Name = "vwall6"
        Me.vwall6.Size = New System.Drawing.Size(10, 1080)
        Me.vwall6.TabIndex = 64
        '
        'vwall5
        '
        Me.vwall5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall5.Location = New System.Drawing.Point(787, -20)
        Me.vwall5.Name = "vwall5"
        Me.vwall5.Size = New System.Drawing.Size(10, 1080)
        Me.vwall5.TabIndex = 63
        '
        'vwall4
        '
        Me.vwall4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall4.Location = New System.Drawing.Point(587, -20)
        Me.vwall4.Name = "vwall4"
        Me.vwall4.Size = New System.Drawing.Size(10, 1080)
        Me.vwall4.TabIndex = 62
        '
        'vwall3
        '
        Me.vwall3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall3.Location = New System.Drawing.Point(389, -20)
        Me.vwall3.Name = "vwall3"
        Me.vwall3.Size = New System.Drawing.Size(10, 1080)
        Me.vwall3.TabIndex = 61
        '
        'vwall2
        '
        Me.vwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall2.Location = New System.Drawing.Point(189, -20)
        Me.vwall2.Name = "vwall2"
        Me.vwall2.Size = New System.Drawing.Size(10, 1080)
        Me.vwall2.TabIndex = 60
        '
        'vwall1
        '
        Me.vwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall1.Location = New System.Drawing.Point(-11, -20)
        Me.vwall1.Name = "vwall1"
        Me.vwall1.Size = New System.Drawing.Size(10, 1080)
        Me.vwall1.TabIndex = 59
        '
        'backpassage
        '
        Me.backpassage.BackColor = System.Drawing.Color.Gold
        Me.backpassage.Location = New System.Drawing.Point(5, 469)
        Me.backpassage.Name = "backpassage"
        Me.backpassage.Size = New System.Drawing.Size(47, 111)
        Me.backpassage.TabIndex = 117
        '
        'secondlevel
        '
        Me.secondlevel.Location = New System.Drawing.Point(-5, 0)
        Me.secondlevel.Name = "secondlevel"
        Me.secondlevel.Size = New System.Drawing.Size(183, 41)
        Me.secondlevel.TabIndex = 118
        Me.secondlevel.Text = vbCrLf
        Me.secondlevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'truth1
        '
        Me.truth1.BackColor = System.Drawing.Color.Salmon
        Me.truth1.Location = New System.Drawing.Point(181, 79)
        Me.truth1.Name = "truth1"
        Me.truth1.Size = New System.Drawing.Size(18, 14)
        Me.truth1.TabIndex = 119
        Me.truth1.Visible = False
        '
        'truth2
        '
        Me.truth2.BackColor = System.Drawing.Color.Salmon
        Me.truth2.Location = New System.Drawing.Point(1381, 58)
        Me.truth2.Name = "truth2"
        Me.truth2.Size = New System.Drawing.Size(18, 14)
        Me.truth2.TabIndex = 120
        Me.truth2.Visible = False
        '
        'truth3
        '
        Me.truth3.BackColor = System.Drawing.Color.Salmon
        Me.truth3.Location = New System.Drawing.Point(1581, 58)
        Me.truth3.Name = "truth3"
        Me.truth3.Size = New System.Drawing.Size(18, 14)
        Me.truth3.TabIndex = 121
        Me.truth3.Visible = False
        '
        'truth4
        '
        Me.truth4.BackColor = System.Drawing.Color.Salmon
        Me.truth4.Location = New System.Drawing.Point(1781, 58)
        Me.truth4.Name = "truth4"
        Me.truth4.Size = New System.Drawing.Size(18, 14)
        Me.truth4.TabIndex = 122
        Me.truth4.Visible = False
        '
        'truth5
        '
        Me.truth5.BackColor = System.Drawing.Color.Salmon
        Me.truth5.Location = New System.Drawing.Point(92, 176)
        Me.truth5.Name = "truth5"
        Me.truth5.Size = New System.Drawing.Size(18, 14)
        Me.truth5.TabIndex = 123
        Me.truth5.Visible = False
        '
        'truth6
        '
        Me.truth6.BackColor = System.Drawing.Color.Salmon
        Me.truth6.Location = New System.Drawing.Point(279, 176)
        Me.truth6.Name = "truth6"
        Me.truth6.Size = New System.Drawing.Size(18, 14)
        Me.truth6.TabIndex = 124
        Me.truth6.Visible = False
        '
        'truth7
        '
        Me.truth7.BackColor = System.Drawing.Color.Salmon
        Me.truth7.Location = New System.Drawing.Point(681, 176)
        Me.truth7.Name = "truth7"
        Me.truth7.Size = New System.Drawing.Size(18, 14)
        Me.truth7.TabIndex = 125
        Me.truth7.Visible = False
        '
        'truth8
        '
        Me.truth8.BackColor = System.Drawing.Color.Salmon
        Me.truth8.Location = New System.Drawing.Point(875, 176)
        Me.truth8.Name = "truth8"
        Me.truth8.Size = New System.Drawing.Size(18, 14)
        Me.truth8.TabIndex = 126
        Me.truth8.Visible = False
        '
        'truth9
        '
        Me.truth9.BackColor = System.Drawing.Color.Salmon
        Me.truth9.Location = New System.Drawing.Point(1089, 176)
        Me.truth9.Name = "truth9"
        Me.truth9.Size = New System.Drawing.Size(18, 14)
        Me.truth9.TabIndex = 127
        Me.truth9.Visible = False
        '
        'truth10
        '
        Me.truth10.BackColor = System.Drawing.Color.Salmon
        Me.truth10.Location = New System.Drawing.Point(1294, 176)
        Me.truth10.Name = "truth10"
        Me.truth10.Size = New System.Drawing.Size(18, 14)
        Me.truth10.TabIndex = 128
        Me.truth10.Visible = False
        '
        'truth11
        '
        Me.truth11.BackColor = System.Drawing.Color.Salmon
        Me.truth11.Location = New System.Drawing.Point(1483, 180)
        Me.truth11.Name = "truth11"
        Me.truth11.Size = New System.Drawing.Size(18, 14)
        Me.truth11.TabIndex = 129
        Me.truth11.Visible = False
        '
        'truth12
        '
        Me.truth12.BackColor = System.Drawing.Color.Salmon
        Me.truth12.Location = New System.Drawing.Point(779, 260)
        Me.truth12.Name = "truth12"
        Me.truth12.Size = New System.Drawing.Size(18, 14)
        Me.truth12.TabIndex = 130
        Me.truth12.Visible = False
        '
        'truth13
        '
        Me.truth13.BackColor = System.Drawing.Color.Salmon
        Me.truth13.Location = New System.Drawing.Point(1187, 260)
        Me.truth13.Name = "truth13"
        Me.truth13.Size = New System.Drawing.Size(18, 14)
        Me.truth13.TabIndex = 131
        Me.truth13.Visible = False
        '
        'truth14
        '
        Me.truth14.BackColor = System.Drawing.Color.Salmon
        Me.truth14.Location = New System.Drawing.Point(1789, 260)
        Me.truth14.Name = "truth14"
        Me.truth14.Size = New System.Drawing.Size(18, 14)
        Me.truth14.TabIndex = 132
        Me.truth14.Visible = False
        '
        'truth15
        '
        Me.truth15.BackColor = System.Drawing.Color.Salmon
        Me.truth15.Location = New System.Drawing.Point(92, 380)
        Me.truth15.Name = "truth15"
        Me.truth15.Size = New System.Drawing.Size(18, 14)
        Me.truth15.TabIndex = 133
        Me.truth15.Visible = False
        '
        'truth16
        '
        Me.truth16.BackColor = System.Drawing.Color.Salmon
        Me.truth16.Location = New System.Drawing.Point(681, 376)
        Me.truth16.Name = "truth16"
        Me.truth16.Size = New System.Drawing.Size(18, 14)
        Me.truth16.TabIndex = 134
        Me.truth16.Visible = False
        '
        'truth17
        '
        Me.truth17.BackColor = System.Drawing.Color.Salmon
        Me.truth17.Location = New System.Drawing.Point(875, 380)
        Me.truth17.Name = "truth17"
        Me.truth17.Size = New System.Drawing.Size(18, 14)
        Me.truth17.TabIndex = 135
        Me.truth17.Visible = False
        '
        'truth18
        '
        Me.truth18.BackColor = System.Drawing.Color.Salmon
        Me.truth18.Location = New System.Drawing.Point(1099, 380)
        Me.truth18.Name = "truth18"
        Me.truth18.Size = New System.Drawing.Size(18, 14)
        Me.truth18.TabIndex = 136
        Me.truth18.Visible = False
        '
        'truth19
        '
        Me.truth19.BackColor = System.Drawing.Color.Salmon
        Me.truth19.Location = New System.Drawing.Point(1682, 376)
        Me.truth19.Name = "truth19"
        Me.truth19.Size = New System.Drawing.Size(18, 14)
        Me.truth19.TabIndex = 137
        Me.truth19.Visible = False
        '
        'truth20
        '
        Me.truth20.BackColor = System.Drawing.Color.Salmon
        Me.truth20.Location = New System.Drawing.Point(181, 469)
        Me.truth20.Name = "truth20"
        Me.truth20.Size = New System.Drawing.Size(18, 14)
        Me.truth20.TabIndex = 138
        Me.truth20.Visible = False
        '
        'truth21
        '
        Me.truth21.BackColor = System.Drawing.Color.Salmon
        Me.truth21.Location = New System.Drawing.Point(579, 469)
        Me.truth21.Name = "truth21"
        Me.truth21.Size = New System.Drawing.Size(18, 14)
        Me.truth21.TabIndex = 139
        Me.truth21.Visible = False
        '
        'truth22
        '
        Me.truth22.BackColor = System.Drawing.Color.Salmon
        Me.truth22.Location = New System.Drawing.Point(779, 469)
        Me.truth22.Name = "truth22"
        Me.truth22.Size = New System.Drawing.Size(18, 14)
        Me.truth22.TabIndex = 140
        Me.truth22.Visible = False
        '
        'truth23
        '
        Me.truth23.BackColor = System.Drawing.Color.Salmon
        Me.truth23.Location = New System.Drawing.Point(981, 469)
        Me.truth23.Name = "truth23"
        Me.truth23.Size = New System.Drawing.Size(18, 14)
        Me.truth23.TabIndex = 141
        Me.truth23.Visible = False
        '
        'truth24
        '
        Me.truth24.BackColor = System.Drawing.Color.Salmon
        Me.truth24.Location = New System.Drawing.Point(1187, 469)
        Me.truth24.Name = "truth24"
        Me.truth24.Size = New System.Drawing.Size(18, 14)
        Me.truth24.TabIndex = 142
        Me.truth24.Visible = False
        '
        'truth25
        '
        Me.truth25.BackColor = System.Drawing.Color.Salmon
        Me.truth25.Location = New System.Drawing.Point(1381, 469)
        Me.truth25.Name = "truth25"
        Me.truth25.Size = New System.Drawing.Size(18, 14)
        Me.truth25.TabIndex = 143
        Me.truth25.Visible = False
        '
        'truth26
        '
        Me.truth26.BackColor = System.Drawing.Color.Salmon
        Me.truth26.Location = New System.Drawing.Point(1581, 469)
        Me.truth26.Name = "truth26"
        Me.truth26.Size = New System.Drawing.Size(18, 14)
        Me.truth26.TabIndex = 144
        Me.truth26.Visible = False
        '
        'truth27
        '
        Me.truth27.BackColor = System.Drawing.Color.Salmon
        Me.truth27.Location = New System.Drawing.Point(92, 576)
        Me.truth27.Name = "truth27"
        Me.truth27.Size = New System.Drawing.Size(18, 14)
        Me.truth27.TabIndex = 145
        Me.truth27.Visible = False
        '
        'truth28
        '
        Me.truth28.BackColor = System.Drawing.Color.Salmon
        Me.truth28.Location = New System.Drawing.Point(493, 576)
        Me.truth28.Name = "truth28"
        Me.truth28.Size = New System.Drawing.Size(18, 14)
        Me.truth28.TabIndex = 146
        Me.truth28.Visible = False
        '
        'truth29
        '
        Me.truth29.BackColor = System.Drawing.Color.Salmon
        Me.truth29.Location = New System.Drawing.Point(181, 680)
        Me.truth29.Name = "truth29"
        Me.truth29.Size = New System.Drawing.Size(18, 14)
        Me.truth29.TabIndex = 147
        Me.truth29.Visible = False
        '
        'truth30
        '
        Me.truth30.BackColor = System.Drawing.Color.Salmon
        Me.truth30.Location = New System.Drawing.Point(381, 680)
        Me.truth30.Name = "truth30"
        Me.truth30.Size = New System.Drawing.Size(18, 14)
        Me.truth30.TabIndex = 148
        Me.truth30.Visible = False
        '
        'truth31
        '
        Me.truth31.BackColor = System.Drawing.Color.Salmon
        Me.truth31.Location = New System.Drawing.Point(92, 776)
        Me.truth31.Name = "truth31"
        Me.truth31.Size = New System.Drawing.Size(18, 14)
        Me.truth31.TabIndex = 149
        Me.truth31.Visible = False
        '
        'truth32
        '
        Me.truth32.BackColor = System.Drawing.Color.Salmon
        Me.truth32.Location = New System.Drawing.Point(681, 776)
        Me.truth32.Name = "truth32"
        Me.truth32.Size = New System.Drawing.Size(18, 14)
        Me.truth32.TabIndex = 150
        Me.truth32.Visible = False
        '
        'truth33
        '
        Me.truth33.BackColor = System.Drawing.Color.Salmon
        Me.truth33.Location = New System.Drawing.Point(886, 776)
        Me.truth33.Name = "truth33"
        Me.truth33.Size = New System.Drawing.Size(18, 14)
        Me.truth33.TabIndex = 151
        Me.truth33.Visible = False
        '
        'truth34
        '
        Me.truth34.BackColor = System.Drawing.Color.Salmon
        Me.truth34.Location = New System.Drawing.Point(181, 878)
        Me.truth34.Name = "truth34"
        Me.truth34.Size = New System.Drawing.Size(18, 14)
        Me.truth34.TabIndex = 152
        Me.truth34.Visible = False
        '
        'truth35
        '
        Me.truth35.BackColor = System.Drawing.Color.Salmon
        Me.truth35.Location = New System.Drawing.Point(381, 878)
        Me.truth35.Name = "truth35"
        Me.truth35.Size = New System.Drawing.Size(18, 14)
        Me.truth35.TabIndex = 153
        Me.truth35.Visible = False
        '
        'truth36
        '
        Me.truth36.BackColor = System.Drawing.Color.Salmon
        Me.truth36.Location = New System.Drawing.Point(579, 878)
        Me.truth36.Name = "truth36"
        Me.truth36.Size = New System.Drawing.Size(18, 14)
        Me.truth36.TabIndex = 154
        Me.truth36.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.truth36)
        Me.Controls.Add(Me.truth35)
        Me.Controls.Add(Me.truth34)
        Me.Controls.Add(Me.truth33)
        Me.Controls.Add(Me.truth32)
        Me.Controls.Add(Me.truth31)
        Me.Controls.Add(Me.truth30)
        Me.Controls.Add(Me.truth29)
        Me.Controls.Add(Me.truth28)
        Me.Controls.Add(Me.truth27)
        Me.Controls.Add(Me.truth26)
        Me.Controls.Add(Me.truth25)
        Me.Controls.Add(Me.truth24)
        Me.Controls.Add(Me.truth23)
        Me.Controls.Add(Me.truth22)
        Me.Controls.Add(Me.truth21)
        Me.Controls.Add(Me.truth20)
        Me.Controls.Add(Me.truth19)
        Me.Controls.Add(Me.truth18)
        Me.Controls.Add(Me.truth17)
        Me.Controls.Add(Me.truth16)
        Me.Controls.Add(Me.truth15)
        Me.Controls.Add(Me.truth14)
        Me.Controls.Add(Me.truth13)
        Me.Controls.Add(Me.truth12)
        Me.Controls.Add(Me.truth11)
        Me.Controls.Add(Me.truth10)
        Me.Controls.Add(Me.truth9)
        Me.Controls.Add(Me.truth8)
        Me.Controls.Add(Me.truth7)
        Me.Controls.Add(Me.truth6)
        Me.Controls.Add(Me.truth5)
        Me.Controls.Add(Me.truth4)
        Me.Controls.Add(Me.truth3)
        Me.Controls.Add(Me.truth2)
        Me.Controls.Add(Me.truth1)
        Me.Controls.Add(Me.secondlevel)
        Me.Controls.Add(Me.backpassage)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.passage38)
        Me.Controls.Add(Me.passage37)
        Me.Controls.Add(Me.passage36)
        Me.Controls.Add(Me.passage34)
        Me.Controls.Add(Me.passage33)
        Me.Controls.Add(Me.passage32)
        Me.Controls.Add(Me.passage31)
        Me.Controls.Add(Me.passage30)
        Me.Controls.Add(Me.passage29)
        Me.Controls.Add(Me.cheatbox)
        Me.Controls.Add(Me.passage28)
        Me.Controls.Add(Me.passage27)
        Me.Controls.Add(Me.passage26)
        Me.Controls.Add(Me.passage24)
        Me.Controls.Add(Me.passage23)
        Me.Controls.Add(Me.passage22)
        Me.Controls.Add(Me.passage21)
        Me.Controls.Add(Me.passage20)
        Me.Controls.Add(Me.passage19)
        Me.Controls.Add(Me.passage18)
        Me.Controls.Add(Me.passage17)
        Me.Controls.Add(Me.passage16)
        Me.Controls.Add(Me.passage15)
        Me.Controls.Add(Me.pathwayforward)
        Me.Controls.Add(Me.passage14)
        Me.Controls.Add(Me.vwall11)
        Me.Controls.Add(Me.passage13)
        Me.Controls.Add(Me.Keyred)
        Me.Controls.Add(Me.passage12)
        Me.Controls.Add(Me.passage11)
        Me.Controls.Add(Me.passage10)
        Me.Controls.Add(Me.passage9)
        Me.Controls.Add(Me.passage8)
        Me.Controls.Add(Me.passage7)
        Me.Controls.Add(Me.passage6)
        Me.Controls.Add(Me.passage5)
        Me.Controls.Add(Me.passage4)
        Me.Controls.Add(Me.passage3)
        Me.Controls.Add(Me.passage2)
        Me.Controls.Add(Me.passage1)
        Me.Controls.Add(Me.hwall6)
        Me.Controls.Add(Me.hwall5)
        Me.Controls.Add(Me.hwall4)
        Me.Controls.Add(Me.hwall3)
        Me.Controls.Add(Me.hwall2)
        Me.Controls.Add(Me.hwall1)
        Me.Controls.Add(Me.vwall10)
        Me.Controls.Add(Me.vwall9)
        Me.Controls.Add(Me.vwall8)
        Me.Controls.Add(Me.vwall7)
        Me.Controls.Add(Me.vwall6)
        Me.Controls.Add(Me.vwall5)
        Me.Controls.Add(Me.vwall4)
        Me.Controls.Add(Me.vwall3)
        Me.Controls.Add(Me.vwall2)
        Me.Controls.Add(Me.vwall1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Keyred, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents player As Label
    Friend WithEvents passage38 As Label
    Friend WithEvents passage37 As Label
    Friend WithEvents passage36 As Label
    Friend WithEvents passage34 As Label
    Friend WithEvents passage33 As Label
    Friend WithEvents passage32 As Label
    Friend WithEvents passage31 As Label
    Friend WithEvents passage30 As Label
    Friend WithEvents passage29 As Label
    Friend WithEvents cheatbox As Label
    Friend WithEvents passage28 As Label
    Friend WithEvents passage27 As Label
    Friend WithEvents passage26 As Label
    Friend WithEvents passage24 As Label
    Friend WithEvents passage23 As Label
    Friend WithEvents passage22 As Label
    Friend WithEvents passage21 As Label
    Friend WithEvents passage20 As Label
    Friend WithEvents passage19 As Label
    Friend WithEvents passage18 As Label
    Friend WithEvents passage17 As Label
    Friend WithEvents passage16 As Label
    Friend WithEvents passage15 As Label
    Friend WithEvents pathwayforward As Label
    Friend WithEvents passage14 As Label
    Friend WithEvents vwall11 As Label
    Friend WithEvents passage13 As Label
    Friend WithEvents Keyred As PictureBox
    Friend WithEvents passage12 As Label
    Friend WithEvents passage11 As Label
    Friend WithEvents passage10 As Label
    Friend WithEvents passage9 As Label
    Friend WithEvents passage8 As Label
    Friend WithEvents passage7 As Label
    Friend WithEvents passage6 As Label
    Friend WithEvents passage5 As Label
    Friend WithEvents passage4 As Label
    Friend WithEvents passage3 As Label
    Friend WithEvents passage2 As Label
    Friend WithEvents passage1 As Label
    Friend WithEvents hwall6 As Label
    Friend WithEvents hwall5 As Label
    Friend WithEvents hwall4 As Label
    Friend WithEvents hwall3 As Label
    Friend WithEvents hwall2 As Label
    Friend WithEvents hwall1 As Label
    Friend WithEvents vwall10 As Label
    Friend WithEvents vwall9 As Label
    Friend WithEvents vwall8 As Label
    Friend WithEvents vwall7 As Label
    Friend WithEvents vwall6 As Label
    Friend WithEvents vwall5 As Label
    Friend WithEvents vwall4 As Label
    Friend WithEvents vwall3 As Label
    Friend WithEvents vwall2 As Label
    Friend WithEvents vwall1 As Label
    Friend WithEvents backpassage As Label
    Friend WithEvents secondlevel As Label
    Friend WithEvents truth1 As Label
    Friend WithEvents truth2 As Label
    Friend WithEvents truth3 As Label
    Friend WithEvents truth4 As Label
    Friend WithEvents truth5 As Label
    Friend WithEvents truth6 As Label
    Friend WithEvents truth7 As Label
    Friend WithEvents truth8 As Label
    Friend WithEvents truth9 As Label
    Friend WithEvents truth10 As Label
    Friend WithEvents truth11 As Label
    Friend WithEvents truth12 As Label
    Friend WithEvents truth13 As Label
    Friend WithEvents truth14 As Label
    Friend WithEvents truth15 As Label
    Friend WithEvents truth16 As Label
    Friend WithEvents truth17 As Label
    Friend WithEvents truth18 As Label
    Friend WithEvents truth19 As Label
    Friend WithEvents truth20 As Label
    Friend WithEvents truth21 As Label
    Friend WithEvents truth22 As Label
    Friend WithEvents truth23 As Label
    Friend WithEvents truth24 As Label
    Friend WithEvents truth25 As Label
    Friend WithEvents truth26 As Label
    Friend WithEvents truth27 As Label
    Friend WithEvents truth28 As Label
    Friend WithEvents truth29 As Label
    Friend WithEvents truth30 As Label
    Friend WithEvents truth31 As Label
    Friend WithEvents truth32 As Label
    Friend WithEvents truth33 As Label
    Friend WithEvents truth34 As Label
    Friend WithEvents truth35 As Label
    Friend WithEvents truth36 As Label
    Friend WithEvents Timer3 As Timer
End Class
