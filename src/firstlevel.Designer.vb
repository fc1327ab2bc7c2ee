<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class firstlevel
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
        Me.player = New System.Windows.Forms.Label()
        Me.Keygold = New System.Windows.Forms.PictureBox()
        Me.pathwayforward = New System.Windows.Forms.Label()
        Me.finaldoor = New System.Windows.Forms.Label()
        Me.hwall1 = New System.Windows.Forms.Label()
        Me.hwall2 = New System.Windows.Forms.Label()
        Me.vwall1 = New System.Windows.Forms.Label()
        Me.vwall2 = New System.Windows.Forms.Label()
        Me.vwall3 = New System.Windows.Forms.Label()
        Me.vwall4 = New System.Windows.Forms.Label()
        Me.vwall5 = New System.Windows.Forms.Label()
        Me.vwall6 = New System.Windows.Forms.Label()
        CType(Me.Keygold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'player
        '
        Me.player.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.player.Location = New System.Drawing.Point(95, 469)
        Me.player.Name = "player"
        Me.player.Size = New System.Drawing.Size(40, 40)
        Me.player.TabIndex = 0
        '
        'Keygold
        '
        Me.Keygold.BackColor = System.Drawing.Color.Gold
        Me.Keygold.Location = New System.Drawing.Point(580, 500)
        Me.Keygold.Name = "Keygold"
        Me.Keygold.Size = New System.Drawing.Size(45, 29)
        Me.Keygold.TabIndex = 1
        Me.Keygold.TabStop = False
        '
        'pathwayforward
        '
        Me.pathwayforward.BackColor = System.Drawing.Color.Gold
        Me.pathwayforward.Location = New System.Drawing.Point(1862, 469)
        Me.pathwayforward.Name = "pathwayforward"
        Me.pathwayforward.Size = New System.Drawing.Size(47, 111)
        Me.pathwayforward.TabIndex = 2
        '
        'finaldoor
        '
        Me.finaldoor.BackColor = System.Drawing.Color.Maroon
        Me.finaldoor.Location = New System.Drawing.Point(1862, 880)
        Me.finaldoor.Name = "finaldoor"
        Me.finaldoor.Size = New System.Drawing.Size(47, 111)
        Me.finaldoor.TabIndex = 3
        '
        'hwall1
        '
        Me.hwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall1.Location = New System.Drawing.Point(0, 0)
        Me.hwall1.Name = "hwall1"
        Me.hwall1.Size = New System.Drawing.Size(1904, 10)
        Me.hwall1.TabIndex = 4
        '
        'hwall2
        '
        Me.hwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hwall2.Location = New System.Drawing.Point(0, 1031)
        Me.hwall2.Name = "hwall2"
        Me.hwall2.Size = New System.Drawing.Size(1904, 10)
        Me.hwall2.TabIndex = 5
        '
        'vwall1
        '
        Me.vwall1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall1.Location = New System.Drawing.Point(0, 0)
        Me.vwall1.Name = "vwall1"
        Me.vwall1.Size = New System.Drawing.Size(10, 1041)
        Me.vwall1.TabIndex = 6
        '
        'vwall2
        '
        Me.vwall2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall2.Location = New System.Drawing.Point(400, 0)
        Me.vwall2.Name = "vwall2"
        Me.vwall2.Size = New System.Drawing.Size(10, 750)
        Me.vwall2.TabIndex = 7
        '
        'vwall3
        '
        Me.vwall3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall3.Location = New System.Drawing.Point(800, 290)
        Me.vwall3.Name = "vwall3"
        Me.vwall3.Size = New System.Drawing.Size(10, 751)
        Me.vwall3.TabIndex = 8
        '
        'vwall4
        '
        Me.vwall4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall4.Location = New System.Drawing.Point(1200, 0)
        Me.vwall4.Name = "vwall4"
        Me.vwall4.Size = New System.Drawing.Size(10, 750)
        Me.vwall4.TabIndex = 9
        '
        'vwall5
        '
        Me.vwall5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall5.Location = New System.Drawing.Point(1600, 290)
        Me.vwall5.Name = "vwall5"
        Me.vwall5.Size = New System.Drawing.Size(10, 751)
        Me.vwall5.TabIndex = 10
        '
        'vwall6
        '
        Me.vwall6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.vwall6.Location = New System.Drawing.Point(1894, 0)
        Me.vwall6.Name = "vwall6"
        Me.vwall6.Size = New System.Drawing.Size(10, 1041)
        Me.vwall6.TabIndex = 11
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.Keygold)
        Me.Controls.Add(Me.pathwayforward)
        Me.Controls.Add(Me.finaldoor)
        Me.Controls.Add(Me.hwall1)
        Me.Controls.Add(Me.hwall2)
        Me.Controls.Add(Me.vwall1)
        Me.Controls.Add(Me.vwall2)
        Me.Controls.Add(Me.vwall3)
        Me.Controls.Add(Me.vwall4)
        Me.Controls.Add(Me.vwall5)
        Me.Controls.Add(Me.vwall6)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Keygold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As Timer
    Friend WithEvents player As Label
    Friend WithEvents Keygold As PictureBox
    Friend WithEvents pathwayforward As Label
    Friend WithEvents finaldoor As Label
    Friend WithEvents hwall1 As Label
    Friend WithEvents hwall2 As Label
    Friend WithEvents vwall1 As Label
    Friend WithEvents vwall2 As Label
    Friend WithEvents vwall3 As Label
    Friend WithEvents vwall4 As Label
    Friend WithEvents vwall5 As Label
    Friend WithEvents vwall6 As Label
End Class
