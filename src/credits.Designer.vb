<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class credits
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
        Me.art = New System.Windows.Forms.Label()
        Me.coder = New System.Windows.Forms.Label()
        Me.mazemaker = New System.Windows.Forms.Label()
        Me.feildtest = New System.Windows.Forms.Label()
        Me.story = New System.Windows.Forms.Label()
        Me.mathman = New System.Windows.Forms.Label()
        Me.manager = New System.Windows.Forms.Label()
        Me.thanks = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'art
        '
        Me.art.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.art.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.art.Location = New System.Drawing.Point(-7, 9)
        Me.art.Name = "art"
        Me.art.Size = New System.Drawing.Size(338, 42)
        Me.art.TabIndex = 0
        Me.art.Text = "Art designer: Alex Morgan"
        Me.art.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.art.Visible = False
        '
        'coder
        '
        Me.coder.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coder.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.coder.Location = New System.Drawing.Point(-7, 66)
        Me.coder.Name = "coder"
        Me.coder.Size = New System.Drawing.Size(338, 42)
        Me.coder.TabIndex = 1
        Me.coder.Text = "Main Coder: Alex Morgan"
        Me.coder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.coder.Visible = False
        '
        'mazemaker
        '
        Me.mazemaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mazemaker.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.mazemaker.Location = New System.Drawing.Point(-7, 199)
        Me.mazemaker.Name = "mazemaker"
        Me.mazemaker.Size = New System.Drawing.Size(338, 42)
        Me.mazemaker.TabIndex = 2
        Me.mazemaker.Text = "Maze Creator/Solver: Alex Morgan"
        Me.mazemaker.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mazemaker.Visible = False
        '
        'feildtest
        '
        Me.feildtest.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.feildtest.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.feildtest.Location = New System.Drawing.Point(-7, 133)
        Me.feildtest.Name = "feildtest"
        Me.feildtest.Size = New System.Drawing.Size(338, 42)
        Me.feildtest.TabIndex = 3
        Me.feildtest.Text = "Field Tester: Jamie Reed"
        Me.feildtest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.feildtest.Visible = False
        '
        'story
        '
        Me.story.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.story.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.story.Location = New System.Drawing.Point(-7, 330)
        Me.story.Name = "story"
        Me.story.Size = New System.Drawing.Size(338, 42)
        Me.story.TabIndex = 4
        Me.story.Text = "Story/Level Designer: Alex Morgan"
        Me.story.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.story.Visible = False
        '
        'mathman
        '
        Me.mathman.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mathman.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.mathman.Location = New System.Drawing.Point(-7, 263)
        Me.mathman.Name = "mathman"
        Me.mathman.Size = New System.Drawing.Size(338, 42)
        Me.mathman.TabIndex = 5
        Me.mathman.Text = "Math Maker: Alex Morgan"
        Me.mathman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mathman.Visible = False
        '
        'manager
        '
        Me.manager.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manager.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.manager.Location = New System.Drawing.Point(-7, 399)
        Me.manager.Name = "manager"
        Me.manager.Size = New System.Drawing.Size(338, 42)
        Me.manager.TabIndex = 6
        Me.manager.Text = "General Manager: Alex Morgan"
        Me.manager.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.manager.Visible = False
        '
        'thanks
        '
        Me.thanks.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thanks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.thanks.Location = New System.Drawing.Point(351, 9)
        Me.thanks.Name = "thanks"
        Me.thanks.Size = New System.Drawing.Size(494, 443)
        Me.thanks.TabIndex = 7
        Me.thanks.Text = "THANKS FOR PLAYING MY GAME"
        Me.thanks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.thanks.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(843, 499)
        Me.Controls.Add(Me.thanks)
        Me.Controls.Add(Me.manager)
        Me.Controls.Add(Me.mathman)
        Me.Controls.Add(Me.story)
        Me.Controls.Add(Me.feildtest)
        Me.Controls.Add(Me.mazemaker)
        Me.Controls.Add(Me.coder)
        Me.Controls.Add(Me.art)
        Me.DoubleBuffered = True
        Me.Name = "credits"
        Me.Text = "Form6"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents art As Label
    Friend WithEvents coder As Label
    Friend WithEvents mazemaker As Label
    Friend WithEvents feildtest As Label
    Friend WithEvents story As Label
    Friend WithEvents mathman As Label
    Friend WithEvents manager As Label
    Friend WithEvents thanks As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
End Class
