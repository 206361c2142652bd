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
        Me.rdoSixSided = New System.Windows.Forms.RadioButton
        Me.rdoTwelveSided = New System.Windows.Forms.RadioButton
        Me.grpDieSides = New System.Windows.Forms.GroupBox
        Me.cboNumGames = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkDoublePoints = New System.Windows.Forms.CheckBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.lblScore = New System.Windows.Forms.Label
        Me.txtGuess = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblShowRolls = New System.Windows.Forms.Label
        Me.grpDieSides.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoSixSided
        '
        Me.rdoSixSided.AutoSize = True
        Me.rdoSixSided.Location = New System.Drawing.Point(20, 19)
        Me.rdoSixSided.Name = "rdoSixSided"
        Me.rdoSixSided.Size = New System.Drawing.Size(107, 17)
        Me.rdoSixSided.TabIndex = 0
        Me.rdoSixSided.TabStop = True
        Me.rdoSixSided.Text = "Roll 6 Sided Dice"
        Me.rdoSixSided.UseVisualStyleBackColor = True
        '
        'rdoTwelveSided
        '
        Me.rdoTwelveSided.AutoSize = True
        Me.rdoTwelveSided.Location = New System.Drawing.Point(20, 42)
        Me.rdoTwelveSided.Name = "rdoTwelveSided"
        Me.rdoTwelveSided.Size = New System.Drawing.Size(113, 17)
        Me.rdoTwelveSided.TabIndex = 1
        Me.rdoTwelveSided.TabStop = True
        Me.rdoTwelveSided.Text = "Roll 12 Sided Dice"
        Me.rdoTwelveSided.UseVisualStyleBackColor = True
        '
        'grpDieSides
        '
        Me.grpDieSides.Controls.Add(Me.rdoSixSided)
        Me.grpDieSides.Controls.Add(Me.rdoTwelveSided)
        Me.grpDieSides.Location = New System.Drawing.Point(73, 126)
        Me.grpDieSides.Name = "grpDieSides"
        Me.grpDieSides.Size = New System.Drawing.Size(190, 76)
        Me.grpDieSides.TabIndex = 2
        Me.grpDieSides.TabStop = False
        Me.grpDieSides.Text = "Number of Sides Of Dice"
        '
        'cboNumGames
        '
        Me.cboNumGames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumGames.FormattingEnabled = True
        Me.cboNumGames.Items.AddRange(New Object() {"1", "2", "3"})
        Me.cboNumGames.Location = New System.Drawing.Point(236, 53)
        Me.cboNumGames.Name = "cboNumGames"
        Me.cboNumGames.Size = New System.Drawing.Size(41, 21)
        Me.cboNumGames.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(70, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Select Number of Games to Play"
        '
        'chkDoublePoints
        '
        Me.chkDoublePoints.AutoSize = True
        Me.chkDoublePoints.Location = New System.Drawing.Point(73, 88)
        Me.chkDoublePoints.Name = "chkDoublePoints"
        Me.chkDoublePoints.Size = New System.Drawing.Size(136, 17)
        Me.chkDoublePoints.TabIndex = 5
        Me.chkDoublePoints.Text = "Play for Double Points?"
        Me.chkDoublePoints.UseVisualStyleBackColor = True
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(93, 234)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(130, 22)
        Me.cmdPlay.TabIndex = 6
        Me.cmdPlay.Text = "Play!"
        Me.cmdPlay.UseVisualStyleBackColor = True
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Location = New System.Drawing.Point(90, 278)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(47, 13)
        Me.lblScore.TabIndex = 7
        Me.lblScore.Text = "Score: 0"
        '
        'txtGuess
        '
        Me.txtGuess.Location = New System.Drawing.Point(146, 208)
        Me.txtGuess.Name = "txtGuess"
        Me.txtGuess.Size = New System.Drawing.Size(54, 20)
        Me.txtGuess.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(103, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Guess"
        '
        'lblShowRolls
        '
        Me.lblShowRolls.AccessibleDescription = ""
        Me.lblShowRolls.AutoSize = True
        Me.lblShowRolls.Location = New System.Drawing.Point(161, 278)
        Me.lblShowRolls.Name = "lblShowRolls"
        Me.lblShowRolls.Size = New System.Drawing.Size(69, 13)
        Me.lblShowRolls.TabIndex = 10
        Me.lblShowRolls.Text = "No Rolls Yet!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(338, 347)
        Me.Controls.Add(Me.lblShowRolls)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtGuess)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.cmdPlay)
        Me.Controls.Add(Me.chkDoublePoints)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboNumGames)
        Me.Controls.Add(Me.grpDieSides)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.grpDieSides.ResumeLayout(False)
        Me.grpDieSides.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdoSixSided As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTwelveSided As System.Windows.Forms.RadioButton
    Friend WithEvents grpDieSides As System.Windows.Forms.GroupBox
    Friend WithEvents cboNumGames As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkDoublePoints As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents txtGuess As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblShowRolls As System.Windows.Forms.Label

    End Class
