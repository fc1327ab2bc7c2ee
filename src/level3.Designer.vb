<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class level3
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
        Me.truth36 = New System.Windows.Forms.Label()
        Me.truth35 = New System.Windows.Forms.Label()
        Me.truth34 = New System.Windows.Forms.Label()
        Me.truth33 = New System.Windows.Forms.Label()
        Me.truth32 = New System.Windows.Forms.Label()
        Me.truth31 = New System.Windows.Forms.Label()
        Me.truth30 = New System.Windows.Forms.Label()
        Me.truth29 = New System.Windows.Forms.Label()
        Me.truth28 = New System.Windows.Forms.Label()
        Me.truth27 = New System.Windows.Forms.Label()
        Me.truth26 = New System.Windows.Forms.Label()
        Me.truth25 = New System.Windows.Forms.Label()
        Me.truth24 = New System.Windows.Forms.Label()
        Me.truth23 = New System.Windows.Forms.Label()
        Me.truth22 = New System.Windows.Forms.Label()
        Me.truth21 = New System.Windows.Forms.Label()
        Me.truth20 = New System.Windows.Forms.Label()
        Me.truth19 = New System.Windows.Forms.Label()
        Me.truth18 = New System.Windows.Forms.Label()
        Me.truth17 = New System.Windows.Forms.Label()
        Me.truth16 = New System.Windows.Forms.Label()
        Me.truth15 = New System.Windows.Forms.Label()
        Me.truth14 = New System.Windows.Forms.Label()
        Me.truth13 = New System.Windows.Forms.Label()
        Me.truth12 = New System.Windows.Forms.Label()
        Me.truth11 = New System.Windows.Forms.Label()
        Me.truth10 = New System.Windows.Forms.Label()
        Me.truth9 = New System.Windows.Forms.Label()
        Me.truth8 = New System.Windows.Forms.Label()
        Me.truth7 = New System.Windows.Forms.Label()
        Me.truth6 = New System.Windows.Forms.Label()
        Me.truth5 = New System.Windows.Forms.Label()
        Me.truth4 = New System.Windows.Forms.Label()
        Me.truth3 = New System.Windows.Forms.Label()
        Me.truth2 = New System.Windows.Forms.Label()
        Me.truth1 = New System.Windows.Forms.Label()
        Me.backpassage = New System.Windows.Forms.Label()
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
        Me.passage14 = New System.Windows.Forms.Label()
        Me.vwall11 = New System.Windows.Forms.Label()
        Me.passage13 = New System.Windows.Forms.Label()
        Me.Keyfinal = New System.Windows.Forms.PictureBox()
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
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.keyfalse1 = New System.Windows.Forms.PictureBox()
        Me.Keyfalse2 = New System.Windows.Forms.PictureBox()
        CType(Me.Keyfinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keyfalse1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Keyfalse2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'truth36
        '
        Me.truth36.BackColor = System.Drawing.Color.Salmon
        Me.truth36.Location = New System.Drawing.Point(579, 270)
        Me.truth36.Name = "truth36"
        Me.truth36.Size = New System.Drawing.Size(18, 14)
        Me.truth36.TabIndex = 249
        Me.truth36.Visible = False
        '
        'truth35
        '
        Me.truth35.BackColor = System.Drawing.Color.Salmon
        Me.truth35.Location = New System.Drawing.Point(381, 282)
        Me.truth35.Name = "truth35"
        Me.truth35.Size = New System.Drawing.Size(18, 14)
        Me.truth35.TabIndex = 248
        Me.truth35.Visible = False
        '
        'truth34
        '
        Me.truth34.BackColor = System.Drawing.Color.Salmon
        Me.truth34.Location = New System.Drawing.Point(1781, 680)
        Me.truth34.Name = "truth34"
        Me.truth34.Size = New System.Drawing.Size(18, 14)
        Me.truth34.TabIndex = 247
        Me.truth34.Visible = False
        '
        'truth33
        '
        Me.truth33.BackColor = System.Drawing.Color.Salmon
        Me.truth33.Location = New System.Drawing.Point(886, 776)
        Me.truth33.Name = "truth33"
        Me.truth33.Size = New System.Drawing.Size(18, 14)
        Me.truth33.TabIndex = 246
        Me.truth33.Visible = False
        '
        'truth32
        '
        Me.truth32.BackColor = System.Drawing.Color.Salmon
        Me.truth32.Location = New System.Drawing.Point(981, 69)
        Me.truth32.Name = "truth32"
        Me.truth32.Size = New System.Drawing.Size(18, 14)
        Me.truth32.TabIndex = 245
        Me.truth32.Visible = False
        '
        'truth31
        '
        Me.truth31.BackColor = System.Drawing.Color.Salmon
        Me.truth31.Location = New System.Drawing.Point(92, 776)
        Me.truth31.Name = "truth31"
        Me.truth31.Size = New System.Drawing.Size(18, 14)
        Me.truth31.TabIndex = 244
        Me.truth31.Visible = False
        '
        'truth30
        '
        Me.truth30.BackColor = System.Drawing.Color.Salmon
        Me.truth30.Location = New System.Drawing.Point(381, 680)
        Me.truth30.Name = "truth30"
        Me.truth30.Size = New System.Drawing.Size(18, 14)
        Me.truth30.TabIndex = 243
        Me.truth30.Visible = False
        '
        'truth29
        '
        Me.truth29.BackColor = System.Drawing.Color.Salmon
        Me.truth29.Location = New System.Drawing.Point(181, 680)
        Me.truth29.Name = "truth29"
        Me.truth29.Size = New System.Drawing.Size(18, 14)
        Me.truth29.TabIndex = 242
        Me.truth29.Visible = False
        '
        'truth28
        '
        Me.truth28.BackColor = System.Drawing.Color.Salmon
        Me.truth28.Location = New System.Drawing.Point(493, 576)
        Me.truth28.Name = "truth28"
        Me.truth28.Size = New System.Drawing.Size(18, 14)
        Me.truth28.TabIndex = 241
        Me.truth28.Visible = False
        '
        'truth27
        '
        Me.truth27.BackColor = System.Drawing.Color.Salmon
        Me.truth27.Location = New System.Drawing.Point(92, 576)
        Me.truth27.Name = "truth27"
        Me.truth27.Size = New System.Drawing.Size(18, 14)
        Me.truth27.TabIndex = 240
        Me.truth27.Visible = False
        '
        'truth26
        '
        Me.truth26.BackColor = System.Drawing.Color.Salmon
        Me.truth26.Location = New System.Drawing.Point(1676, 380)
        Me.truth26.Name = "truth26"
        Me.truth26.Size = New System.Drawing.Size(18, 14)
        Me.truth26.TabIndex = 239
        Me.truth26.Visible = False
        '
        'truth25
        '
        Me.truth25.BackColor = System.Drawing.Color.Salmon
        Me.truth25.Location = New System.Drawing.Point(1282, 380)
        Me.truth25.Name = "truth25"
        Me.truth25.Size = New System.Drawing.Size(18, 14)
        Me.truth25.TabIndex = 238
        Me.truth25.Visible = False
        '
        'truth24
        '
        Me.truth24.BackColor = System.Drawing.Color.Salmon
        Me.truth24.Location = New System.Drawing.Point(1187, 469)
        Me.truth24.Name = "truth24"
        Me.truth24.Size = New System.Drawing.Size(18, 14)
        Me.truth24.TabIndex = 237
        Me.truth24.Visible = False
        '
        'truth23
        '
        Me.truth23.BackColor = System.Drawing.Color.Salmon
        Me.truth23.Location = New System.Drawing.Point(981, 469)
        Me.truth23.Name = "truth23"
        Me.truth23.Size = New System.Drawing.Size(18, 14)
        Me.truth23.TabIndex = 236
        Me.truth23.Visible = False
        '
        'truth22
        '
        Me.truth22.BackColor = System.Drawing.Color.Salmon
        Me.truth22.Location = New System.Drawing.Point(779, 469)
        Me.truth22.Name = "truth22"
        Me.truth22.Size = New System.Drawing.Size(18, 14)
        Me.truth22.TabIndex = 235
        Me.truth22.Visible = False
        '
        'truth21
        '
        Me.truth21.BackColor = System.Drawing.Color.Salmon
        Me.truth21.Location = New System.Drawing.Point(579, 469)
        Me.truth21.Name = "truth21"
        Me.truth21.Size = New System.Drawing.Size(18, 14)
        Me.truth21.TabIndex = 234
        Me.truth21.Visible = False
        '
        'truth20
        '
        Me.truth20.BackColor = System.Drawing.Color.Salmon
        Me.truth20.Location = New System.Drawing.Point(181, 469)
        Me.truth20.Name = "truth20"
        Me.truth20.Size = New System.Drawing.Size(18, 14)
        Me.truth20.TabIndex = 233
        Me.truth20.Visible = False
        '
        'truth19
        '
        Me.truth19.BackColor = System.Drawing.Color.Salmon
        Me.truth19.Location = New System.Drawing.Point(1789, 498)
        Me.truth19.Name = "truth19"
        Me.truth19.Size = New System.Drawing.Size(18, 14)
        Me.truth19.TabIndex = 232
        Me.truth19.Visible = False
        '
        'truth18
        '
        Me.truth18.BackColor = System.Drawing.Color.Salmon
        Me.truth18.Location = New System.Drawing.Point(1074, 576)
        Me.truth18.Name = "truth18"
        Me.truth18.Size = New System.Drawing.Size(18, 14)
        Me.truth18.TabIndex = 231
        Me.truth18.Visible = False
        '
        'truth17
        '
        Me.truth17.BackColor = System.Drawing.Color.Salmon
        Me.truth17.Location = New System.Drawing.Point(875, 380)
        Me.truth17.Name = "truth17"
        Me.truth17.Size = New System.Drawing.Size(18, 14)
        Me.truth17.TabIndex = 230
        Me.truth17.Visible = False
        '
        'truth16
        '
        Me.truth16.BackColor = System.Drawing.Color.Salmon
        Me.truth16.Location = New System.Drawing.Point(875, 180)
        Me.truth16.Name = "truth16"
        Me.truth16.Size = New System.Drawing.Size(18, 14)
        Me.truth16.TabIndex = 229
        Me.truth16.Visible = False
        '
        'truth15
        '
        Me.truth15.BackColor = System.Drawing.Color.Salmon
        Me.truth15.Location = New System.Drawing.Point(92, 380)
        Me.truth15.Name = "truth15"
        Me.truth15.Size = New System.Drawing.Size(18, 14)
        Me.truth15.TabIndex = 228
        Me.truth15.Visible = False
        '
        'truth14
        '
        Me.truth14.BackColor = System.Drawing.Color.Salmon
        Me.truth14.Location = New System.Drawing.Point(1781, 270)
        Me.truth14.Name = "truth14"
        Me.truth14.Size = New System.Drawing.Size(18, 14)
        Me.truth14.TabIndex = 227
        Me.truth14.Visible = False
        '
        'truth13
        '
        Me.truth13.BackColor = System.Drawing.Color.Salmon
        Me.truth13.Location = New System.Drawing.Point(1187, 260)
        Me.truth13.Name = "truth13"
        Me.truth13.Size = New System.Drawing.Size(18, 14)
        Me.truth13.TabIndex = 226
        Me.truth13.Visible = False
        '
        'truth12
        '
        Me.truth12.BackColor = System.Drawing.Color.Salmon
        Me.truth12.Location = New System.Drawing.Point(779, 58)
        Me.truth12.Name = "truth12"
        Me.truth12.Size = New System.Drawing.Size(18, 14)
        Me.truth12.TabIndex = 225
        Me.truth12.Visible = False
        '
        'truth11
        '
        Me.truth11.BackColor = System.Drawing.Color.Salmon
        Me.truth11.Location = New System.Drawing.Point(1381, 270)
        Me.truth11.Name = "truth11"
        Me.truth11.Size = New System.Drawing.Size(18, 14)
        Me.truth11.TabIndex = 224
        Me.truth11.Visible = False
        '
        'truth10
        '
        Me.truth10.BackColor = System.Drawing.Color.Salmon
        Me.truth10.Location = New System.Drawing.Point(1581, 270)
        Me.truth10.Name = "truth10"
        Me.truth10.Size = New System.Drawing.Size(18, 14)
        Me.truth10.TabIndex = 223
        Me.truth10.Visible = False
        '
        'truth9
        '
        Me.truth9.BackColor = System.Drawing.Color.Salmon
        Me.truth9.Location = New System.Drawing.Point(886, 576)
        Me.truth9.Name = "truth9"
        Me.truth9.Size = New System.Drawing.Size(18, 14)
        Me.truth9.TabIndex = 222
        Me.truth9.Visible = False
        '
        'truth8
        '
        Me.truth8.BackColor = System.Drawing.Color.Salmon
        Me.truth8.Location = New System.Drawing.Point(981, 680)
        Me.truth8.Name = "truth8"
        Me.truth8.Size = New System.Drawing.Size(18, 14)
        Me.truth8.TabIndex = 221
        Me.truth8.Visible = False
        '
        'truth7
        '
        Me.truth7.BackColor = System.Drawing.Color.Salmon
        Me.truth7.Location = New System.Drawing.Point(291, 176)
        Me.truth7.Name = "truth7"
        Me.truth7.Size = New System.Drawing.Size(18, 14)
        Me.truth7.TabIndex = 220
        Me.truth7.Visible = False
        '
        'truth6
        '
        Me.truth6.BackColor = System.Drawing.Color.Salmon
        Me.truth6.Location = New System.Drawing.Point(381, 79)
        Me.truth6.Name = "truth6"
        Me.truth6.Size = New System.Drawing.Size(18, 12)
        Me.truth6.TabIndex = 219
        Me.truth6.Visible = False
        '
        'truth5
        '
        Me.truth5.BackColor = System.Drawing.Color.Salmon
        Me.truth5.Location = New System.Drawing.Point(92, 176)
        Me.truth5.Name = "truth5"
        Me.truth5.Size = New System.Drawing.Size(18, 14)
        Me.truth5.TabIndex = 218
        Me.truth5.Visible = False
        '
        'truth4
        '
        Me.truth4.BackColor = System.Drawing.Color.Salmon
        Me.truth4.Location = New System.Drawing.Point(1687, 576)
        Me.truth4.Name = "truth4"
        Me.truth4.Size = New System.Drawing.Size(18, 14)
        Me.truth4.TabIndex = 217
        Me.truth4.Visible = False
        '
        'truth3
        '
        Me.truth3.BackColor = System.Drawing.Color.Salmon
        Me.truth3.Location = New System.Drawing.Point(1282, 576)
        Me.truth3.Name = "truth3"
        Me.truth3.Size = New System.Drawing.Size(18, 14)
        Me.truth3.TabIndex = 216
        Me.truth3.Visible = False
        '
        'truth2
        '
        Me.truth2.BackColor = System.Drawing.Color.Salmon
        Me.truth2.Location = New System.Drawing.Point(1389, 661)
        Me.truth2.Name = "truth2"
        Me.truth2.Size = New System.Drawing.Size(18, 14)
        Me.truth2.TabIndex = 215
        Me.truth2.Visible = False
        '
        'truth1
        '
        Me.truth1.BackColor = System.Drawing.Color.Salmon
        Me.truth1.Location = New System.Drawing.Point(181, 79)
        Me.truth1.Name = "truth1"
        Me.truth1.Size = New System.Drawing.Size(18, 12)
        Me.truth1.TabIndex = 214
        Me.truth1.Visible = False
        '
        'backpassage
        '
        Me.backpassage.BackColor = System.Drawing.Color.Red
        Me.backpassage.Location = New System.Drawing.Point(5, 69)
        Me.backpassage.Name = "backpassage"
        Me.backpassage.Size = New System.Drawing.Size(47, 111)
        Me.backpassage.TabIndex = 212
        '
        'player
        '
        Me.player.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.player.Location = New System.Drawing.Point(98, 69)
        Me.player.Name = "player"
        Me.player.Size = New System.Drawing.Size(40, 40)
        Me.player.TabIndex = 211
        '
        'passage38
        '
        Me.passage38.BackColor = System.Drawing.SystemColors.Control
        Me.passage38.Location = New System.Drawing.Point(1045, 547)
        Me.passage38.Name = "passage38"
        Me.passage38.Size = New System.Drawing.Size(95, 67)
        Me.passage38.TabIndex = 210
        '
        'passage37
        '
        Me.passage37.BackColor = System.Drawing.SystemColors.Control
        Me.passage37.Location = New System.Drawing.Point(959, 446)
        Me.passage37.Name = "passage37"
        Me.passage37.Size = New System.Drawing.Size(95, 67)
        Me.passage37.TabIndex = 209
        '
        'passage36
        '
        Me.passage36.BackColor = System.Drawing.SystemColors.Control
        Me.passage36.Location = New System.Drawing.Point(148, 446)
        Me.passage36.Name = "passage36"
        Me.passage36.Size = New System.Drawing.Size(95, 67)
        Me.passage36.TabIndex = 208
        '
        'passage34
        '
        Me.passage34.BackColor = System.Drawing.SystemColors.Control
        Me.passage34.Location = New System.Drawing.Point(1733, 648)
        Me.passage34.Name = "passage34"
        Me.passage34.Size = New System.Drawing.Size(95, 67)
        Me.passage34.TabIndex = 207
        '
        'passage33
        '
        Me.passage33.BackColor = System.Drawing.SystemColors.Control
        Me.passage33.Location = New System.Drawing.Point(1342, 648)
        Me.passage33.Name = "passage33"
        Me.passage33.Size = New System.Drawing.Size(95, 67)
        Me.passage33.TabIndex = 206
        '
        'passage32
        '
        Me.passage32.BackColor = System.Drawing.SystemColors.Control
        Me.passage32.Location = New System.Drawing.Point(1150, 446)
        Me.passage32.Name = "passage32"
        Me.passage32.Size = New System.Drawing.Size(95, 67)
        Me.passage32.TabIndex = 205
        '
        'passage31
        '
        Me.passage31.BackColor = System.Drawing.SystemColors.Control
        Me.passage31.Location = New System.Drawing.Point(1746, 241)
        Me.passage31.Name = "passage31"
        Me.passage31.Size = New System.Drawing.Size(95, 67)
        Me.passage31.TabIndex = 204
        '
        'passage30
        '
        Me.passage30.BackColor = System.Drawing.SystemColors.Control
        Me.passage30.Location = New System.Drawing.Point(941, 49)
        Me.passage30.Name = "passage30"
        Me.passage30.Size = New System.Drawing.Size(95, 67)
        Me.passage30.TabIndex = 203
        '
        'passage29
        '
        Me.passage29.BackColor = System.Drawing.SystemColors.Control
        Me.passage29.Location = New System.Drawing.Point(350, 260)
        Me.passage29.Name = "passage29"
        Me.passage29.Size = New System.Drawing.Size(95, 67)
        Me.passage29.TabIndex = 202
        '
        'cheatbox
        '
        Me.cheatbox.BackColor = System.Drawing.Color.LawnGreen
        Me.cheatbox.Location = New System.Drawing.Point(1805, 801)
        Me.cheatbox.Name = "cheatbox"
        Me.cheatbox.Size = New System.Drawing.Size(83, 211)
        Me.cheatbox.TabIndex = 201
        Me.cheatbox.Text = "click to see the answer"
        Me.cheatbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passage28
        '
        Me.passage28.BackColor = System.Drawing.SystemColors.Control
        Me.passage28.Location = New System.Drawing.Point(1246, 358)
        Me.passage28.Name = "passage28"
        Me.passage28.Size = New System.Drawing.Size(95, 67)
        Me.passage28.TabIndex = 200
        '
        'passage27
        '
        Me.passage27.BackColor = System.Drawing.SystemColors.Control
        Me.passage27.Location = New System.Drawing.Point(1646, 358)
        Me.passage27.Name = "passage27"
        Me.passage27.Size = New System.Drawing.Size(95, 67)
        Me.passage27.TabIndex = 199
        '
        'passage26
        '
        Me.passage26.BackColor = System.Drawing.SystemColors.Control
        Me.passage26.Location = New System.Drawing.Point(746, 446)
        Me.passage26.Name = "passage26"
        Me.passage26.Size = New System.Drawing.Size(95, 67)
        Me.passage26.TabIndex = 198
        '
        'passage24
        '
        Me.passage24.BackColor = System.Drawing.SystemColors.Control
        Me.passage24.Location = New System.Drawing.Point(842, 154)
        Me.passage24.Name = "passage24"
        Me.passage24.Size = New System.Drawing.Size(95, 67)
        Me.passage24.TabIndex = 197
        '
        'passage23
        '
        Me.passage23.BackColor = System.Drawing.SystemColors.Control
        Me.passage23.Location = New System.Drawing.Point(255, 145)
        Me.passage23.Name = "passage23"
        Me.passage23.Size = New System.Drawing.Size(95, 67)
        Me.passage23.TabIndex = 196
        '
        'passage22
        '
        Me.passage22.BackColor = System.Drawing.SystemColors.Control
        Me.passage22.Location = New System.Drawing.Point(941, 661)
        Me.passage22.Name = "passage22"
        Me.passage22.Size = New System.Drawing.Size(95, 67)
        Me.passage22.TabIndex = 195
        '
        'passage21
        '
        Me.passage21.BackColor = System.Drawing.SystemColors.Control
        Me.passage21.Location = New System.Drawing.Point(842, 547)
        Me.passage21.Name = "passage21"
        Me.passage21.Size = New System.Drawing.Size(95, 67)
        Me.passage21.TabIndex = 194
        '
        'passage20
        '
        Me.passage20.BackColor = System.Drawing.SystemColors.Control
        Me.passage20.Location = New System.Drawing.Point(842, 358)
        Me.passage20.Name = "passage20"
        Me.passage20.Size = New System.Drawing.Size(95, 67)
        Me.passage20.TabIndex = 193
        '
        'passage19
        '
        Me.passage19.BackColor = System.Drawing.SystemColors.Control
        Me.passage19.Location = New System.Drawing.Point(1352, 241)
        Me.passage19.Name = "passage19"
        Me.passage19.Size = New System.Drawing.Size(95, 67)
        Me.passage19.TabIndex = 192
        '
        'passage18
        '
        Me.passage18.BackColor = System.Drawing.SystemColors.Control
        Me.passage18.Location = New System.Drawing.Point(1746, 469)
        Me.passage18.Name = "passage18"
        Me.passage18.Size = New System.Drawing.Size(95, 67)
        Me.passage18.TabIndex = 191
        '
        'passage17
        '
        Me.passage17.BackColor = System.Drawing.SystemColors.Control
        Me.passage17.Location = New System.Drawing.Point(746, 38)
        Me.passage17.Name = "passage17"
        Me.passage17.Size = New System.Drawing.Size(95, 67)
        Me.passage17.TabIndex = 190
        '
        'passage16
        '
        Me.passage16.BackColor = System.Drawing.SystemColors.Control
        Me.passage16.Location = New System.Drawing.Point(1255, 547)
        Me.passage16.Name = "passage16"
        Me.passage16.Size = New System.Drawing.Size(95, 67)
        Me.passage16.TabIndex = 189
        '
        'passage15
        '
        Me.passage15.BackColor = System.Drawing.SystemColors.Control
        Me.passage15.Location = New System.Drawing.Point(1649, 547)
        Me.passage15.Name = "passage15"
        Me.passage15.Size = New System.Drawing.Size(92, 67)
        Me.passage15.TabIndex = 188
        '
        'passage14
        '
        Me.passage14.BackColor = System.Drawing.SystemColors.Control
        Me.passage14.Location = New System.Drawing.Point(48, 752)
        Me.passage14.Name = "passage14"
        Me.passage14.Size = New System.Drawing.Size(95, 67)
        Me.passage14.TabIndex = 186
        '
        'vwall11
        '
        Me.vwall11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall11.Location = New System.Drawing.Point(1899, -20)
        Me.vwall11.Name = "vwall11"
        Me.vwall11.Size = New System.Drawing.Size(10, 1080)
        Me.vwall11.TabIndex = 185
        '
        'passage13
        '
        Me.passage13.BackColor = System.Drawing.SystemColors.Control
        Me.passage13.Location = New System.Drawing.Point(1159, 241)
        Me.passage13.Name = "passage13"
        Me.passage13.Size = New System.Drawing.Size(95, 67)
        Me.passage13.TabIndex = 184
        '
        'Keyfinal
        '
        Me.Keyfinal.BackColor = System.Drawing.Color.Maroon
        Me.Keyfinal.Location = New System.Drawing.Point(1843, 298)
        Me.Keyfinal.Name = "Keyfinal"
        Me.Keyfinal.Size = New System.Drawing.Size(45, 29)
        Me.Keyfinal.TabIndex = 183
        Me.Keyfinal.TabStop = False
        '
        'passage12
        '
        Me.passage12.BackColor = System.Drawing.SystemColors.Control
        Me.passage12.Location = New System.Drawing.Point(851, 752)
        Me.passage12.Name = "passage12"
        Me.passage12.Size = New System.Drawing.Size(95, 67)
        Me.passage12.TabIndex = 182
        '
        'passage11
        '
        Me.passage11.BackColor = System.Drawing.SystemColors.Control
        Me.passage11.Location = New System.Drawing.Point(539, 241)
        Me.passage11.Name = "passage11"
        Me.passage11.Size = New System.Drawing.Size(95, 67)
        Me.passage11.TabIndex = 181
        '
        'passage10
        '
        Me.passage10.BackColor = System.Drawing.SystemColors.Control
        Me.passage10.Location = New System.Drawing.Point(539, 446)
        Me.passage10.Name = "passage10"
        Me.passage10.Size = New System.Drawing.Size(95, 67)
        Me.passage10.TabIndex = 180
        '
        'passage9
        '
        Me.passage9.BackColor = System.Drawing.SystemColors.Control
        Me.passage9.Location = New System.Drawing.Point(456, 558)
        Me.passage9.Name = "passage9"
        Me.passage9.Size = New System.Drawing.Size(95, 67)
        Me.passage9.TabIndex = 179
        '
        'passage8
        '
        Me.passage8.BackColor = System.Drawing.SystemColors.Control
        Me.passage8.Location = New System.Drawing.Point(350, 661)
        Me.passage8.Name = "passage8"
        Me.passage8.Size = New System.Drawing.Size(95, 67)
        Me.passage8.TabIndex = 178
        '
        'passage7
        '
        Me.passage7.BackColor = System.Drawing.SystemColors.Control
        Me.passage7.Location = New System.Drawing.Point(148, 648)
        Me.passage7.Name = "passage7"
        Me.passage7.Size = New System.Drawing.Size(95, 67)
        Me.passage7.TabIndex = 177
        '
        'passage6
        '
        Me.passage6.BackColor = System.Drawing.SystemColors.Control
        Me.passage6.Location = New System.Drawing.Point(58, 558)
        Me.passage6.Name = "passage6"
        Me.passage6.Size = New System.Drawing.Size(95, 67)
        Me.passage6.TabIndex = 176
        '
        'passage5
        '
        Me.passage5.BackColor = System.Drawing.SystemColors.Control
        Me.passage5.Location = New System.Drawing.Point(48, 358)
        Me.passage5.Name = "passage5"
        Me.passage5.Size = New System.Drawing.Size(95, 67)
        Me.passage5.TabIndex = 175
        '
        'passage4
        '
        Me.passage4.BackColor = System.Drawing.SystemColors.Control
        Me.passage4.Location = New System.Drawing.Point(58, 154)
        Me.passage4.Name = "passage4"
        Me.passage4.Size = New System.Drawing.Size(95, 67)
        Me.passage4.TabIndex = 174
        '
        'passage3
        '
        Me.passage3.BackColor = System.Drawing.SystemColors.Control
        Me.passage3.Location = New System.Drawing.Point(350, 49)
        Me.passage3.Name = "passage3"
        Me.passage3.Size = New System.Drawing.Size(95, 76)
        Me.passage3.TabIndex = 173
        '
        'passage2
        '
        Me.passage2.BackColor = System.Drawing.SystemColors.Control
        Me.passage2.Location = New System.Drawing.Point(1547, 241)
        Me.passage2.Name = "passage2"
        Me.passage2.Size = New System.Drawing.Size(95, 67)
        Me.passage2.TabIndex = 172
        '
        'passage1
        '
        Me.passage1.BackColor = System.Drawing.SystemColors.Control
        Me.passage1.Location = New System.Drawing.Point(141, 49)
        Me.passage1.Name = "passage1"
        Me.passage1.Size = New System.Drawing.Size(95, 76)
        Me.passage1.TabIndex = 171
        '
        'hwall6
        '
        Me.hwall6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall6.Location = New System.Drawing.Point(-11, 1012)
        Me.hwall6.Name = "hwall6"
        Me.hwall6.Size = New System.Drawing.Size(1920, 10)
        Me.hwall6.TabIndex = 170
        '
        'hwall5
        '
        Me.hwall5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall5.Location = New System.Drawing.Point(-11, 780)
        Me.hwall5.Name = "hwall5"
        Me.hwall5.Size = New System.Drawing.Size(1920, 10)
        Me.hwall5.TabIndex = 169
        '
        'hwall4
        '
        Me.hwall4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall4.Location = New System.Drawing.Point(-5, 580)
        Me.hwall4.Name = "hwall4"
        Me.hwall4.Size = New System.Drawing.Size(1920, 10)
        Me.hwall4.TabIndex = 168
        '
        'hwall3
        '
        Me.hwall3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall3.Location = New System.Drawing.Point(-11, 380)
        Me.hwall3.Name = "hwall3"
        Me.hwall3.Size = New System.Drawing.Size(1920, 10)
        Me.hwall3.TabIndex = 167
        '
        'hwall2
        '
        Me.hwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall2.Location = New System.Drawing.Point(-11, 180)
        Me.hwall2.Name = "hwall2"
        Me.hwall2.Size = New System.Drawing.Size(1920, 10)
        Me.hwall2.TabIndex = 166
        '
        'hwall1
        '
        Me.hwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall1.Location = New System.Drawing.Point(-11, -20)
        Me.hwall1.Name = "hwall1"
        Me.hwall1.Size = New System.Drawing.Size(1920, 10)
        Me.hwall1.TabIndex = 165
        '
        'vwall10
        '
        Me.vwall10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall10.Location = New System.Drawing.Point(1789, -20)
        Me.vwall10.Name = "vwall10"
        Me.vwall10.Size = New System.Drawing.Size(10, 1080)
        Me.vwall10.TabIndex = 164
        '
        'vwall9
        '
        Me.vwall9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall9.Location = New System.Drawing.Point(1589, -20)
        Me.vwall9.Name = "vwall9"
        Me.vwall9.Size = New System.Drawing.Size(10, 1080)
        Me.vwall9.TabIndex = 163
        '
        'vwall8
        '
        Me.vwall8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall8.Location = New System.Drawing.Point(1389, -20)
        Me.vwall8.Name = "vwall8"
        Me.vwall8.Size = New System.Drawing.Size(10, 1080)
        Me.vwall8.TabIndex = 162
        '
        'vwall7
        '
        Me.vwall7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall7.Location = New System.Drawing.Point(1195, -20)
        Me.vwall7.Name = "vwall7"
        Me.vwall7.Size = New System.Drawing.Size(10, 1080)
        Me.vwall7.TabIndex = 161
        '
        'vwall6
        '
        Me.vwall6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall6.Location = New System.Drawing.Point(989, -20)
        Me.vwall6.Name = "vwall6"
        Me.vwall6.Size = New System.Drawing.Size(10, 1080)
        Me.vwall6.TabIndex = 160
        '
        'vwall5
        '
        Me.vwall5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall5.Location = New System.Drawing.Point(787, -20)
        Me.vwall5.Name = "vwall5"
        Me.vwall5.Size = New System.Drawing.Size(10, 1080)
        Me.vwall5.TabIndex = 159
        '
        'vwall4
        '
        Me.vwall4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall4.Location = New System.Drawing.Point(587, -20)
        Me.vwall4.Name = "vwall4"
        Me.vwall4.Size = New System.Drawing.Size(10, 1080)
        Me.vwall4.TabIndex = 158
        '
        'vwall3
        '
        Me.vwall3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall3.Location = New System.Drawing.Point(389, -20)
        Me.vwall3.Name = "vwall3"
        Me.vwall3.Size = New System.Drawing.Size(10, 1080)
        Me.vwall3.TabIndex = 157
        '
        'vwall2
        '
        Me.vwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall2.Location = New System.Drawing.Point(189, -20)
        Me.vwall2.Name = "vwall2"
        Me.vwall2.Size = New System.Drawing.Size(10, 1080)
        Me.vwall2.TabIndex = 156
        '
        'vwall1
        '
        Me.vwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall1.Location = New System.Drawing.Point(-11, -20)
        Me.vwall1.Name = "vwall1"
        Me.vwall1.Size = New System.Drawing.Size(10, 1080)
        Me.vwall1.TabIndex = 155
        '
        'Timer3
        '
        Me.Timer3.Interval = 1
        '
        'keyfalse1
        '
        Me.keyfalse1.BackColor = System.Drawing.Color.Brown
        Me.keyfalse1.Location = New System.Drawing.Point(1843, 469)
        Me.keyfalse1.Name = "keyfalse1"
        Me.keyfalse1.Size = New System.Drawing.Size(45, 29)
        Me.keyfalse1.TabIndex = 250
        Me.keyfalse1.TabStop = False
        '
        'Keyfalse2
        '
        Me.Keyfalse2.BackColor = System.Drawing.Color.DarkRed
        Me.Keyfalse2.Location = New System.Drawing.Point(1848, 609)
        Me.Keyfalse2.Name = "Keyfalse2"
        Me.Keyfalse2.Size = New System.Drawing.Size(45, 29)
        Me.Keyfalse2.TabIndex = 251
        Me.Keyfalse2.TabStop = False
        '
        'level3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.Keyfalse2)
        Me.Controls.Add(Me.keyfalse1)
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
        Me.Controls.Add(Me.passage14)
        Me.Controls.Add(Me.vwall11)
        Me.Controls.Add(Me.passage13)
        Me.Controls.Add(Me.Keyfinal)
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
        Me.Name = "level3"
        Me.Text = "Form3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Keyfinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keyfalse1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Keyfalse2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As Timer
    Friend WithEvents truth36 As Label
    Friend WithEvents truth35 As Label
    Friend WithEvents truth34 As Label
    Friend WithEvents truth33 As Label
    Friend WithEvents truth32 As Label
    Friend WithEvents truth31 As Label
    Friend WithEvents truth30 As Label
    Friend WithEvents truth29 As Label
    Friend WithEvents truth28 As Label
    Friend WithEvents truth27 As Label
    Friend WithEvents truth26 As Label
    Friend WithEvents truth25 As Label
    Friend WithEvents truth24 As Label
    Friend WithEvents truth23 As Label
    Friend WithEvents truth22 As Label
    Friend WithEvents truth21 As Label
    Friend WithEvents truth20 As Label
    Friend WithEvents truth19 As Label
    Friend WithEvents truth18 As Label
    Friend WithEvents truth17 As Label
    Friend WithEvents truth16 As Label
    Friend WithEvents truth15 As Label
    Friend WithEvents truth14 As Label
    Friend WithEvents truth13 As Label
    Friend WithEvents truth12 As Label
    Friend WithEvents truth11 As Label
    Friend WithEvents truth10 As Label
    Friend WithEvents truth9 As Label
    Friend WithEvents truth8 As Label
    Friend WithEvents truth7 As Label
    Friend WithEvents truth6 As Label
    Friend WithEvents truth5 As Label
    Friend WithEvents truth4 As Label
    Friend WithEvents truth3 As Label
    Friend WithEvents truth2 As Label
    Friend WithEvents truth1 As Label
    Friend WithEvents backpassage As Label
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
    Friend WithEvents passage14 As Label
    Friend WithEvents vwall11 As Label
    Friend WithEvents passage13 As Label
    Friend WithEvents Keyfinal As PictureBox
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
    Friend WithEvents Timer3 As Timer
    Friend WithEvents keyfalse1 As PictureBox
    Friend WithEvents Keyfalse2 As PictureBox
End Class
