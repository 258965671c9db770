<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game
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
        Me.HealthValue = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Player = New System.Windows.Forms.PictureBox()
        Me.Enemy = New System.Windows.Forms.PictureBox()
        Me.Wins = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Player, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Enemy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HealthValue
        '
        Me.HealthValue.BackColor = System.Drawing.Color.Green
        Me.HealthValue.Location = New System.Drawing.Point(0, 0)
        Me.HealthValue.Name = "HealthValue"
        Me.HealthValue.Size = New System.Drawing.Size(803, 23)
        Me.HealthValue.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.HealthValue.TabIndex = 0
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel1.Controls.Add(Me.Wins)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(0, 347)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(803, 100)
        Me.Panel1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(49, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Backward"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(130, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Forward"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Player
        '
        Me.Player.BackColor = System.Drawing.Color.Magenta
        Me.Player.Location = New System.Drawing.Point(10, 321)
        Me.Player.Name = "Player"
        Me.Player.Size = New System.Drawing.Size(25, 29)
        Me.Player.TabIndex = 1
        Me.Player.TabStop = False
        '
        'Enemy
        '
        Me.Enemy.BackColor = System.Drawing.Color.Red
        Me.Enemy.Location = New System.Drawing.Point(285, 321)
        Me.Enemy.Name = "Enemy"
        Me.Enemy.Size = New System.Drawing.Size(25, 29)
        Me.Enemy.TabIndex = 3
        Me.Enemy.TabStop = False
        '
        'Wins
        '
        Me.Wins.AutoSize = True
        Me.Wins.Location = New System.Drawing.Point(700, 40)
        Me.Wins.Name = "Wins"
        Me.Wins.Size = New System.Drawing.Size(78, 13)
        Me.Wins.TabIndex = 4
        Me.Wins.Text = "InputWinsHere"
        '
        'Game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Enemy)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Player)
        Me.Controls.Add(Me.HealthValue)
        Me.Name = "Game"
        Me.Text = "Game"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Player, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Enemy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HealthValue As ProgressBar
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Player As PictureBox
    Friend WithEvents Enemy As PictureBox
    Friend WithEvents Wins As Label
End Class
