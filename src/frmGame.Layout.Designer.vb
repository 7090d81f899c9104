Partial Class frmGame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.gboGame = New System.Windows.Forms.GroupBox()
        Me.imgCard8 = New System.Windows.Forms.PictureBox()
        Me.gboScore = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblScoreTerzo = New System.Windows.Forms.Label()
        Me.lblScoreSecondo = New System.Windows.Forms.Label()
        Me.lblScorePrimo = New System.Windows.Forms.Label()
        Me.lblTerzo = New System.Windows.Forms.Label()
        Me.lblSecondo = New System.Windows.Forms.Label()
        Me.lblPrimo = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.gboBanco = New System.Windows.Forms.GroupBox()
        Me.lblBanco = New System.Windows.Forms.Label()
        Me.lblGameG1 = New System.Windows.Forms.Label()
        Me.lblPotG1 = New System.Windows.Forms.Label()
        Me.lblG1 = New System.Windows.Forms.Label()
        Me.imgRettG1 = New System.Windows.Forms.PictureBox()
        Me.gboCommand = New System.Windows.Forms.GroupBox()
        Me.imgSound = New System.Windows.Forms.PictureBox()
        Me.btnEsci = New System.Windows.Forms.Button()
        Me.btnGame = New System.Windows.Forms.Button()
        Me.chkSound = New System.Windows.Forms.CheckBox()
        Me.imgG10 = New System.Windows.Forms.PictureBox()
        Me.imgG9 = New System.Windows.Forms.PictureBox()
        Me.imgG8 = New System.Windows.Forms.PictureBox()
        Me.imgG7 = New System.Windows.Forms.PictureBox()
        Me.imgG6 = New System.Windows.Forms.PictureBox()
        Me.imgG5 = New System.Windows.Forms.PictureBox()
        Me.imgG4 = New System.Windows.Forms.PictureBox()
        Me.imgG3 = New System.Windows.Forms.PictureBox()
        Me.imgG2 = New System.Windows.Forms.PictureBox()
        Me.imgG1 = New System.Windows.Forms.PictureBox()
        Me.lblGameG7 = New System.Windows.Forms.Label()
        Me.lblGameG8 = New System.Windows.Forms.Label()
        Me.lblGameG9 = New System.Windows.Forms.Label()
        Me.lblGameG10 = New System.Windows.Forms.Label()
        Me.lblGameG6 = New System.Windows.Forms.Label()
        Me.lblGameG5 = New System.Windows.Forms.Label()
        Me.lblGameG4 = New System.Windows.Forms.Label()
        Me.lblGameG3 = New System.Windows.Forms.Label()
        Me.lblGameG2 = New System.Windows.Forms.Label()
        Me.lblChipG6 = New System.Windows.Forms.Label()
        Me.imgChipG6 = New System.Windows.Forms.PictureBox()
        Me.lblChipG5 = New System.Windows.Forms.Label()
        Me.imgChipG5 = New System.Windows.Forms.PictureBox()
        Me.lblChipG4 = New System.Windows.Forms.Label()
        Me.imgChipG4 = New System.Windows.Forms.PictureBox()
        Me.lblChipG3 = New System.Windows.Forms.Label()
        Me.imgChipG3 = New System.Windows.Forms.PictureBox()
        Me.lblChipG7 = New System.Windows.Forms.Label()
        Me.imgChipG7 = New System.Windows.Forms.PictureBox()
        Me.lblChipG8 = New System.Windows.Forms.Label()
        Me.imgChipG8 = New System.Windows.Forms.PictureBox()
        Me.lblChipG9 = New System.Windows.Forms.Label()
        Me.imgChipG9 = New System.Windows.Forms.PictureBox()
        Me.lblChipG10 = New System.Windows.Forms.Label()
        Me.imgChipG10 = New System.Windows.Forms.PictureBox()
        Me.lblChipG1 = New System.Windows.Forms.Label()
        Me.imgChipG1 = New System.Windows.Forms.PictureBox()
        Me.lblG6 = New System.Windows.Forms.Label()
        Me.lblG5 = New System.Windows.Forms.Label()
        Me.lblG4 = New System.Windows.Forms.Label()
        Me.lblG3 = New System.Windows.Forms.Label()
        Me.lblG2 = New System.Windows.Forms.Label()
        Me.lblPotG6 = New System.Windows.Forms.Label()
        Me.lblBetG6 = New System.Windows.Forms.Label()
        Me.lblPotG7 = New System.Windows.Forms.Label()
        Me.lblPotG5 = New System.Windows.Forms.Label()
        Me.lblPotG8 = New System.Windows.Forms.Label()
        Me.lblPotG4 = New System.Windows.Forms.Label()
        Me.lblG7 = New System.Windows.Forms.Label()
        Me.lblPotG9 = New System.Windows.Forms.Label()
        Me.lblPotG3 = New System.Windows.Forms.Label()
        Me.lblG8 = New System.Windows.Forms.Label()
        Me.lblPotG10 = New System.Windows.Forms.Label()
        Me.lblPotG2 = New System.Windows.Forms.Label()
        Me.lblG9 = New System.Windows.Forms.Label()
        Me.lblG10 = New System.Windows.Forms.Label()
        Me.imgCard10 = New System.Windows.Forms.PictureBox()
        Me.imgCard9 = New System.Windows.Forms.PictureBox()
        Me.imgCard7 = New System.Windows.Forms.PictureBox()
        Me.imgCard6 = New System.Windows.Forms.PictureBox()
        Me.imgCard5 = New System.Windows.Forms.PictureBox()
        Me.imgCard4 = New System.Windows.Forms.PictureBox()
        Me.imgCard3 = New System.Windows.Forms.PictureBox()
        Me.imgCard2 = New System.Windows.Forms.PictureBox()
        Me.imgCard1 = New System.Windows.Forms.PictureBox()
        Me.imgRettG3 = New System.Windows.Forms.PictureBox()
        Me.imgRettG7 = New System.Windows.Forms.PictureBox()
        Me.imgRettG8 = New System.Windows.Forms.PictureBox()
        Me.imgRettG9 = New System.Windows.Forms.PictureBox()
        Me.imgRettG10 = New System.Windows.Forms.PictureBox()
        Me.imgRettG6 = New System.Windows.Forms.PictureBox()
        Me.imgRettG5 = New System.Windows.Forms.PictureBox()
        Me.imgRettG4 = New System.Windows.Forms.PictureBox()
        Me.imgRettG2 = New System.Windows.Forms.PictureBox()
        Me.lblChipG2 = New System.Windows.Forms.Label()
        Me.imgChipG2 = New System.Windows.Forms.PictureBox()
        Me.lblBetG1 = New System.Windows.Forms.Label()
        Me.lblBetG10 = New System.Windows.Forms.Label()
        Me.lblBetG9 = New System.Windows.Forms.Label()
        Me.lblBetG8 = New System.Windows.Forms.Label()
        Me.lblBetG7 = New System.Windows.Forms.Label()
        Me.lblBetG2 = New System.Windows.Forms.Label()
        Me.lblBetG3 = New System.Windows.Forms.Label()
        Me.lblBetG4 = New System.Windows.Forms.Label()
        Me.lblBetG5 = New System.Windows.Forms.Label()
        Me.mnuGame = New System.Windows.Forms.MenuStrip()
        Me.mnuGameTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemGo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemCover = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemLingua = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemIta = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemEng = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemAvatar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemScore = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGameHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemLicenza = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboPlayer = New System.Windows.Forms.ComboBox()
        Me.cboPosta = New System.Windows.Forms.ComboBox()
        Me.lblPlayer = New System.Windows.Forms.Label()
        Me.lblPosta = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.lblAvatar = New System.Windows.Forms.Label()
        Me.imgAvatar = New System.Windows.Forms.PictureBox()
        Me.lblCover = New System.Windows.Forms.Label()
        Me.imgCover = New System.Windows.Forms.PictureBox()
        Me.gboInput = New System.Windows.Forms.GroupBox()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.gboGame.SuspendLayout()
        CType(Me.imgCard8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboScore.SuspendLayout()
        Me.gboBanco.SuspendLayout()
        CType(Me.imgRettG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboCommand.SuspendLayout()
        CType(Me.imgSound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRettG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgChipG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuGame.SuspendLayout()
        CType(Me.imgAvatar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboInput.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboGame
        '
        Me.gboGame.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.gboGame, "gboGame")
        Me.gboGame.Controls.Add(Me.imgCard8)
        Me.gboGame.Controls.Add(Me.gboScore)
        Me.gboGame.Controls.Add(Me.gboBanco)
        Me.gboGame.Controls.Add(Me.lblGameG1)
        Me.gboGame.Controls.Add(Me.lblPotG1)
        Me.gboGame.Controls.Add(Me.lblG1)
        Me.gboGame.Controls.Add(Me.imgRettG1)
        Me.gboGame.Controls.Add(Me.gboCommand)
        Me.gboGame.Controls.Add(Me.imgG10)
        Me.gboGame.Controls.Add(Me.imgG9)
        Me.gboGame.Controls.Add(Me.imgG8)
        Me.gboGame.Controls.Add(Me.imgG7)
        Me.gboGame.Controls.Add(Me.imgG6)
        Me.gboGame.Controls.Add(Me.imgG5)
        Me.gboGame.Controls.Add(Me.imgG4)
        Me.gboGame.Controls.Add(Me.imgG3)
        Me.gboGame.Controls.Add(Me.imgG2)
        Me.gboGame.Controls.Add(Me.imgG1)
        Me.gboGame.Controls.Add(Me.lblGameG7)
        Me.gboGame.Controls.Add(Me.lblGameG8)
        Me.gboGame.Controls.Add(Me.lblGameG9)
        Me.gboGame.Controls.Add(Me.lblGameG10)
        Me.gboGame.Controls.Add(Me.lblGameG6)
        Me.gboGame.Controls.Add(Me.lblGameG5)
        Me.gboGame.Controls.Add(Me.lblGameG4)
        Me.gboGame.Controls.Add(Me.lblGameG3)
        Me.gboGame.Controls.Add(Me.lblGameG2)
        Me.gboGame.Controls.Add(Me.lblChipG6)
        Me.gboGame.Controls.Add(Me.imgChipG6)
        Me.gboGame.Controls.Add(Me.lblChipG5)
        Me.gboGame.Controls.Add(Me.imgChipG5)
        Me.gboGame.Controls.Add(Me.lblChipG4)
        Me.gboGame.Controls.Add(Me.imgChipG4)
        Me.gboGame.Controls.Add(Me.lblChipG3)
        Me.gboGame.Controls.Add(Me.imgChipG3)
        Me.gboGame.Controls.Add(Me.lblChipG7)
        Me.gboGame.Controls.Add(Me.imgChipG7)
        Me.gboGame.Controls.Add(Me.lblChipG8)
        Me.gboGame.Controls.Add(Me.imgChipG8)
        Me.gboGame.Controls.Add(Me.lblChipG9)
        Me.gboGame.Controls.Add(Me.imgChipG9)
        Me.gboGame.Controls.Add(Me.lblChipG10)
        Me.gboGame.Controls.Add(Me.imgChipG10)
        Me.gboGame.Controls.Add(Me.lblChipG1)
        Me.gboGame.Controls.Add(Me.imgChipG1)
        Me.gboGame.Controls.Add(Me.lblG6)
        Me.gboGame.Controls.Add(Me.lblG5)
        Me.gboGame.Controls.Add(Me.lblG4)
        Me.gboGame.Controls.Add(Me.lblG3)
        Me.gboGame.Controls.Add(Me.lblG2)
        Me.gboGame.Controls.Add(Me.lblPotG6)
        Me.gboGame.Controls.Add(Me.lblBetG6)
        Me.gboGame.Controls.Add(Me.lblPotG7)
        Me.gboGame.Controls.Add(Me.lblPotG5)
        Me.gboGame.Controls.Add(Me.lblPotG8)
        Me.gboGame.Controls.Add(Me.lblPotG4)
        Me.gboGame.Controls.Add(Me.lblG7)
        Me.gboGame.Controls.Add(Me.lblPotG9)
        Me.gboGame.Controls.Add(Me.lblPotG3)
        Me.gboGame.Controls.Add(Me.lblG8)
        Me.gboGame.Controls.Add(Me.lblPotG10)
        Me.gboGame.Controls.Add(Me.lblPotG2)
        Me.gboGame.Controls.Add(Me.lblG9)
        Me.gboGame.Controls.Add(Me.lblG10)
        Me.gboGame.Controls.Add(Me.imgCard10)
        Me.gboGame.Controls.Add(Me.imgCard9)
        Me.gboGame.Controls.Add(Me.imgCard7)
        Me.gboGame.Controls.Add(Me.imgCard6)
        Me.gboGame.Controls.Add(Me.imgCard5)
        Me.gboGame.Controls.Add(Me.imgCard4)
        Me.gboGame.Controls.Add(Me.imgCard3)
        Me.gboGame.Controls.Add(Me.imgCard2)
        Me.gboGame.Controls.Add(Me.imgCard1)
        Me.gboGame.Controls.Add(Me.imgRettG3)
        Me.gboGame.Controls.Add(Me.imgRettG7)
        Me.gboGame.Controls.Add(Me.imgRettG8)
        Me.gboGame.Controls.Add(Me.imgRettG9)
        Me.gboGame.Controls.Add(Me.imgRettG10)
        Me.gboGame.Controls.Add(Me.imgRettG6)
        Me.gboGame.Controls.Add(Me.imgRettG5)
        Me.gboGame.Controls.Add(Me.imgRettG4)
        Me.gboGame.Controls.Add(Me.imgRettG2)
        Me.gboGame.Controls.Add(Me.lblChipG2)
        Me.gboGame.Controls.Add(Me.imgChipG2)
        Me.gboGame.Controls.Add(Me.lblBetG1)
        Me.gboGame.Controls.Add(Me.lblBetG10)
        Me.gboGame.Controls.Add(Me.lblBetG9)
        Me.gboGame.Controls.Add(Me.lblBetG8)
        Me.gboGame.Controls.Add(Me.lblBetG7)
        Me.gboGame.Controls.Add(Me.lblBetG2)
        Me.gboGame.Controls.Add(Me.lblBetG3)
        Me.gboGame.Controls.Add(Me.lblBetG4)
        Me.gboGame.Controls.Add(Me.lblBetG5)
        Me.gboGame.Name = "gboGame"
        Me.gboGame.TabStop = False
        Me.gboGame.UseCompatibleTextRendering = True
        '
        'imgCard8
        '
        resources.ApplyResources(Me.imgCard8, "imgCard8")
        Me.imgCard8.BackColor = System.Drawing.Color.Transparent
        Me.imgCard8.Image = My.Resources.Resources.cover_logo
        Me.imgCard8.Name = "imgCard8"
        Me.imgCard8.TabStop = False
        '
        'gboScore
        '
        resources.ApplyResources(Me.gboScore, "gboScore")
        Me.gboScore.BackColor = System.Drawing.Color.Black
        Me.gboScore.BackgroundImage = My.Resources.Resources.Leaderboard
        Me.gboScore.Controls.Add(Me.Label1)
        Me.gboScore.Controls.Add(Me.lblScore2)
        Me.gboScore.Controls.Add(Me.lblScoreTerzo)
        Me.gboScore.Controls.Add(Me.lblScoreSecondo)
        Me.gboScore.Controls.Add(Me.lblScorePrimo)
        Me.gboScore.Controls.Add(Me.lblTerzo)
        Me.gboScore.Controls.Add(Me.lblSecondo)
        Me.gboScore.Controls.Add(Me.lblPrimo)
        Me.gboScore.Controls.Add(Me.lblScore1)
        Me.gboScore.ForeColor = System.Drawing.Color.DarkSalmon
        Me.gboScore.Name = "gboScore"
        Me.gboScore.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'lblScore2
        '
        Me.lblScore2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblScore2, "lblScore2")
        Me.lblScore2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblScore2.Name = "lblScore2"
        '
        'lblScoreTerzo
        '
        Me.lblScoreTerzo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblScoreTerzo, "lblScoreTerzo")
        Me.lblScoreTerzo.ForeColor = System.Drawing.Color.Maroon
        Me.lblScoreTerzo.Name = "lblScoreTerzo"
        '
        'lblScoreSecondo
        '
        Me.lblScoreSecondo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblScoreSecondo, "lblScoreSecondo")
        Me.lblScoreSecondo.ForeColor = System.Drawing.Color.Maroon
        Me.lblScoreSecondo.Name = "lblScoreSecondo"
        '
        'lblScorePrimo
        '
        Me.lblScorePrimo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblScorePrimo, "lblScorePrimo")
        Me.lblScorePrimo.ForeColor = System.Drawing.Color.Maroon
        Me.lblScorePrimo.Name = "lblScorePrimo"
        '
        'lblTerzo
        '
        Me.lblTerzo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblTerzo, "lblTerzo")
        Me.lblTerzo.ForeColor = System.Drawing.Color.Navy
        Me.lblTerzo.Name = "lblTerzo"
        '
        'lblSecondo
        '
        Me.lblSecondo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblSecondo, "lblSecondo")
        Me.lblSecondo.ForeColor = System.Drawing.Color.Navy
        Me.lblSecondo.Name = "lblSecondo"
        '
        'lblPrimo
        '
        Me.lblPrimo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblPrimo, "lblPrimo")
        Me.lblPrimo.ForeColor = System.Drawing.Color.Navy
        Me.lblPrimo.Name = "lblPrimo"
        '
        'lblScore1
        '
        Me.lblScore1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblScore1, "lblScore1")
        Me.lblScore1.ForeColor = System.Drawing.Color.White
        Me.lblScore1.Name = "lblScore1"
        '
        'gboBanco
        '
        resources.ApplyResources(Me.gboBanco, "gboBanco")
        Me.gboBanco.BackgroundImage = My.Resources.Resources.BancoScore
        Me.gboBanco.Controls.Add(Me.lblBanco)
        Me.gboBanco.Name = "gboBanco"
        Me.gboBanco.TabStop = False
        '
        'lblBanco
        '
        resources.ApplyResources(Me.lblBanco, "lblBanco")
        Me.lblBanco.BackColor = System.Drawing.Color.Transparent
        Me.lblBanco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBanco.ForeColor = System.Drawing.Color.White
        Me.lblBanco.Name = "lblBanco"
        Me.lblBanco.UseCompatibleTextRendering = True
        '
        'lblGameG1
        '
        resources.ApplyResources(Me.lblGameG1, "lblGameG1")
        Me.lblGameG1.BackColor = System.Drawing.Color.DarkRed
        Me.lblGameG1.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG1.Name = "lblGameG1"
        '
        'lblPotG1
        '
        resources.ApplyResources(Me.lblPotG1, "lblPotG1")
        Me.lblPotG1.BackColor = System.Drawing.Color.DarkRed
        Me.lblPotG1.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG1.Name = "lblPotG1"
        '
        'lblG1
        '
        resources.ApplyResources(Me.lblG1, "lblG1")
        Me.lblG1.BackColor = System.Drawing.Color.DarkRed
        Me.lblG1.ForeColor = System.Drawing.Color.Snow
        Me.lblG1.Name = "lblG1"
        '
        'imgRettG1
        '
        resources.ApplyResources(Me.imgRettG1, "imgRettG1")
        Me.imgRettG1.BackColor = System.Drawing.Color.DarkRed
        Me.imgRettG1.Name = "imgRettG1"
        Me.imgRettG1.TabStop = False
        '
        'gboCommand
        '
        resources.ApplyResources(Me.gboCommand, "gboCommand")
        Me.gboCommand.BackColor = System.Drawing.Color.Gainsboro
        Me.gboCommand.Controls.Add(Me.imgSound)
        Me.gboCommand.Controls.Add(Me.btnEsci)
        Me.gboCommand.Controls.Add(Me.btnGame)
        Me.gboCommand.Controls.Add(Me.chkSound)
        Me.gboCommand.Name = "gboCommand"
        Me.gboCommand.TabStop = False
        '
        'imgSound
        '
        Me.imgSound.Image = My.Resources.Resources.Audio_on
        resources.ApplyResources(Me.imgSound, "imgSound")
        Me.imgSound.Name = "imgSound"
        Me.imgSound.TabStop = False
        '
        'btnEsci
        '
        resources.ApplyResources(Me.btnEsci, "btnEsci")
        Me.btnEsci.Image = My.Resources.Resources.Esci1
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Tag = "Termina torneo"
        Me.btnEsci.UseVisualStyleBackColor = True
        '
        'btnGame
        '
        resources.ApplyResources(Me.btnGame, "btnGame")
        Me.btnGame.Image = My.Resources.Resources.run
        Me.btnGame.Name = "btnGame"
        Me.btnGame.Tag = "Continua torneo"
        Me.btnGame.UseVisualStyleBackColor = True
        '
        'chkSound
        '
        resources.ApplyResources(Me.chkSound, "chkSound")
        Me.chkSound.Checked = True
        Me.chkSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSound.Name = "chkSound"
        Me.chkSound.Tag = "Attiva/Disattiva audio"
        Me.chkSound.UseVisualStyleBackColor = True
        '
        'imgG10
        '
        resources.ApplyResources(Me.imgG10, "imgG10")
        Me.imgG10.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG10.Image = My.Resources.Resources.G10
        Me.imgG10.Name = "imgG10"
        Me.imgG10.TabStop = False
        '
        'imgG9
        '
        resources.ApplyResources(Me.imgG9, "imgG9")
        Me.imgG9.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG9.Image = My.Resources.Resources.G9
        Me.imgG9.Name = "imgG9"
        Me.imgG9.TabStop = False
        '
        'imgG8
        '
        resources.ApplyResources(Me.imgG8, "imgG8")
        Me.imgG8.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG8.Image = My.Resources.Resources.G8
        Me.imgG8.Name = "imgG8"
        Me.imgG8.TabStop = False
        '
        'imgG7
        '
        resources.ApplyResources(Me.imgG7, "imgG7")
        Me.imgG7.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG7.Image = My.Resources.Resources.G7
        Me.imgG7.Name = "imgG7"
        Me.imgG7.TabStop = False
        '
        'imgG6
        '
        resources.ApplyResources(Me.imgG6, "imgG6")
        Me.imgG6.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG6.Image = My.Resources.Resources.G6
        Me.imgG6.Name = "imgG6"
        Me.imgG6.TabStop = False
        '
        'imgG5
        '
        resources.ApplyResources(Me.imgG5, "imgG5")
        Me.imgG5.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG5.Image = My.Resources.Resources.G5
        Me.imgG5.Name = "imgG5"
        Me.imgG5.TabStop = False
        '
        'imgG4
        '
        resources.ApplyResources(Me.imgG4, "imgG4")
        Me.imgG4.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG4.Image = My.Resources.Resources.G4
        Me.imgG4.Name = "imgG4"
        Me.imgG4.TabStop = False
        '
        'imgG3
        '
        resources.ApplyResources(Me.imgG3, "imgG3")
        Me.imgG3.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG3.Image = My.Resources.Resources.G1
        Me.imgG3.Name = "imgG3"
        Me.imgG3.TabStop = False
        '
        'imgG2
        '
        resources.ApplyResources(Me.imgG2, "imgG2")
        Me.imgG2.BackColor = System.Drawing.Color.Gainsboro
        Me.imgG2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG2.Image = My.Resources.Resources.G2
        Me.imgG2.Name = "imgG2"
        Me.imgG2.TabStop = False
        '
        'imgG1
        '
        resources.ApplyResources(Me.imgG1, "imgG1")
        Me.imgG1.BackColor = System.Drawing.Color.Black
        Me.imgG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgG1.Image = My.Resources.Resources.G3
        Me.imgG1.Name = "imgG1"
        Me.imgG1.TabStop = False
        '
        'lblGameG7
        '
        resources.ApplyResources(Me.lblGameG7, "lblGameG7")
        Me.lblGameG7.BackColor = System.Drawing.Color.Black
        Me.lblGameG7.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG7.Name = "lblGameG7"
        '
        'lblGameG8
        '
        resources.ApplyResources(Me.lblGameG8, "lblGameG8")
        Me.lblGameG8.BackColor = System.Drawing.Color.Black
        Me.lblGameG8.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG8.Name = "lblGameG8"
        '
        'lblGameG9
        '
        resources.ApplyResources(Me.lblGameG9, "lblGameG9")
        Me.lblGameG9.BackColor = System.Drawing.Color.Black
        Me.lblGameG9.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG9.Name = "lblGameG9"
        '
        'lblGameG10
        '
        resources.ApplyResources(Me.lblGameG10, "lblGameG10")
        Me.lblGameG10.BackColor = System.Drawing.Color.Black
        Me.lblGameG10.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG10.Name = "lblGameG10"
        '
        'lblGameG6
        '
        resources.ApplyResources(Me.lblGameG6, "lblGameG6")
        Me.lblGameG6.BackColor = System.Drawing.Color.Black
        Me.lblGameG6.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG6.Name = "lblGameG6"
        '
        'lblGameG5
        '
        resources.ApplyResources(Me.lblGameG5, "lblGameG5")
        Me.lblGameG5.BackColor = System.Drawing.Color.Black
        Me.lblGameG5.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG5.Name = "lblGameG5"
        '
        'lblGameG4
        '
        resources.ApplyResources(Me.lblGameG4, "lblGameG4")
        Me.lblGameG4.BackColor = System.Drawing.Color.Black
        Me.lblGameG4.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG4.Name = "lblGameG4"
        '
        'lblGameG3
        '
        resources.ApplyResources(Me.lblGameG3, "lblGameG3")
        Me.lblGameG3.BackColor = System.Drawing.Color.Black
        Me.lblGameG3.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG3.Name = "lblGameG3"
        '
        'lblGameG2
        '
        resources.ApplyResources(Me.lblGameG2, "lblGameG2")
        Me.lblGameG2.BackColor = System.Drawing.Color.Black
        Me.lblGameG2.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGameG2.Name = "lblGameG2"
        '
        'lblChipG6
        '
        resources.ApplyResources(Me.lblChipG6, "lblChipG6")
        Me.lblChipG6.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG6.ForeColor = System.Drawing.Color.White
        Me.lblChipG6.Name = "lblChipG6"
        '
        'imgChipG6
        '
        resources.ApplyResources(Me.imgChipG6, "imgChipG6")
        Me.imgChipG6.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG6.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG6.Name = "imgChipG6"
        Me.imgChipG6.TabStop = False
        '
        'lblChipG5
        '
        resources.ApplyResources(Me.lblChipG5, "lblChipG5")
        Me.lblChipG5.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG5.ForeColor = System.Drawing.Color.White
        Me.lblChipG5.Name = "lblChipG5"
        '
        'imgChipG5
        '
        resources.ApplyResources(Me.imgChipG5, "imgChipG5")
        Me.imgChipG5.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG5.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG5.Name = "imgChipG5"
        Me.imgChipG5.TabStop = False
        '
        'lblChipG4
        '
        resources.ApplyResources(Me.lblChipG4, "lblChipG4")
        Me.lblChipG4.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG4.ForeColor = System.Drawing.Color.White
        Me.lblChipG4.Name = "lblChipG4"
        '
        'imgChipG4
        '
        resources.ApplyResources(Me.imgChipG4, "imgChipG4")
        Me.imgChipG4.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG4.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG4.Name = "imgChipG4"
        Me.imgChipG4.TabStop = False
        '
        'lblChipG3
        '
        resources.ApplyResources(Me.lblChipG3, "lblChipG3")
        Me.lblChipG3.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG3.ForeColor = System.Drawing.Color.White
        Me.lblChipG3.Name = "lblChipG3"
        '
        'imgChipG3
        '
        resources.ApplyResources(Me.imgChipG3, "imgChipG3")
        Me.imgChipG3.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG3.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG3.Name = "imgChipG3"
        Me.imgChipG3.TabStop = False
        '
        'lblChipG7
        '
        resources.ApplyResources(Me.lblChipG7, "lblChipG7")
        Me.lblChipG7.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG7.ForeColor = System.Drawing.Color.White
        Me.lblChipG7.Name = "lblChipG7"
        '
        'imgChipG7
        '
        resources.ApplyResources(Me.imgChipG7, "imgChipG7")
        Me.imgChipG7.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG7.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG7.Name = "imgChipG7"
        Me.imgChipG7.TabStop = False
        '
        'lblChipG8
        '
        resources.ApplyResources(Me.lblChipG8, "lblChipG8")
        Me.lblChipG8.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG8.ForeColor = System.Drawing.Color.White
        Me.lblChipG8.Name = "lblChipG8"
        '
        'imgChipG8
        '
        resources.ApplyResources(Me.imgChipG8, "imgChipG8")
        Me.imgChipG8.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG8.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG8.Name = "imgChipG8"
        Me.imgChipG8.TabStop = False
        '
        'lblChipG9
        '
        resources.ApplyResources(Me.lblChipG9, "lblChipG9")
        Me.lblChipG9.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG9.ForeColor = System.Drawing.Color.White
        Me.lblChipG9.Name = "lblChipG9"
        '
        'imgChipG9
        '
        resources.ApplyResources(Me.imgChipG9, "imgChipG9")
        Me.imgChipG9.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG9.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG9.Name = "imgChipG9"
        Me.imgChipG9.TabStop = False
        '
        'lblChipG10
        '
        resources.ApplyResources(Me.lblChipG10, "lblChipG10")
        Me.lblChipG10.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG10.ForeColor = System.Drawing.Color.White
        Me.lblChipG10.Name = "lblChipG10"
        '
        'imgChipG10
        '
        resources.ApplyResources(Me.imgChipG10, "imgChipG10")
        Me.imgChipG10.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG10.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG10.Name = "imgChipG10"
        Me.imgChipG10.TabStop = False
        '
        'lblChipG1
        '
        resources.ApplyResources(Me.lblChipG1, "lblChipG1")
        Me.lblChipG1.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG1.ForeColor = System.Drawing.Color.White
        Me.lblChipG1.Name = "lblChipG1"
        '
        'imgChipG1
        '
        resources.ApplyResources(Me.imgChipG1, "imgChipG1")
        Me.imgChipG1.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG1.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG1.Name = "imgChipG1"
        Me.imgChipG1.TabStop = False
        '
        'lblG6
        '
        resources.ApplyResources(Me.lblG6, "lblG6")
        Me.lblG6.BackColor = System.Drawing.Color.Black
        Me.lblG6.ForeColor = System.Drawing.Color.Snow
        Me.lblG6.Name = "lblG6"
        '
        'lblG5
        '
        resources.ApplyResources(Me.lblG5, "lblG5")
        Me.lblG5.BackColor = System.Drawing.Color.Black
        Me.lblG5.ForeColor = System.Drawing.Color.Snow
        Me.lblG5.Name = "lblG5"
        '
        'lblG4
        '
        resources.ApplyResources(Me.lblG4, "lblG4")
        Me.lblG4.BackColor = System.Drawing.Color.Black
        Me.lblG4.ForeColor = System.Drawing.Color.Snow
        Me.lblG4.Name = "lblG4"
        '
        'lblG3
        '
        resources.ApplyResources(Me.lblG3, "lblG3")
        Me.lblG3.BackColor = System.Drawing.Color.Black
        Me.lblG3.ForeColor = System.Drawing.Color.Snow
        Me.lblG3.Name = "lblG3"
        '
        'lblG2
        '
        resources.ApplyResources(Me.lblG2, "lblG2")
        Me.lblG2.BackColor = System.Drawing.Color.Black
        Me.lblG2.ForeColor = System.Drawing.Color.Snow
        Me.lblG2.Name = "lblG2"
        '
        'lblPotG6
        '
        resources.ApplyResources(Me.lblPotG6, "lblPotG6")
        Me.lblPotG6.BackColor = System.Drawing.Color.Black
        Me.lblPotG6.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG6.Name = "lblPotG6"
        '
        'lblBetG6
        '
        resources.ApplyResources(Me.lblBetG6, "lblBetG6")
        Me.lblBetG6.BackColor = System.Drawing.Color.Black
        Me.lblBetG6.ForeColor = System.Drawing.Color.Black
        Me.lblBetG6.Name = "lblBetG6"
        '
        'lblPotG7
        '
        resources.ApplyResources(Me.lblPotG7, "lblPotG7")
        Me.lblPotG7.BackColor = System.Drawing.Color.Black
        Me.lblPotG7.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG7.Name = "lblPotG7"
        '
        'lblPotG5
        '
        resources.ApplyResources(Me.lblPotG5, "lblPotG5")
        Me.lblPotG5.BackColor = System.Drawing.Color.Black
        Me.lblPotG5.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG5.Name = "lblPotG5"
        '
        'lblPotG8
        '
        resources.ApplyResources(Me.lblPotG8, "lblPotG8")
        Me.lblPotG8.BackColor = System.Drawing.Color.Black
        Me.lblPotG8.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG8.Name = "lblPotG8"
        '
        'lblPotG4
        '
        resources.ApplyResources(Me.lblPotG4, "lblPotG4")
        Me.lblPotG4.BackColor = System.Drawing.Color.Black
        Me.lblPotG4.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG4.Name = "lblPotG4"
        '
        'lblG7
        '
        resources.ApplyResources(Me.lblG7, "lblG7")
        Me.lblG7.BackColor = System.Drawing.Color.Black
        Me.lblG7.ForeColor = System.Drawing.Color.Snow
        Me.lblG7.Name = "lblG7"
        '
        'lblPotG9
        '
        resources.ApplyResources(Me.lblPotG9, "lblPotG9")
        Me.lblPotG9.BackColor = System.Drawing.Color.Black
        Me.lblPotG9.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG9.Name = "lblPotG9"
        '
        'lblPotG3
        '
        resources.ApplyResources(Me.lblPotG3, "lblPotG3")
        Me.lblPotG3.BackColor = System.Drawing.Color.Black
        Me.lblPotG3.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG3.Name = "lblPotG3"
        '
        'lblG8
        '
        resources.ApplyResources(Me.lblG8, "lblG8")
        Me.lblG8.BackColor = System.Drawing.Color.Black
        Me.lblG8.ForeColor = System.Drawing.Color.Snow
        Me.lblG8.Name = "lblG8"
        '
        'lblPotG10
        '
        resources.ApplyResources(Me.lblPotG10, "lblPotG10")
        Me.lblPotG10.BackColor = System.Drawing.Color.Black
        Me.lblPotG10.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG10.Name = "lblPotG10"
        '
        'lblPotG2
        '
        resources.ApplyResources(Me.lblPotG2, "lblPotG2")
        Me.lblPotG2.BackColor = System.Drawing.Color.Black
        Me.lblPotG2.ForeColor = System.Drawing.Color.Gold
        Me.lblPotG2.Name = "lblPotG2"
        '
        'lblG9
        '
        resources.ApplyResources(Me.lblG9, "lblG9")
        Me.lblG9.BackColor = System.Drawing.Color.Black
        Me.lblG9.ForeColor = System.Drawing.Color.Snow
        Me.lblG9.Name = "lblG9"
        '
        'lblG10
        '
        resources.ApplyResources(Me.lblG10, "lblG10")
        Me.lblG10.BackColor = System.Drawing.Color.Black
        Me.lblG10.ForeColor = System.Drawing.Color.Snow
        Me.lblG10.Name = "lblG10"
        '
        'imgCard10
        '
        resources.ApplyResources(Me.imgCard10, "imgCard10")
        Me.imgCard10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgCard10.Image = My.Resources.Resources.cover_logo
        Me.imgCard10.Name = "imgCard10"
        Me.imgCard10.TabStop = False
        '
        'imgCard9
        '
        resources.ApplyResources(Me.imgCard9, "imgCard9")
        Me.imgCard9.BackColor = System.Drawing.Color.Transparent
        Me.imgCard9.Image = My.Resources.Resources.cover_logo
        Me.imgCard9.Name = "imgCard9"
        Me.imgCard9.TabStop = False
        '
        'imgCard7
        '
        resources.ApplyResources(Me.imgCard7, "imgCard7")
        Me.imgCard7.BackColor = System.Drawing.Color.Transparent
        Me.imgCard7.Image = My.Resources.Resources.cover_logo
        Me.imgCard7.Name = "imgCard7"
        Me.imgCard7.TabStop = False
        '
        'imgCard6
        '
        resources.ApplyResources(Me.imgCard6, "imgCard6")
        Me.imgCard6.BackColor = System.Drawing.Color.Transparent
        Me.imgCard6.Image = My.Resources.Resources.cover_logo
        Me.imgCard6.Name = "imgCard6"
        Me.imgCard6.TabStop = False
        '
        'imgCard5
        '
        resources.ApplyResources(Me.imgCard5, "imgCard5")
        Me.imgCard5.BackColor = System.Drawing.Color.Transparent
        Me.imgCard5.Image = My.Resources.Resources.cover_logo
        Me.imgCard5.Name = "imgCard5"
        Me.imgCard5.TabStop = False
        '
        'imgCard4
        '
        resources.ApplyResources(Me.imgCard4, "imgCard4")
        Me.imgCard4.BackColor = System.Drawing.Color.Transparent
        Me.imgCard4.Image = My.Resources.Resources.cover_logo
        Me.imgCard4.Name = "imgCard4"
        Me.imgCard4.TabStop = False
        '
        'imgCard3
        '
        resources.ApplyResources(Me.imgCard3, "imgCard3")
        Me.imgCard3.BackColor = System.Drawing.Color.Transparent
        Me.imgCard3.Image = My.Resources.Resources.cover_logo
        Me.imgCard3.Name = "imgCard3"
        Me.imgCard3.TabStop = False
        '
        'imgCard2
        '
        resources.ApplyResources(Me.imgCard2, "imgCard2")
        Me.imgCard2.BackColor = System.Drawing.Color.Transparent
        Me.imgCard2.Image = My.Resources.Resources.cover_logo
        Me.imgCard2.Name = "imgCard2"
        Me.imgCard2.TabStop = False
        '
        'imgCard1
        '
        resources.ApplyResources(Me.imgCard1, "imgCard1")
        Me.imgCard1.Image = My.Resources.Resources.cover_logo
        Me.imgCard1.Name = "imgCard1"
        Me.imgCard1.TabStop = False
        '
        'imgRettG3
        '
        resources.ApplyResources(Me.imgRettG3, "imgRettG3")
        Me.imgRettG3.BackColor = System.Drawing.Color.Black
        Me.imgRettG3.Name = "imgRettG3"
        Me.imgRettG3.TabStop = False
        '
        'imgRettG7
        '
        resources.ApplyResources(Me.imgRettG7, "imgRettG7")
        Me.imgRettG7.BackColor = System.Drawing.Color.Black
        Me.imgRettG7.Name = "imgRettG7"
        Me.imgRettG7.TabStop = False
        '
        'imgRettG8
        '
        resources.ApplyResources(Me.imgRettG8, "imgRettG8")
        Me.imgRettG8.BackColor = System.Drawing.Color.Black
        Me.imgRettG8.Name = "imgRettG8"
        Me.imgRettG8.TabStop = False
        '
        'imgRettG9
        '
        resources.ApplyResources(Me.imgRettG9, "imgRettG9")
        Me.imgRettG9.BackColor = System.Drawing.Color.Black
        Me.imgRettG9.Name = "imgRettG9"
        Me.imgRettG9.TabStop = False
        '
        'imgRettG10
        '
        resources.ApplyResources(Me.imgRettG10, "imgRettG10")
        Me.imgRettG10.BackColor = System.Drawing.Color.Black
        Me.imgRettG10.Name = "imgRettG10"
        Me.imgRettG10.TabStop = False
        '
        'imgRettG6
        '
        resources.ApplyResources(Me.imgRettG6, "imgRettG6")
        Me.imgRettG6.BackColor = System.Drawing.Color.Black
        Me.imgRettG6.Name = "imgRettG6"
        Me.imgRettG6.TabStop = False
        '
        'imgRettG5
        '
        resources.ApplyResources(Me.imgRettG5, "imgRettG5")
        Me.imgRettG5.BackColor = System.Drawing.Color.Black
        Me.imgRettG5.Name = "imgRettG5"
        Me.imgRettG5.TabStop = False
        '
        'imgRettG4
        '
        resources.ApplyResources(Me.imgRettG4, "imgRettG4")
        Me.imgRettG4.BackColor = System.Drawing.Color.Black
        Me.imgRettG4.Name = "imgRettG4"
        Me.imgRettG4.TabStop = False
        '
        'imgRettG2
        '
        resources.ApplyResources(Me.imgRettG2, "imgRettG2")
        Me.imgRettG2.BackColor = System.Drawing.Color.Black
        Me.imgRettG2.Name = "imgRettG2"
        Me.imgRettG2.TabStop = False
        '
        'lblChipG2
        '
        resources.ApplyResources(Me.lblChipG2, "lblChipG2")
        Me.lblChipG2.BackColor = System.Drawing.Color.Firebrick
        Me.lblChipG2.ForeColor = System.Drawing.Color.White
        Me.lblChipG2.Name = "lblChipG2"
        '
        'imgChipG2
        '
        resources.ApplyResources(Me.imgChipG2, "imgChipG2")
        Me.imgChipG2.BackColor = System.Drawing.Color.Transparent
        Me.imgChipG2.Image = My.Resources.Resources.chips_red_512
        Me.imgChipG2.Name = "imgChipG2"
        Me.imgChipG2.TabStop = False
        '
        'lblBetG1
        '
        Me.lblBetG1.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblBetG1, "lblBetG1")
        Me.lblBetG1.ForeColor = System.Drawing.Color.Black
        Me.lblBetG1.Name = "lblBetG1"
        '
        'lblBetG10
        '
        Me.lblBetG10.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblBetG10, "lblBetG10")
        Me.lblBetG10.ForeColor = System.Drawing.Color.Black
        Me.lblBetG10.Name = "lblBetG10"
        '
        'lblBetG9
        '
        resources.ApplyResources(Me.lblBetG9, "lblBetG9")
        Me.lblBetG9.BackColor = System.Drawing.Color.Black
        Me.lblBetG9.ForeColor = System.Drawing.Color.Black
        Me.lblBetG9.Name = "lblBetG9"
        '
        'lblBetG8
        '
        resources.ApplyResources(Me.lblBetG8, "lblBetG8")
        Me.lblBetG8.BackColor = System.Drawing.Color.Black
        Me.lblBetG8.ForeColor = System.Drawing.Color.Black
        Me.lblBetG8.Name = "lblBetG8"
        '
        'lblBetG7
        '
        resources.ApplyResources(Me.lblBetG7, "lblBetG7")
        Me.lblBetG7.BackColor = System.Drawing.Color.Black
        Me.lblBetG7.ForeColor = System.Drawing.Color.Black
        Me.lblBetG7.Name = "lblBetG7"
        '
        'lblBetG2
        '
        resources.ApplyResources(Me.lblBetG2, "lblBetG2")
        Me.lblBetG2.BackColor = System.Drawing.Color.Black
        Me.lblBetG2.ForeColor = System.Drawing.Color.Black
        Me.lblBetG2.Name = "lblBetG2"
        '
        'lblBetG3
        '
        resources.ApplyResources(Me.lblBetG3, "lblBetG3")
        Me.lblBetG3.BackColor = System.Drawing.Color.Black
        Me.lblBetG3.ForeColor = System.Drawing.Color.Black
        Me.lblBetG3.Name = "lblBetG3"
        '
        'lblBetG4
        '
        resources.ApplyResources(Me.lblBetG4, "lblBetG4")
        Me.lblBetG4.BackColor = System.Drawing.Color.Black
        Me.lblBetG4.ForeColor = System.Drawing.Color.Black
        Me.lblBetG4.Name = "lblBetG4"
        '
        'lblBetG5
        '
        resources.ApplyResources(Me.lblBetG5, "lblBetG5")
        Me.lblBetG5.BackColor = System.Drawing.Color.Black
        Me.lblBetG5.ForeColor = System.Drawing.Color.Black
        Me.lblBetG5.Name = "lblBetG5"
        '
        'mnuGame
        '
        Me.mnuGame.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.mnuGame.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGameTool, Me.mnuItemOption, Me.mnuGameHelp})
        resources.ApplyResources(Me.mnuGame, "mnuGame")
        Me.mnuGame.Name = "mnuGame"
        Me.mnuGame.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'mnuGameTool
        '
        Me.mnuGameTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemGo, Me.mnuItemNew, Me.mnuItemEsci})
        Me.mnuGameTool.Name = "mnuGameTool"
        resources.ApplyResources(Me.mnuGameTool, "mnuGameTool")
        '
        'mnuItemGo
        '
        Me.mnuItemGo.Name = "mnuItemGo"
        resources.ApplyResources(Me.mnuItemGo, "mnuItemGo")
        '
        'mnuItemNew
        '
        resources.ApplyResources(Me.mnuItemNew, "mnuItemNew")
        Me.mnuItemNew.Name = "mnuItemNew"
        '
        'mnuItemEsci
        '
        Me.mnuItemEsci.Name = "mnuItemEsci"
        resources.ApplyResources(Me.mnuItemEsci, "mnuItemEsci")
        '
        'mnuItemOption
        '
        Me.mnuItemOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemCover, Me.mnuItemLingua, Me.mnuItemAvatar, Me.mnuItemScore})
        Me.mnuItemOption.Name = "mnuItemOption"
        resources.ApplyResources(Me.mnuItemOption, "mnuItemOption")
        '
        'mnuItemCover
        '
        Me.mnuItemCover.Name = "mnuItemCover"
        resources.ApplyResources(Me.mnuItemCover, "mnuItemCover")
        '
        'mnuItemLingua
        '
        Me.mnuItemLingua.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemIta, Me.mnuItemEng})
        Me.mnuItemLingua.Name = "mnuItemLingua"
        resources.ApplyResources(Me.mnuItemLingua, "mnuItemLingua")
        '
        'mnuItemIta
        '
        Me.mnuItemIta.Name = "mnuItemIta"
        resources.ApplyResources(Me.mnuItemIta, "mnuItemIta")
        '
        'mnuItemEng
        '
        Me.mnuItemEng.Name = "mnuItemEng"
        resources.ApplyResources(Me.mnuItemEng, "mnuItemEng")
        '
        'mnuItemAvatar
        '
        Me.mnuItemAvatar.Name = "mnuItemAvatar"
        resources.ApplyResources(Me.mnuItemAvatar, "mnuItemAvatar")
        '
        'mnuItemScore
        '
        Me.mnuItemScore.Name = "mnuItemScore"
        resources.ApplyResources(Me.mnuItemScore, "mnuItemScore")
        '
        'mnuGameHelp
        '
        Me.mnuGameHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemHelp, Me.mnuItemLicenza, Me.mnuItemAbout})
        Me.mnuGameHelp.Name = "mnuGameHelp"
        resources.ApplyResources(Me.mnuGameHelp, "mnuGameHelp")
        '
        'mnuItemHelp
        '
        Me.mnuItemHelp.Name = "mnuItemHelp"
        resources.ApplyResources(Me.mnuItemHelp, "mnuItemHelp")
        '
        'mnuItemLicenza
        '
        Me.mnuItemLicenza.Name = "mnuItemLicenza"
        resources.ApplyResources(Me.mnuItemLicenza, "mnuItemLicenza")
        '
        'mnuItemAbout
        '
        Me.mnuItemAbout.Name = "mnuItemAbout"
        resources.ApplyResources(Me.mnuItemAbout, "mnuItemAbout")
        '
        'cboPlayer
        '
        Me.cboPlayer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboPlayer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPlayer.BackColor = System.Drawing.Color.Gainsboro
        Me.cboPlayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboPlayer, "cboPlayer")
        Me.cboPlayer.FormattingEnabled = True
        Me.cboPlayer.Name = "cboPlayer"
        '
        'cboPosta
        '
        Me.cboPosta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPosta.BackColor = System.Drawing.Color.Gainsboro
        Me.cboPosta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboPosta, "cboPosta")
        Me.cboPosta.FormattingEnabled = True
        Me.cboPosta.Name = "cboPosta"
        '
        'lblPlayer
        '
        resources.ApplyResources(Me.lblPlayer, "lblPlayer")
        Me.lblPlayer.ForeColor = System.Drawing.Color.White
        Me.lblPlayer.Name = "lblPlayer"
        '
        'lblPosta
        '
        resources.ApplyResources(Me.lblPosta, "lblPosta")
        Me.lblPosta.ForeColor = System.Drawing.Color.White
        Me.lblPosta.Name = "lblPosta"
        '
        'txtNome
        '
        Me.txtNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtNome.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNome.CausesValidation = False
        resources.ApplyResources(Me.txtNome, "txtNome")
        Me.txtNome.Name = "txtNome"
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.btnGo, "btnGo")
        Me.btnGo.Image = My.Resources.Resources.Start
        Me.btnGo.Name = "btnGo"
        Me.btnGo.UseVisualStyleBackColor = False
        '
        'lblNome
        '
        resources.ApplyResources(Me.lblNome, "lblNome")
        Me.lblNome.ForeColor = System.Drawing.Color.White
        Me.lblNome.Name = "lblNome"
        '
        'lblAvatar
        '
        resources.ApplyResources(Me.lblAvatar, "lblAvatar")
        Me.lblAvatar.ForeColor = System.Drawing.Color.White
        Me.lblAvatar.Name = "lblAvatar"
        '
        'imgAvatar
        '
        Me.imgAvatar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.imgAvatar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAvatar.Image = My.Resources.Resources.G3
        resources.ApplyResources(Me.imgAvatar, "imgAvatar")
        Me.imgAvatar.Name = "imgAvatar"
        Me.imgAvatar.TabStop = False
        '
        'lblCover
        '
        resources.ApplyResources(Me.lblCover, "lblCover")
        Me.lblCover.BackColor = System.Drawing.Color.Transparent
        Me.lblCover.ForeColor = System.Drawing.Color.White
        Me.lblCover.Name = "lblCover"
        '
        'imgCover
        '
        Me.imgCover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgCover.Image = My.Resources.Resources.cover_logo
        resources.ApplyResources(Me.imgCover, "imgCover")
        Me.imgCover.Name = "imgCover"
        Me.imgCover.TabStop = False
        '
        'gboInput
        '
        Me.gboInput.BackColor = System.Drawing.Color.Black
        Me.gboInput.Controls.Add(Me.picLogo)
        Me.gboInput.Controls.Add(Me.imgCover)
        Me.gboInput.Controls.Add(Me.lblCover)
        Me.gboInput.Controls.Add(Me.imgAvatar)
        Me.gboInput.Controls.Add(Me.lblAvatar)
        Me.gboInput.Controls.Add(Me.lblNome)
        Me.gboInput.Controls.Add(Me.btnGo)
        Me.gboInput.Controls.Add(Me.txtNome)
        Me.gboInput.Controls.Add(Me.lblPosta)
        Me.gboInput.Controls.Add(Me.lblPlayer)
        Me.gboInput.Controls.Add(Me.cboPosta)
        Me.gboInput.Controls.Add(Me.cboPlayer)
        resources.ApplyResources(Me.gboInput, "gboInput")
        Me.gboInput.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gboInput.Name = "gboInput"
        Me.gboInput.TabStop = False
        '
        'picLogo
        '
        resources.ApplyResources(Me.picLogo, "picLogo")
        Me.picLogo.Image = My.Resources.Resources.LoopAnimate
        Me.picLogo.Name = "picLogo"
        Me.picLogo.TabStop = False
        '
        'frmGame
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Ambiente
        Me.Controls.Add(Me.gboGame)
        Me.Controls.Add(Me.mnuGame)
        Me.Controls.Add(Me.gboInput)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.mnuGame
        Me.Name = "frmGame"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gboGame.ResumeLayout(False)
        Me.gboGame.PerformLayout()
        CType(Me.imgCard8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboScore.ResumeLayout(False)
        Me.gboBanco.ResumeLayout(False)
        CType(Me.imgRettG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboCommand.ResumeLayout(False)
        Me.gboCommand.PerformLayout()
        CType(Me.imgSound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRettG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgChipG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuGame.ResumeLayout(False)
        Me.mnuGame.PerformLayout()
        CType(Me.imgAvatar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboInput.ResumeLayout(False)
        Me.gboInput.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
