Partial Class cfrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSlot5 As System.Windows.Forms.Label
    Friend WithEvents picCard As System.Windows.Forms.PictureBox
    Friend WithEvents grpGameStats As System.Windows.Forms.GroupBox
    Friend WithEvents grpTopScores As System.Windows.Forms.GroupBox
    Friend WithEvents lblTopScore1 As System.Windows.Forms.Label
    Friend WithEvents lblTopScore2 As System.Windows.Forms.Label
    Friend WithEvents lblTopScore3 As System.Windows.Forms.Label
    Friend WithEvents lblTopScore4 As System.Windows.Forms.Label
    Friend WithEvents lblTopScore5 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentScoreInfo As System.Windows.Forms.Label
    Friend WithEvents lblCardsUsedInfo As System.Windows.Forms.Label
    Friend WithEvents lblCardsUsed As System.Windows.Forms.Label
    Friend WithEvents lblCurrentScore As System.Windows.Forms.Label
    Friend WithEvents PicHand5 As System.Windows.Forms.PictureBox
    Friend WithEvents grpGameOptions As System.Windows.Forms.GroupBox
    Friend WithEvents lblCreditsInfo As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTotalScore As System.Windows.Forms.Label
    Friend WithEvents lblTotalScoreInfo As System.Windows.Forms.Label
    Friend WithEvents lblUsedCredits As System.Windows.Forms.Label
    Friend WithEvents lblUsedCreditsInfo As System.Windows.Forms.Label
    Friend WithEvents picHand1 As System.Windows.Forms.PictureBox
    Friend WithEvents picUseCredit As System.Windows.Forms.PictureBox
    Friend WithEvents picHand2 As System.Windows.Forms.PictureBox
    Friend WithEvents picHand3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicHand4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStart As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(cfrmMain))
        Me.picCard = New System.Windows.Forms.PictureBox()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot5 = New System.Windows.Forms.Label()
        Me.grpGameStats = New System.Windows.Forms.GroupBox()
        Me.lblUsedCredits = New System.Windows.Forms.Label()
        Me.lblUsedCreditsInfo = New System.Windows.Forms.Label()
        Me.lblTotalScore = New System.Windows.Forms.Label()
        Me.lblTotalScoreInfo = New System.Windows.Forms.Label()
        Me.lblCurrentScore = New System.Windows.Forms.Label()
        Me.lblCardsUsed = New System.Windows.Forms.Label()
        Me.lblCurrentScoreInfo = New System.Windows.Forms.Label()
        Me.lblCardsUsedInfo = New System.Windows.Forms.Label()
        Me.grpTopScores = New System.Windows.Forms.GroupBox()
        Me.lblTopScore5 = New System.Windows.Forms.Label()
        Me.lblTopScore4 = New System.Windows.Forms.Label()
        Me.lblTopScore3 = New System.Windows.Forms.Label()
        Me.lblTopScore2 = New System.Windows.Forms.Label()
        Me.lblTopScore1 = New System.Windows.Forms.Label()
        Me.grpGameOptions = New System.Windows.Forms.GroupBox()
        Me.picUseCredit = New System.Windows.Forms.PictureBox()
        Me.PicStart = New System.Windows.Forms.PictureBox()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.lblCreditsInfo = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.picHand1 = New System.Windows.Forms.PictureBox()
        Me.picHand2 = New System.Windows.Forms.PictureBox()
        Me.picHand3 = New System.Windows.Forms.PictureBox()
        Me.PicHand4 = New System.Windows.Forms.PictureBox()
        Me.PicHand5 = New System.Windows.Forms.PictureBox()
        Me.grpGameStats.SuspendLayout()
        Me.grpTopScores.SuspendLayout()
        Me.grpGameOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'picCard
        '
        Me.picCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picCard.Location = New System.Drawing.Point(25, 15)
        Me.picCard.Name = "picCard"
        Me.picCard.Size = New System.Drawing.Size(145, 210)
        Me.picCard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard.TabIndex = 0
        Me.picCard.TabStop = False
        '
        'lblSlot1
        '
        Me.lblSlot1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSlot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1.Location = New System.Drawing.Point(25, 230)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(100, 85)
        Me.lblSlot1.TabIndex = 1
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot2
        '
        Me.lblSlot2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSlot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot2.Location = New System.Drawing.Point(145, 230)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(100, 85)
        Me.lblSlot2.TabIndex = 2
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot3
        '
        Me.lblSlot3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSlot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3.Location = New System.Drawing.Point(265, 230)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(100, 85)
        Me.lblSlot3.TabIndex = 3
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot4
        '
        Me.lblSlot4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSlot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4.Location = New System.Drawing.Point(385, 230)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(100, 85)
        Me.lblSlot4.TabIndex = 4
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot5
        '
        Me.lblSlot5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSlot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5.Location = New System.Drawing.Point(505, 230)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(100, 85)
        Me.lblSlot5.TabIndex = 5
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpGameStats
        '
        Me.grpGameStats.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblUsedCredits, Me.lblUsedCreditsInfo, Me.lblTotalScore, Me.lblTotalScoreInfo, Me.lblCurrentScore, Me.lblCardsUsed, Me.lblCurrentScoreInfo, Me.lblCardsUsedInfo})
        Me.grpGameStats.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGameStats.Location = New System.Drawing.Point(180, 10)
        Me.grpGameStats.Name = "grpGameStats"
        Me.grpGameStats.Size = New System.Drawing.Size(200, 85)
        Me.grpGameStats.TabIndex = 13
        Me.grpGameStats.TabStop = False
        Me.grpGameStats.Text = "Game stats"
        '
        'lblUsedCredits
        '
        Me.lblUsedCredits.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsedCredits.Location = New System.Drawing.Point(135, 65)
        Me.lblUsedCredits.Name = "lblUsedCredits"
        Me.lblUsedCredits.Size = New System.Drawing.Size(50, 15)
        Me.lblUsedCredits.TabIndex = 21
        Me.lblUsedCredits.Text = "0"
        Me.lblUsedCredits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUsedCreditsInfo
        '
        Me.lblUsedCreditsInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsedCreditsInfo.Location = New System.Drawing.Point(10, 65)
        Me.lblUsedCreditsInfo.Name = "lblUsedCreditsInfo"
        Me.lblUsedCreditsInfo.Size = New System.Drawing.Size(120, 15)
        Me.lblUsedCreditsInfo.TabIndex = 20
        Me.lblUsedCreditsInfo.Text = "Credits used:"
        Me.lblUsedCreditsInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalScore
        '
        Me.lblTotalScore.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalScore.Location = New System.Drawing.Point(135, 50)
        Me.lblTotalScore.Name = "lblTotalScore"
        Me.lblTotalScore.Size = New System.Drawing.Size(50, 15)
        Me.lblTotalScore.TabIndex = 19
        Me.lblTotalScore.Text = "0"
        Me.lblTotalScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalScoreInfo
        '
        Me.lblTotalScoreInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalScoreInfo.Location = New System.Drawing.Point(10, 50)
        Me.lblTotalScoreInfo.Name = "lblTotalScoreInfo"
        Me.lblTotalScoreInfo.Size = New System.Drawing.Size(120, 15)
        Me.lblTotalScoreInfo.TabIndex = 18
        Me.lblTotalScoreInfo.Text = "Total Score:"
        Me.lblTotalScoreInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentScore
        '
        Me.lblCurrentScore.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentScore.Location = New System.Drawing.Point(135, 35)
        Me.lblCurrentScore.Name = "lblCurrentScore"
        Me.lblCurrentScore.Size = New System.Drawing.Size(50, 15)
        Me.lblCurrentScore.TabIndex = 17
        Me.lblCurrentScore.Text = "0"
        Me.lblCurrentScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCardsUsed
        '
        Me.lblCardsUsed.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardsUsed.Location = New System.Drawing.Point(135, 20)
        Me.lblCardsUsed.Name = "lblCardsUsed"
        Me.lblCardsUsed.Size = New System.Drawing.Size(50, 15)
        Me.lblCardsUsed.TabIndex = 15
        Me.lblCardsUsed.Text = "0"
        Me.lblCardsUsed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentScoreInfo
        '
        Me.lblCurrentScoreInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentScoreInfo.Location = New System.Drawing.Point(10, 35)
        Me.lblCurrentScoreInfo.Name = "lblCurrentScoreInfo"
        Me.lblCurrentScoreInfo.Size = New System.Drawing.Size(120, 15)
        Me.lblCurrentScoreInfo.TabIndex = 14
        Me.lblCurrentScoreInfo.Text = "Current Score:"
        Me.lblCurrentScoreInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCardsUsedInfo
        '
        Me.lblCardsUsedInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardsUsedInfo.Location = New System.Drawing.Point(10, 20)
        Me.lblCardsUsedInfo.Name = "lblCardsUsedInfo"
        Me.lblCardsUsedInfo.Size = New System.Drawing.Size(120, 15)
        Me.lblCardsUsedInfo.TabIndex = 13
        Me.lblCardsUsedInfo.Text = "Cards used:"
        Me.lblCardsUsedInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTopScores
        '
        Me.grpTopScores.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTopScore5, Me.lblTopScore4, Me.lblTopScore3, Me.lblTopScore2, Me.lblTopScore1})
        Me.grpTopScores.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTopScores.Location = New System.Drawing.Point(175, 100)
        Me.grpTopScores.Name = "grpTopScores"
        Me.grpTopScores.Size = New System.Drawing.Size(425, 125)
        Me.grpTopScores.TabIndex = 14
        Me.grpTopScores.TabStop = False
        Me.grpTopScores.Text = "Top Scores"
        '
        'lblTopScore5
        '
        Me.lblTopScore5.Location = New System.Drawing.Point(15, 100)
        Me.lblTopScore5.Name = "lblTopScore5"
        Me.lblTopScore5.Size = New System.Drawing.Size(400, 15)
        Me.lblTopScore5.TabIndex = 4
        Me.lblTopScore5.Text = "5."
        Me.lblTopScore5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopScore4
        '
        Me.lblTopScore4.Location = New System.Drawing.Point(15, 80)
        Me.lblTopScore4.Name = "lblTopScore4"
        Me.lblTopScore4.Size = New System.Drawing.Size(400, 15)
        Me.lblTopScore4.TabIndex = 3
        Me.lblTopScore4.Text = "4."
        Me.lblTopScore4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopScore3
        '
        Me.lblTopScore3.Location = New System.Drawing.Point(15, 60)
        Me.lblTopScore3.Name = "lblTopScore3"
        Me.lblTopScore3.Size = New System.Drawing.Size(400, 15)
        Me.lblTopScore3.TabIndex = 2
        Me.lblTopScore3.Text = "3."
        Me.lblTopScore3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopScore2
        '
        Me.lblTopScore2.Location = New System.Drawing.Point(15, 40)
        Me.lblTopScore2.Name = "lblTopScore2"
        Me.lblTopScore2.Size = New System.Drawing.Size(400, 15)
        Me.lblTopScore2.TabIndex = 1
        Me.lblTopScore2.Text = "2."
        Me.lblTopScore2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopScore1
        '
        Me.lblTopScore1.Location = New System.Drawing.Point(15, 20)
        Me.lblTopScore1.Name = "lblTopScore1"
        Me.lblTopScore1.Size = New System.Drawing.Size(400, 15)
        Me.lblTopScore1.TabIndex = 0
        Me.lblTopScore1.Text = "1."
        Me.lblTopScore1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpGameOptions
        '
        Me.grpGameOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.picUseCredit, Me.PicStart, Me.lblCredits, Me.lblCreditsInfo})
        Me.grpGameOptions.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGameOptions.Location = New System.Drawing.Point(390, 10)
        Me.grpGameOptions.Name = "grpGameOptions"
        Me.grpGameOptions.Size = New System.Drawing.Size(215, 85)
        Me.grpGameOptions.TabIndex = 15
        Me.grpGameOptions.TabStop = False
        Me.grpGameOptions.Text = "Game options"
        '
        'picUseCredit
        '
        Me.picUseCredit.Image = CType(resources.GetObject("picUseCredit.Image"), System.Drawing.Bitmap)
        Me.picUseCredit.Location = New System.Drawing.Point(16, 45)
        Me.picUseCredit.Name = "picUseCredit"
        Me.picUseCredit.Size = New System.Drawing.Size(61, 36)
        Me.picUseCredit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picUseCredit.TabIndex = 19
        Me.picUseCredit.TabStop = False
        '
        'PicStart
        '
        Me.PicStart.Image = CType(resources.GetObject("PicStart.Image"), System.Drawing.Bitmap)
        Me.PicStart.Location = New System.Drawing.Point(128, 44)
        Me.PicStart.Name = "PicStart"
        Me.PicStart.Size = New System.Drawing.Size(62, 37)
        Me.PicStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStart.TabIndex = 18
        Me.PicStart.TabStop = False
        '
        'lblCredits
        '
        Me.lblCredits.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.Location = New System.Drawing.Point(140, 24)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(50, 15)
        Me.lblCredits.TabIndex = 16
        Me.lblCredits.Text = "0"
        Me.lblCredits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCreditsInfo
        '
        Me.lblCreditsInfo.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditsInfo.Location = New System.Drawing.Point(15, 24)
        Me.lblCreditsInfo.Name = "lblCreditsInfo"
        Me.lblCreditsInfo.Size = New System.Drawing.Size(115, 15)
        Me.lblCreditsInfo.TabIndex = 14
        Me.lblCreditsInfo.Text = "Credits:"
        Me.lblCreditsInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblVersion.Location = New System.Drawing.Point(0, 376)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(632, 15)
        Me.lblVersion.TabIndex = 16
        Me.lblVersion.Text = "LuckyCards v1.0.0.0 Copyright © Pat Sample"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picHand1
        '
        Me.picHand1.Image = CType(resources.GetObject("picHand1.Image"), System.Drawing.Bitmap)
        Me.picHand1.Location = New System.Drawing.Point(27, 321)
        Me.picHand1.Name = "picHand1"
        Me.picHand1.Size = New System.Drawing.Size(98, 29)
        Me.picHand1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHand1.TabIndex = 17
        Me.picHand1.TabStop = False
        '
        'picHand2
        '
        Me.picHand2.Image = CType(resources.GetObject("picHand2.Image"), System.Drawing.Bitmap)
        Me.picHand2.Location = New System.Drawing.Point(148, 323)
        Me.picHand2.Name = "picHand2"
        Me.picHand2.Size = New System.Drawing.Size(98, 29)
        Me.picHand2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHand2.TabIndex = 18
        Me.picHand2.TabStop = False
        '
        'picHand3
        '
        Me.picHand3.Image = CType(resources.GetObject("picHand3.Image"), System.Drawing.Bitmap)
        Me.picHand3.Location = New System.Drawing.Point(265, 322)
        Me.picHand3.Name = "picHand3"
        Me.picHand3.Size = New System.Drawing.Size(98, 29)
        Me.picHand3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHand3.TabIndex = 19
        Me.picHand3.TabStop = False
        '
        'PicHand4
        '
        Me.PicHand4.Image = CType(resources.GetObject("PicHand4.Image"), System.Drawing.Bitmap)
        Me.PicHand4.Location = New System.Drawing.Point(386, 321)
        Me.PicHand4.Name = "PicHand4"
        Me.PicHand4.Size = New System.Drawing.Size(98, 29)
        Me.PicHand4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHand4.TabIndex = 20
        Me.PicHand4.TabStop = False
        '
        'PicHand5
        '
        Me.PicHand5.Image = CType(resources.GetObject("PicHand5.Image"), System.Drawing.Bitmap)
        Me.PicHand5.Location = New System.Drawing.Point(507, 320)
        Me.PicHand5.Name = "PicHand5"
        Me.PicHand5.Size = New System.Drawing.Size(98, 29)
        Me.PicHand5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHand5.TabIndex = 21
        Me.PicHand5.TabStop = False
        '
        'cfrmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 391)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PicHand5, Me.PicHand4, Me.picHand3, Me.picHand2, Me.picHand1, Me.lblVersion, Me.grpGameOptions, Me.grpTopScores, Me.grpGameStats, Me.lblSlot5, Me.lblSlot4, Me.lblSlot3, Me.lblSlot2, Me.lblSlot1, Me.picCard})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "cfrmMain"
        Me.Text = "LuckyHands"
        Me.grpGameStats.ResumeLayout(False)
        Me.grpTopScores.ResumeLayout(False)
        Me.grpGameOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
