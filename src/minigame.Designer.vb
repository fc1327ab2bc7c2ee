<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class minigame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.num1 = New System.Windows.Forms.Label()
        Me.symbol = New System.Windows.Forms.Label()
        Me.num2 = New System.Windows.Forms.Label()
        Me.equals = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.scoree = New System.Windows.Forms.Label()
        Me.thetime = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'num1
        '
        Me.num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num1.Location = New System.Drawing.Point(20, 84)
        Me.num1.Name = "num1"
        Me.num1.Size = New System.Drawing.Size(186, 139)
        Me.num1.TabIndex = 0
        '
        'symbol
        '
        Me.symbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.symbol.Location = New System.Drawing.Point(222, 84)
        Me.symbol.Name = "symbol"
        Me.symbol.Size = New System.Drawing.Size(186, 139)
        Me.symbol.TabIndex = 1
        '
        'num2
        '
        Me.num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num2.Location = New System.Drawing.Point(436, 84)
        Me.num2.Name = "num2"
        Me.num2.Size = New System.Drawing.Size(186, 139)
        Me.num2.TabIndex = 2
        '
        'equals
        '
        Me.equals.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.equals.Location = New System.Drawing.Point(643, 114)
        Me.equals.Name = "equals"
        Me.equals.Size = New System.Drawing.Size(97, 92)
        Me.equals.TabIndex = 3
        Me.equals.Text = "="
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft YaHei", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(788, 114)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(170, 134)
        Me.TextBox1.TabIndex = 4
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'scoree
        '
        Me.scoree.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scoree.Location = New System.Drawing.Point(783, 8)
        Me.scoree.Name = "scoree"
        Me.scoree.Size = New System.Drawing.Size(184, 103)
        Me.scoree.TabIndex = 5
        '
        'thetime
        '
        Me.thetime.Font = New System.Drawing.Font("Microsoft Sans Serif", 80.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thetime.Location = New System.Drawing.Point(593, 8)
        Me.thetime.Name = "thetime"
        Me.thetime.Size = New System.Drawing.Size(184, 103)
        Me.thetime.TabIndex = 6
        '
        'minigame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1034, 317)
        Me.Controls.Add(Me.thetime)
        Me.Controls.Add(Me.scoree)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.equals)
        Me.Controls.Add(Me.num2)
        Me.Controls.Add(Me.symbol)
        Me.Controls.Add(Me.num1)
        Me.Name = "minigame"
        Me.Text = "Form4"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents num1 As Label
    Friend WithEvents symbol As Label
    Friend WithEvents num2 As Label
    Friend WithEvents equals As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents scoree As Label
    Friend WithEvents thetime As Label
End Class
