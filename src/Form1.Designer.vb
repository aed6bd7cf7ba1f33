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
        Me.components = New System.ComponentModel.Container()
        Me.gbxComputer = New System.Windows.Forms.GroupBox()
        Me.pctAI7 = New System.Windows.Forms.PictureBox()
        Me.pctAI6 = New System.Windows.Forms.PictureBox()
        Me.pctAI5 = New System.Windows.Forms.PictureBox()
        Me.pctAI4 = New System.Windows.Forms.PictureBox()
        Me.pctAI3 = New System.Windows.Forms.PictureBox()
        Me.pctAI2 = New System.Windows.Forms.PictureBox()
        Me.pctAI1 = New System.Windows.Forms.PictureBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.gbxPlayer = New System.Windows.Forms.GroupBox()
        Me.pctYou7 = New System.Windows.Forms.PictureBox()
        Me.pctYou6 = New System.Windows.Forms.PictureBox()
        Me.pctYou5 = New System.Windows.Forms.PictureBox()
        Me.pctYou4 = New System.Windows.Forms.PictureBox()
        Me.pctYou3 = New System.Windows.Forms.PictureBox()
        Me.pctYou2 = New System.Windows.Forms.PictureBox()
        Me.pctYou1 = New System.Windows.Forms.PictureBox()
        Me.btnHit = New System.Windows.Forms.Button()
        Me.btnPass = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnDeal = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtYourScore = New System.Windows.Forms.TextBox()
        Me.txtAIScore = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPlayerWon = New System.Windows.Forms.TextBox()
        Me.txtCpuWon = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbxComputer.SuspendLayout()
        CType(Me.pctAI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPlayer.SuspendLayout()
        CType(Me.pctYou7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxComputer
        '
        Me.gbxComputer.Controls.Add(Me.pctAI7)
        Me.gbxComputer.Controls.Add(Me.pctAI6)
        Me.gbxComputer.Controls.Add(Me.pctAI5)
        Me.gbxComputer.Controls.Add(Me.pctAI4)
        Me.gbxComputer.Controls.Add(Me.pctAI3)
        Me.gbxComputer.Controls.Add(Me.pctAI2)
        Me.gbxComputer.Controls.Add(Me.pctAI1)
        Me.gbxComputer.Location = New System.Drawing.Point(147, 32)
        Me.gbxComputer.Name = "gbxComputer"
        Me.gbxComputer.Size = New System.Drawing.Size(582, 121)
        Me.gbxComputer.TabIndex = 1
        Me.gbxComputer.TabStop = False
        Me.gbxComputer.Text = "Computer's Cards"
        Me.gbxComputer.Visible = False
        '
        'pctAI7
        '
        Me.pctAI7.Image = My.Resources.Resources.b1fv
        Me.pctAI7.Location = New System.Drawing.Point(486, 17)
        Me.pctAI7.Name = "pctAI7"
        Me.pctAI7.Size = New System.Drawing.Size(74, 98)
        Me.pctAI7.TabIndex = 2
        Me.pctAI7.TabStop = False
        Me.pctAI7.Visible = False
        '
        'pctAI6
        '
        Me.pctAI6.Image = My.Resources.Resources.b1fv
        Me.pctAI6.Location = New System.Drawing.Point(406, 17)
        Me.pctAI6.Name = "pctAI6"
        Me.pctAI6.Size = New System.Drawing.Size(74, 98)
        Me.pctAI6.TabIndex = 2
        Me.pctAI6.TabStop = False
        Me.pctAI6.Visible = False
        '
        'pctAI5
        '
        Me.pctAI5.Image = My.Resources.Resources.b1fv
        Me.pctAI5.Location = New System.Drawing.Point(326, 17)
        Me.pctAI5.Name = "pctAI5"
        Me.pctAI5.Size = New System.Drawing.Size(74, 98)
        Me.pctAI5.TabIndex = 2
        Me.pctAI5.TabStop = False
        Me.pctAI5.Visible = False
        '
        'pctAI4
        '
        Me.pctAI4.Image = My.Resources.Resources.b1fv
        Me.pctAI4.Location = New System.Drawing.Point(246, 17)
        Me.pctAI4.Name = "pctAI4"
        Me.pctAI4.Size = New System.Drawing.Size(74, 98)
        Me.pctAI4.TabIndex = 2
        Me.pctAI4.TabStop = False
        Me.pctAI4.Visible = False
        '
        'pctAI3
        '
        Me.pctAI3.Image = My.Resources.Resources.b1fv
        Me.pctAI3.Location = New System.Drawing.Point(166, 17)
        Me.pctAI3.Name = "pctAI3"
        Me.pctAI3.Size = New System.Drawing.Size(74, 98)
        Me.pctAI3.TabIndex = 2
        Me.pctAI3.TabStop = False
        Me.pctAI3.Visible = False
        '
        'pctAI2
        '
        Me.pctAI2.Image = My.Resources.Resources.b1fv
        Me.pctAI2.Location = New System.Drawing.Point(86, 17)
        Me.pctAI2.Name = "pctAI2"
        Me.pctAI2.Size = New System.Drawing.Size(74, 98)
        Me.pctAI2.TabIndex = 1
        Me.pctAI2.TabStop = False
        '
        'pctAI1
        '
        Me.pctAI1.Image = My.Resources.Resources.b1fv
        Me.pctAI1.Location = New System.Drawing.Point(6, 17)
        Me.pctAI1.Name = "pctAI1"
        Me.pctAI1.Size = New System.Drawing.Size(74, 98)
        Me.pctAI1.TabIndex = 0
        Me.pctAI1.TabStop = False
        '
        'gbxPlayer
        '
        Me.gbxPlayer.Controls.Add(Me.pctYou7)
        Me.gbxPlayer.Controls.Add(Me.pctYou6)
        Me.gbxPlayer.Controls.Add(Me.pctYou5)
        Me.gbxPlayer.Controls.Add(Me.pctYou4)
        Me.gbxPlayer.Controls.Add(Me.pctYou3)
        Me.gbxPlayer.Controls.Add(Me.pctYou2)
        Me.gbxPlayer.Controls.Add(Me.pctYou1)
        Me.gbxPlayer.Location = New System.Drawing.Point(153, 340)
        Me.gbxPlayer.Name = "gbxPlayer"
        Me.gbxPlayer.Size = New System.Drawing.Size(582, 121)
        Me.gbxPlayer.TabIndex = 2
        Me.gbxPlayer.TabStop = False
        Me.gbxPlayer.Text = "Your Cards"
        Me.gbxPlayer.Visible = False
        '
        'pctYou7
        '
        Me.pctYou7.Image = My.Resources.Resources.b1fv
        Me.pctYou7.Location = New System.Drawing.Point(486, 17)
        Me.pctYou7.Name = "pctYou7"
        Me.pctYou7.Size = New System.Drawing.Size(74, 98)
        Me.pctYou7.TabIndex = 2
        Me.pctYou7.TabStop = False
        Me.pctYou7.Visible = False
        '
        'pctYou6
        '
        Me.pctYou6.Image = My.Resources.Resources.b1fv
        Me.pctYou6.Location = New System.Drawing.Point(406, 17)
        Me.pctYou6.Name = "pctYou6"
        Me.pctYou6.Size = New System.Drawing.Size(74, 98)
        Me.pctYou6.TabIndex = 2
        Me.pctYou6.TabStop = False
        Me.pctYou6.Visible = False
        '
        'pctYou5
        '
        Me.pctYou5.Image = My.Resources.Resources.b1fv
        Me.pctYou5.Location = New System.Drawing.Point(326, 17)
        Me.pctYou5.Name = "pctYou5"
        Me.pctYou5.Size = New System.Drawing.Size(74, 98)
        Me.pctYou5.TabIndex = 2
        Me.pctYou5.TabStop = False
        Me.pctYou5.Visible = False
        '
        'pctYou4
        '
        Me.pctYou4.Image = My.Resources.Resources.b1fv
        Me.pctYou4.Location = New System.Drawing.Point(246, 17)
        Me.pctYou4.Name = "pctYou4"
        Me.pctYou4.Size = New System.Drawing.Size(74, 98)
        Me.pctYou4.TabIndex = 2
        Me.pctYou4.TabStop = False
        Me.pctYou4.Visible = False
        '
        'pctYou3
        '
        Me.pctYou3.Image = My.Resources.Resources.b1fv
        Me.pctYou3.Location = New System.Drawing.Point(166, 17)
        Me.pctYou3.Name = "pctYou3"
        Me.pctYou3.Size = New System.Drawing.Size(74, 98)
        Me.pctYou3.TabIndex = 2
        Me.pctYou3.TabStop = False
        Me.pctYou3.Visible = False
        '
        'pctYou2
        '
        Me.pctYou2.Image = My.Resources.Resources.b1fv
        Me.pctYou2.Location = New System.Drawing.Point(86, 17)
        Me.pctYou2.Name = "pctYou2"
        Me.pctYou2.Size = New System.Drawing.Size(74, 98)
        Me.pctYou2.TabIndex = 1
        Me.pctYou2.TabStop = False
        '
        'pctYou1
        '
        Me.pctYou1.Image = My.Resources.Resources.b1fv
        Me.pctYou1.Location = New System.Drawing.Point(6, 17)
        Me.pctYou1.Name = "pctYou1"
        Me.pctYou1.Size = New System.Drawing.Size(74, 98)
        Me.pctYou1.TabIndex = 0
        Me.pctYou1.TabStop = False
        '
        'btnHit
        '
        Me.btnHit.Location = New System.Drawing.Point(13, 415)
        Me.btnHit.Name = "btnHit"
        Me.btnHit.Size = New System.Drawing.Size(134, 40)
        Me.btnHit.TabIndex = 3
        Me.btnHit.Text = "Hit Me!"
        Me.btnHit.UseVisualStyleBackColor = True
        '
        'btnPass
        '
        Me.btnPass.Location = New System.Drawing.Point(13, 372)
        Me.btnPass.Name = "btnPass"
        Me.btnPass.Size = New System.Drawing.Size(134, 40)
        Me.btnPass.TabIndex = 4
        Me.btnPass.Text = "I Pass"
        Me.btnPass.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.multiple
        Me.PictureBox1.Location = New System.Drawing.Point(31, 196)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 98)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'btnDeal
        '
        Me.btnDeal.Location = New System.Drawing.Point(13, 32)
        Me.btnDeal.Name = "btnDeal"
        Me.btnDeal.Size = New System.Drawing.Size(128, 40)
        Me.btnDeal.TabIndex = 7
        Me.btnDeal.Text = "New Game"
        Me.btnDeal.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(13, 78)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(128, 40)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 349)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Score:"
        '
        'txtYourScore
        '
        Me.txtYourScore.Location = New System.Drawing.Point(54, 346)
        Me.txtYourScore.Name = "txtYourScore"
        Me.txtYourScore.ReadOnly = True
        Me.txtYourScore.Size = New System.Drawing.Size(83, 20)
        Me.txtYourScore.TabIndex = 10
        '
        'txtAIScore
        '
        Me.txtAIScore.Location = New System.Drawing.Point(58, 127)
        Me.txtAIScore.Name = "txtAIScore"
        Me.txtAIScore.ReadOnly = True
        Me.txtAIScore.Size = New System.Drawing.Size(83, 20)
        Me.txtAIScore.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Score:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 326)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Games You Won:"
        '
        'txtPlayerWon
        '
        Me.txtPlayerWon.Location = New System.Drawing.Point(107, 323)
        Me.txtPlayerWon.Name = "txtPlayerWon"
        Me.txtPlayerWon.ReadOnly = True
        Me.txtPlayerWon.Size = New System.Drawing.Size(30, 20)
        Me.txtPlayerWon.TabIndex = 14
        '
        'txtCpuWon
        '
        Me.txtCpuWon.Location = New System.Drawing.Point(107, 149)
        Me.txtCpuWon.Name = "txtCpuWon"
        Me.txtCpuWon.ReadOnly = True
        Me.txtCpuWon.Size = New System.Drawing.Size(34, 20)
        Me.txtCpuWon.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Games I Won:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 473)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCpuWon)
        Me.Controls.Add(Me.txtPlayerWon)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAIScore)
        Me.Controls.Add(Me.txtYourScore)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDeal)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPass)
        Me.Controls.Add(Me.btnHit)
        Me.Controls.Add(Me.gbxPlayer)
        Me.Controls.Add(Me.gbxComputer)
        Me.Name = "Form1"
        Me.Text = "Blackjack"
        Me.gbxComputer.ResumeLayout(False)
        CType(Me.pctAI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPlayer.ResumeLayout(False)
        CType(Me.pctYou7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pctAI1 As System.Windows.Forms.PictureBox
    Friend WithEvents gbxComputer As System.Windows.Forms.GroupBox
    Friend WithEvents pctAI7 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAI6 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAI5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAI4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAI3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAI2 As System.Windows.Forms.PictureBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents gbxPlayer As System.Windows.Forms.GroupBox
    Friend WithEvents pctYou7 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou6 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctYou1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnHit As System.Windows.Forms.Button
    Friend WithEvents btnPass As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDeal As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtYourScore As System.Windows.Forms.TextBox
    Friend WithEvents txtAIScore As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPlayerWon As System.Windows.Forms.TextBox
    Friend WithEvents txtCpuWon As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
