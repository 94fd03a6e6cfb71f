<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlayers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlayers))
        Me.cmdQuit = New System.Windows.Forms.Button
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdPick1 = New System.Windows.Forms.Button
        Me.txtpl1color = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtpl1name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dlgColor = New System.Windows.Forms.ColorDialog
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdQuit
        '
        Me.cmdQuit.Image = CType(resources.GetObject("cmdQuit.Image"), System.Drawing.Image)
        Me.cmdQuit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdQuit.Location = New System.Drawing.Point(221, 151)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(75, 55)
        Me.cmdQuit.TabIndex = 9
        Me.cmdQuit.Text = "&Quit"
        Me.cmdQuit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'cmdPlay
        '
        Me.cmdPlay.Image = CType(resources.GetObject("cmdPlay.Image"), System.Drawing.Image)
        Me.cmdPlay.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPlay.Location = New System.Drawing.Point(221, 79)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(75, 55)
        Me.cmdPlay.TabIndex = 8
        Me.cmdPlay.Text = "&Play"
        Me.cmdPlay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdPlay.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdPick1)
        Me.GroupBox1.Controls.Add(Me.txtpl1color)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtpl1name)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 102)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 104)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Player 1"
        '
        'cmdPick1
        '
        Me.cmdPick1.Location = New System.Drawing.Point(143, 72)
        Me.cmdPick1.Name = "cmdPick1"
        Me.cmdPick1.Size = New System.Drawing.Size(50, 22)
        Me.cmdPick1.TabIndex = 4
        Me.cmdPick1.Text = "Pick"
        Me.cmdPick1.UseVisualStyleBackColor = True
        '
        'txtpl1color
        '
        Me.txtpl1color.BackColor = System.Drawing.SystemColors.Control
        Me.txtpl1color.Location = New System.Drawing.Point(7, 75)
        Me.txtpl1color.Name = "txtpl1color"
        Me.txtpl1color.ReadOnly = True
        Me.txtpl1color.Size = New System.Drawing.Size(130, 20)
        Me.txtpl1color.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Color:"
        '
        'txtpl1name
        '
        Me.txtpl1name.Location = New System.Drawing.Point(8, 34)
        Me.txtpl1name.Name = "txtpl1name"
        Me.txtpl1name.Size = New System.Drawing.Size(186, 20)
        Me.txtpl1name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(284, 39)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Welcome to Rock Paper Scissors.  Please enter your name and select your color.  Y" & _
            "ou will be playing against the computer.  To begin playing please click 'Play""."
        '
        'frmPlayers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 221)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.cmdPlay)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPlayers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rock Paper Scissors - Players"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPick1 As System.Windows.Forms.Button
    Friend WithEvents txtpl1color As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpl1name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dlgColor As System.Windows.Forms.ColorDialog

End Class
