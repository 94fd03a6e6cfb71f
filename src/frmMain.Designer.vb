<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbQuit = New System.Windows.Forms.ToolStripButton
        Me.tsbNewGame = New System.Windows.Forms.ToolStripButton
        Me.tsbNewScore = New System.Windows.Forms.ToolStripButton
        Me.tsbNewPlayers = New System.Windows.Forms.ToolStripButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPl2Points = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblPl1Points = New System.Windows.Forms.Label
        Me.imgPl2win = New System.Windows.Forms.PictureBox
        Me.imgPl1win = New System.Windows.Forms.PictureBox
        Me.lblPlayer2 = New System.Windows.Forms.Label
        Me.lblPlayer1 = New System.Windows.Forms.Label
        Me.cmdRock = New System.Windows.Forms.Button
        Me.cmdPaper = New System.Windows.Forms.Button
        Me.cmdScissors = New System.Windows.Forms.Button
        Me.imgRock = New System.Windows.Forms.PictureBox
        Me.imgPaper = New System.Windows.Forms.PictureBox
        Me.imgScissors = New System.Windows.Forms.PictureBox
        Me.imgCScissors = New System.Windows.Forms.PictureBox
        Me.imgCPaper = New System.Windows.Forms.PictureBox
        Me.imgCRock = New System.Windows.Forms.PictureBox
        Me.lblCRock = New System.Windows.Forms.Label
        Me.lblCPaper = New System.Windows.Forms.Label
        Me.lblCScissors = New System.Windows.Forms.Label
        Me.lblScissors = New System.Windows.Forms.Label
        Me.lblPaper = New System.Windows.Forms.Label
        Me.lblRock = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.imgPl2win, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPl1win, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgScissors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCScissors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCPaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCRock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbQuit, Me.tsbNewGame, Me.tsbNewScore, Me.tsbNewPlayers})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(417, 52)
        Me.ToolStrip1.TabIndex = 45
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbQuit
        '
        Me.tsbQuit.Image = CType(resources.GetObject("tsbQuit.Image"), System.Drawing.Image)
        Me.tsbQuit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbQuit.Name = "tsbQuit"
        Me.tsbQuit.Size = New System.Drawing.Size(36, 49)
        Me.tsbQuit.Text = "&Quit"
        Me.tsbQuit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbNewGame
        '
        Me.tsbNewGame.Image = CType(resources.GetObject("tsbNewGame.Image"), System.Drawing.Image)
        Me.tsbNewGame.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewGame.Name = "tsbNewGame"
        Me.tsbNewGame.Size = New System.Drawing.Size(69, 49)
        Me.tsbNewGame.Text = "&Reset Game"
        Me.tsbNewGame.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbNewScore
        '
        Me.tsbNewScore.Image = CType(resources.GetObject("tsbNewScore.Image"), System.Drawing.Image)
        Me.tsbNewScore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewScore.Name = "tsbNewScore"
        Me.tsbNewScore.Size = New System.Drawing.Size(69, 49)
        Me.tsbNewScore.Text = "Reset &Score"
        Me.tsbNewScore.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbNewPlayers
        '
        Me.tsbNewPlayers.Image = CType(resources.GetObject("tsbNewPlayers.Image"), System.Drawing.Image)
        Me.tsbNewPlayers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewPlayers.Name = "tsbNewPlayers"
        Me.tsbNewPlayers.Size = New System.Drawing.Size(77, 49)
        Me.tsbNewPlayers.Text = "Reset &Players"
        Me.tsbNewPlayers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(206, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 27)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Points"
        '
        'lblPl2Points
        '
        Me.lblPl2Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPl2Points.Location = New System.Drawing.Point(273, 135)
        Me.lblPl2Points.Name = "lblPl2Points"
        Me.lblPl2Points.Size = New System.Drawing.Size(93, 27)
        Me.lblPl2Points.TabIndex = 43
        Me.lblPl2Points.Text = "0"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 27)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Points"
        '
        'lblPl1Points
        '
        Me.lblPl1Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPl1Points.Location = New System.Drawing.Point(75, 135)
        Me.lblPl1Points.Name = "lblPl1Points"
        Me.lblPl1Points.Size = New System.Drawing.Size(93, 27)
        Me.lblPl1Points.TabIndex = 41
        Me.lblPl1Points.Text = "0"
        '
        'imgPl2win
        '
        Me.imgPl2win.Image = CType(resources.GetObject("imgPl2win.Image"), System.Drawing.Image)
        Me.imgPl2win.Location = New System.Drawing.Point(210, 101)
        Me.imgPl2win.Name = "imgPl2win"
        Me.imgPl2win.Size = New System.Drawing.Size(32, 32)
        Me.imgPl2win.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgPl2win.TabIndex = 40
        Me.imgPl2win.TabStop = False
        Me.imgPl2win.Visible = False
        '
        'imgPl1win
        '
        Me.imgPl1win.Image = CType(resources.GetObject("imgPl1win.Image"), System.Drawing.Image)
        Me.imgPl1win.Location = New System.Drawing.Point(12, 101)
        Me.imgPl1win.Name = "imgPl1win"
        Me.imgPl1win.Size = New System.Drawing.Size(32, 32)
        Me.imgPl1win.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgPl1win.TabIndex = 39
        Me.imgPl1win.TabStop = False
        Me.imgPl1win.Visible = False
        '
        'lblPlayer2
        '
        Me.lblPlayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer2.Location = New System.Drawing.Point(243, 106)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(156, 27)
        Me.lblPlayer2.TabIndex = 36
        Me.lblPlayer2.Text = "[player]"
        '
        'lblPlayer1
        '
        Me.lblPlayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer1.Location = New System.Drawing.Point(45, 106)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(156, 27)
        Me.lblPlayer1.TabIndex = 35
        Me.lblPlayer1.Text = "[player]"
        '
        'cmdRock
        '
        Me.cmdRock.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRock.Location = New System.Drawing.Point(33, 177)
        Me.cmdRock.Name = "cmdRock"
        Me.cmdRock.Size = New System.Drawing.Size(124, 53)
        Me.cmdRock.TabIndex = 46
        Me.cmdRock.Text = "Rock"
        Me.cmdRock.UseVisualStyleBackColor = True
        '
        'cmdPaper
        '
        Me.cmdPaper.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPaper.Location = New System.Drawing.Point(33, 236)
        Me.cmdPaper.Name = "cmdPaper"
        Me.cmdPaper.Size = New System.Drawing.Size(124, 53)
        Me.cmdPaper.TabIndex = 47
        Me.cmdPaper.Text = "Paper"
        Me.cmdPaper.UseVisualStyleBackColor = True
        '
        'cmdScissors
        '
        Me.cmdScissors.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdScissors.Location = New System.Drawing.Point(33, 295)
        Me.cmdScissors.Name = "cmdScissors"
        Me.cmdScissors.Size = New System.Drawing.Size(124, 53)
        Me.cmdScissors.TabIndex = 48
        Me.cmdScissors.Text = "Scissors"
        Me.cmdScissors.UseVisualStyleBackColor = True
        '
        'imgRock
        '
        Me.imgRock.Image = CType(resources.GetObject("imgRock.Image"), System.Drawing.Image)
        Me.imgRock.Location = New System.Drawing.Point(33, 202)
        Me.imgRock.Name = "imgRock"
        Me.imgRock.Size = New System.Drawing.Size(124, 124)
        Me.imgRock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgRock.TabIndex = 49
        Me.imgRock.TabStop = False
        Me.imgRock.Visible = False
        '
        'imgPaper
        '
        Me.imgPaper.Image = CType(resources.GetObject("imgPaper.Image"), System.Drawing.Image)
        Me.imgPaper.Location = New System.Drawing.Point(22, 202)
        Me.imgPaper.Name = "imgPaper"
        Me.imgPaper.Size = New System.Drawing.Size(135, 124)
        Me.imgPaper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPaper.TabIndex = 50
        Me.imgPaper.TabStop = False
        Me.imgPaper.Visible = False
        '
        'imgScissors
        '
        Me.imgScissors.Image = CType(resources.GetObject("imgScissors.Image"), System.Drawing.Image)
        Me.imgScissors.Location = New System.Drawing.Point(22, 202)
        Me.imgScissors.Name = "imgScissors"
        Me.imgScissors.Size = New System.Drawing.Size(135, 124)
        Me.imgScissors.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgScissors.TabIndex = 51
        Me.imgScissors.TabStop = False
        Me.imgScissors.Visible = False
        '
        'imgCScissors
        '
        Me.imgCScissors.Image = CType(resources.GetObject("imgCScissors.Image"), System.Drawing.Image)
        Me.imgCScissors.Location = New System.Drawing.Point(247, 202)
        Me.imgCScissors.Name = "imgCScissors"
        Me.imgCScissors.Size = New System.Drawing.Size(135, 124)
        Me.imgCScissors.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCScissors.TabIndex = 57
        Me.imgCScissors.TabStop = False
        Me.imgCScissors.Visible = False
        '
        'imgCPaper
        '
        Me.imgCPaper.Image = CType(resources.GetObject("imgCPaper.Image"), System.Drawing.Image)
        Me.imgCPaper.Location = New System.Drawing.Point(247, 202)
        Me.imgCPaper.Name = "imgCPaper"
        Me.imgCPaper.Size = New System.Drawing.Size(135, 124)
        Me.imgCPaper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCPaper.TabIndex = 56
        Me.imgCPaper.TabStop = False
        Me.imgCPaper.Visible = False
        '
        'imgCRock
        '
        Me.imgCRock.Image = CType(resources.GetObject("imgCRock.Image"), System.Drawing.Image)
        Me.imgCRock.Location = New System.Drawing.Point(247, 202)
        Me.imgCRock.Name = "imgCRock"
        Me.imgCRock.Size = New System.Drawing.Size(135, 124)
        Me.imgCRock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCRock.TabIndex = 55
        Me.imgCRock.TabStop = False
        Me.imgCRock.Visible = False
        '
        'lblCRock
        '
        Me.lblCRock.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRock.Location = New System.Drawing.Point(243, 329)
        Me.lblCRock.Name = "lblCRock"
        Me.lblCRock.Size = New System.Drawing.Size(139, 27)
        Me.lblCRock.TabIndex = 58
        Me.lblCRock.Text = "Rock"
        Me.lblCRock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCRock.Visible = False
        '
        'lblCPaper
        '
        Me.lblCPaper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPaper.Location = New System.Drawing.Point(243, 329)
        Me.lblCPaper.Name = "lblCPaper"
        Me.lblCPaper.Size = New System.Drawing.Size(139, 27)
        Me.lblCPaper.TabIndex = 59
        Me.lblCPaper.Text = "Paper"
        Me.lblCPaper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCPaper.Visible = False
        '
        'lblCScissors
        '
        Me.lblCScissors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCScissors.Location = New System.Drawing.Point(243, 329)
        Me.lblCScissors.Name = "lblCScissors"
        Me.lblCScissors.Size = New System.Drawing.Size(139, 27)
        Me.lblCScissors.TabIndex = 60
        Me.lblCScissors.Text = "Scissors"
        Me.lblCScissors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCScissors.Visible = False
        '
        'lblScissors
        '
        Me.lblScissors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScissors.Location = New System.Drawing.Point(18, 329)
        Me.lblScissors.Name = "lblScissors"
        Me.lblScissors.Size = New System.Drawing.Size(139, 27)
        Me.lblScissors.TabIndex = 63
        Me.lblScissors.Text = "Scissors"
        Me.lblScissors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblScissors.Visible = False
        '
        'lblPaper
        '
        Me.lblPaper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaper.Location = New System.Drawing.Point(18, 329)
        Me.lblPaper.Name = "lblPaper"
        Me.lblPaper.Size = New System.Drawing.Size(139, 27)
        Me.lblPaper.TabIndex = 62
        Me.lblPaper.Text = "Paper"
        Me.lblPaper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPaper.Visible = False
        '
        'lblRock
        '
        Me.lblRock.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRock.Location = New System.Drawing.Point(18, 329)
        Me.lblRock.Name = "lblRock"
        Me.lblRock.Size = New System.Drawing.Size(139, 27)
        Me.lblRock.TabIndex = 61
        Me.lblRock.Text = "Rock"
        Me.lblRock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRock.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 398)
        Me.Controls.Add(Me.lblCScissors)
        Me.Controls.Add(Me.lblCPaper)
        Me.Controls.Add(Me.lblCRock)
        Me.Controls.Add(Me.imgCScissors)
        Me.Controls.Add(Me.imgCPaper)
        Me.Controls.Add(Me.imgCRock)
        Me.Controls.Add(Me.cmdScissors)
        Me.Controls.Add(Me.cmdPaper)
        Me.Controls.Add(Me.cmdRock)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPl2Points)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblPl1Points)
        Me.Controls.Add(Me.imgPl2win)
        Me.Controls.Add(Me.imgPl1win)
        Me.Controls.Add(Me.lblPlayer2)
        Me.Controls.Add(Me.lblPlayer1)
        Me.Controls.Add(Me.imgScissors)
        Me.Controls.Add(Me.imgPaper)
        Me.Controls.Add(Me.imgRock)
        Me.Controls.Add(Me.lblPaper)
        Me.Controls.Add(Me.lblRock)
        Me.Controls.Add(Me.lblScissors)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rock Paper Scissors v1"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.imgPl2win, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPl1win, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgScissors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCScissors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCPaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCRock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewGame As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewScore As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewPlayers As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPl2Points As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPl1Points As System.Windows.Forms.Label
    Friend WithEvents imgPl2win As System.Windows.Forms.PictureBox
    Friend WithEvents imgPl1win As System.Windows.Forms.PictureBox
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents cmdRock As System.Windows.Forms.Button
    Friend WithEvents cmdPaper As System.Windows.Forms.Button
    Friend WithEvents cmdScissors As System.Windows.Forms.Button
    Friend WithEvents imgRock As System.Windows.Forms.PictureBox
    Friend WithEvents imgPaper As System.Windows.Forms.PictureBox
    Friend WithEvents imgScissors As System.Windows.Forms.PictureBox
    Friend WithEvents imgCScissors As System.Windows.Forms.PictureBox
    Friend WithEvents imgCPaper As System.Windows.Forms.PictureBox
    Friend WithEvents imgCRock As System.Windows.Forms.PictureBox
    Friend WithEvents lblCRock As System.Windows.Forms.Label
    Friend WithEvents lblCPaper As System.Windows.Forms.Label
    Friend WithEvents lblCScissors As System.Windows.Forms.Label
    Friend WithEvents lblScissors As System.Windows.Forms.Label
    Friend WithEvents lblPaper As System.Windows.Forms.Label
    Friend WithEvents lblRock As System.Windows.Forms.Label

End Class
