<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.RadRock = New System.Windows.Forms.RadioButton()
        Me.RadPaper = New System.Windows.Forms.RadioButton()
        Me.radScissors = New System.Windows.Forms.RadioButton()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.lblComputerWinner = New System.Windows.Forms.Label()
        Me.lblPlayerWins = New System.Windows.Forms.Label()
        Me.lblPlayerScore = New System.Windows.Forms.Label()
        Me.lblComputerWins = New System.Windows.Forms.Label()
        Me.lblComputerScore = New System.Windows.Forms.Label()
        Me.lblDraw = New System.Windows.Forms.Label()
        Me.lblDrawScore = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RadRock
        '
        Me.RadRock.AutoSize = True
        Me.RadRock.Location = New System.Drawing.Point(12, 67)
        Me.RadRock.Name = "RadRock"
        Me.RadRock.Size = New System.Drawing.Size(51, 17)
        Me.RadRock.TabIndex = 0
        Me.RadRock.Text = "Rock"
        Me.RadRock.UseVisualStyleBackColor = True
        '
        'RadPaper
        '
        Me.RadPaper.AutoSize = True
        Me.RadPaper.Location = New System.Drawing.Point(186, 67)
        Me.RadPaper.Name = "RadPaper"
        Me.RadPaper.Size = New System.Drawing.Size(53, 17)
        Me.RadPaper.TabIndex = 1
        Me.RadPaper.Text = "Paper"
        Me.RadPaper.UseVisualStyleBackColor = True
        '
        'radScissors
        '
        Me.radScissors.AutoSize = True
        Me.radScissors.Location = New System.Drawing.Point(364, 67)
        Me.radScissors.Name = "radScissors"
        Me.radScissors.Size = New System.Drawing.Size(64, 17)
        Me.radScissors.TabIndex = 2
        Me.radScissors.Text = "Scissors"
        Me.radScissors.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(186, 218)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(75, 23)
        Me.btnGo.TabIndex = 3
        Me.btnGo.Text = "Go!"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'lblComputerWinner
        '
        Me.lblComputerWinner.Location = New System.Drawing.Point(192, 136)
        Me.lblComputerWinner.Name = "lblComputerWinner"
        Me.lblComputerWinner.Size = New System.Drawing.Size(150, 32)
        Me.lblComputerWinner.TabIndex = 4
        Me.lblComputerWinner.Text = "Computer Wins"
        '
        'lblPlayerWins
        '
        Me.lblPlayerWins.Location = New System.Drawing.Point(9, 136)
        Me.lblPlayerWins.Name = "lblPlayerWins"
        Me.lblPlayerWins.Size = New System.Drawing.Size(100, 23)
        Me.lblPlayerWins.TabIndex = 5
        Me.lblPlayerWins.Text = "Player Wins"
        '
        'lblPlayerScore
        '
        Me.lblPlayerScore.Location = New System.Drawing.Point(2, 213)
        Me.lblPlayerScore.Name = "lblPlayerScore"
        Me.lblPlayerScore.Size = New System.Drawing.Size(73, 22)
        Me.lblPlayerScore.TabIndex = 6
        '
        'lblComputerWins
        '
        Me.lblComputerWins.Location = New System.Drawing.Point(100, 159)
        Me.lblComputerWins.Name = "lblComputerWins"
        Me.lblComputerWins.Size = New System.Drawing.Size(100, 23)
        Me.lblComputerWins.TabIndex = 7
        '
        'lblComputerScore
        '
        Me.lblComputerScore.Location = New System.Drawing.Point(100, 218)
        Me.lblComputerScore.Name = "lblComputerScore"
        Me.lblComputerScore.Size = New System.Drawing.Size(80, 26)
        Me.lblComputerScore.TabIndex = 8
        '
        'lblDraw
        '
        Me.lblDraw.Location = New System.Drawing.Point(390, 136)
        Me.lblDraw.Name = "lblDraw"
        Me.lblDraw.Size = New System.Drawing.Size(100, 23)
        Me.lblDraw.TabIndex = 9
        Me.lblDraw.Text = "Draw"
        '
        'lblDrawScore
        '
        Me.lblDrawScore.Location = New System.Drawing.Point(380, 210)
        Me.lblDrawScore.Name = "lblDrawScore"
        Me.lblDrawScore.Size = New System.Drawing.Size(76, 31)
        Me.lblDrawScore.TabIndex = 10
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 253)
        Me.Controls.Add(Me.lblDrawScore)
        Me.Controls.Add(Me.lblDraw)
        Me.Controls.Add(Me.lblComputerScore)
        Me.Controls.Add(Me.lblComputerWins)
        Me.Controls.Add(Me.lblPlayerScore)
        Me.Controls.Add(Me.lblPlayerWins)
        Me.Controls.Add(Me.lblComputerWinner)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.radScissors)
        Me.Controls.Add(Me.RadPaper)
        Me.Controls.Add(Me.RadRock)
        Me.Name = "Form1"
        Me.Text = "Rock,Paper,Scissors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadRock As System.Windows.Forms.RadioButton
    Friend WithEvents RadPaper As System.Windows.Forms.RadioButton
    Friend WithEvents radScissors As System.Windows.Forms.RadioButton
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents lblComputerWinner As System.Windows.Forms.Label
    Friend WithEvents lblPlayerWins As System.Windows.Forms.Label
    Friend WithEvents lblPlayerScore As System.Windows.Forms.Label
    Friend WithEvents lblComputerWins As System.Windows.Forms.Label
    Friend WithEvents lblComputerScore As System.Windows.Forms.Label
    Friend WithEvents lblDraw As System.Windows.Forms.Label
    Friend WithEvents lblDrawScore As System.Windows.Forms.Label

End Class
