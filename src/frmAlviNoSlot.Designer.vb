<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlviNoSlot
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlviNoSlot))
        Me.tmrSlots = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPause = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnOptions = New System.Windows.Forms.Button()
        Me.btnChoice = New System.Windows.Forms.Button()
        Me.btnBetOne = New System.Windows.Forms.Button()
        Me.btnBetMax = New System.Windows.Forms.Button()
        Me.btnSpin = New System.Windows.Forms.Button()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.lblWin = New System.Windows.Forms.Label()
        Me.lblBet = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.btnCoin = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.imgSelect = New System.Windows.Forms.PictureBox()
        CType(Me.imgSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrSlots
        '
        Me.tmrSlots.Interval = 10
        '
        'tmrPause
        '
        Me.tmrPause.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(136, 417)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 151)
        Me.Panel1.TabIndex = 31
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Location = New System.Drawing.Point(235, 417)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(98, 151)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Location = New System.Drawing.Point(334, 417)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(98, 151)
        Me.Panel3.TabIndex = 0
        '
        'btnOptions
        '
        Me.btnOptions.BackgroundImage = CType(resources.GetObject("btnOptions.BackgroundImage"), System.Drawing.Image)
        Me.btnOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOptions.Location = New System.Drawing.Point(12, 705)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(109, 97)
        Me.btnOptions.TabIndex = 32
        Me.btnOptions.Text = "OPTIONS"
        Me.btnOptions.UseVisualStyleBackColor = True
        '
        'btnChoice
        '
        Me.btnChoice.BackgroundImage = CType(resources.GetObject("btnChoice.BackgroundImage"), System.Drawing.Image)
        Me.btnChoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnChoice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChoice.Location = New System.Drawing.Point(12, 705)
        Me.btnChoice.Name = "btnChoice"
        Me.btnChoice.Size = New System.Drawing.Size(213, 97)
        Me.btnChoice.TabIndex = 33
        Me.btnChoice.Text = "SELECT"
        Me.btnChoice.UseVisualStyleBackColor = True
        '
        'btnBetOne
        '
        Me.btnBetOne.BackgroundImage = CType(resources.GetObject("btnBetOne.BackgroundImage"), System.Drawing.Image)
        Me.btnBetOne.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBetOne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBetOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBetOne.Location = New System.Drawing.Point(303, 705)
        Me.btnBetOne.Name = "btnBetOne"
        Me.btnBetOne.Size = New System.Drawing.Size(79, 97)
        Me.btnBetOne.TabIndex = 33
        Me.btnBetOne.Text = "BET ONE"
        Me.btnBetOne.UseVisualStyleBackColor = True
        '
        'btnBetMax
        '
        Me.btnBetMax.BackgroundImage = CType(resources.GetObject("btnBetMax.BackgroundImage"), System.Drawing.Image)
        Me.btnBetMax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBetMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBetMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBetMax.Location = New System.Drawing.Point(388, 705)
        Me.btnBetMax.Name = "btnBetMax"
        Me.btnBetMax.Size = New System.Drawing.Size(79, 98)
        Me.btnBetMax.TabIndex = 33
        Me.btnBetMax.Text = "BET MAX"
        Me.btnBetMax.UseVisualStyleBackColor = True
        '
        'btnSpin
        '
        Me.btnSpin.BackgroundImage = CType(resources.GetObject("btnSpin.BackgroundImage"), System.Drawing.Image)
        Me.btnSpin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSpin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpin.Location = New System.Drawing.Point(473, 705)
        Me.btnSpin.Name = "btnSpin"
        Me.btnSpin.Size = New System.Drawing.Size(79, 98)
        Me.btnSpin.TabIndex = 34
        Me.btnSpin.Text = "SPIN"
        Me.btnSpin.UseVisualStyleBackColor = True
        '
        'lblCredits
        '
        Me.lblCredits.BackColor = System.Drawing.Color.Transparent
        Me.lblCredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.White
        Me.lblCredits.Location = New System.Drawing.Point(21, 671)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(120, 26)
        Me.lblCredits.TabIndex = 35
        Me.lblCredits.Text = "3 €"
        Me.lblCredits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWin
        '
        Me.lblWin.BackColor = System.Drawing.Color.Transparent
        Me.lblWin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWin.ForeColor = System.Drawing.Color.White
        Me.lblWin.Location = New System.Drawing.Point(199, 671)
        Me.lblWin.Name = "lblWin"
        Me.lblWin.Size = New System.Drawing.Size(120, 26)
        Me.lblWin.TabIndex = 35
        Me.lblWin.Text = "0 €"
        Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBet
        '
        Me.lblBet.BackColor = System.Drawing.Color.Transparent
        Me.lblBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet.ForeColor = System.Drawing.Color.White
        Me.lblBet.Location = New System.Drawing.Point(373, 671)
        Me.lblBet.Name = "lblBet"
        Me.lblBet.Size = New System.Drawing.Size(31, 26)
        Me.lblBet.TabIndex = 35
        Me.lblBet.Text = "0"
        Me.lblBet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Black
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.Red
        Me.lblInfo.Location = New System.Drawing.Point(12, 577)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(553, 33)
        Me.lblInfo.TabIndex = 36
        '
        'btnCoin
        '
        Me.btnCoin.BackgroundImage = My.Resources.Resources.Insert_Coin
        Me.btnCoin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCoin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCoin.Location = New System.Drawing.Point(467, 622)
        Me.btnCoin.Name = "btnCoin"
        Me.btnCoin.Size = New System.Drawing.Size(92, 72)
        Me.btnCoin.TabIndex = 37
        Me.btnCoin.UseVisualStyleBackColor = True
        Me.btnCoin.Visible = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.Red
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReset.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Transparent
        Me.btnReset.Location = New System.Drawing.Point(181, 814)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(194, 45)
        Me.btnReset.TabIndex = 38
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = False
        Me.btnReset.Visible = False
        '
        'imgSelect
        '
        Me.imgSelect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgSelect.Image = My.Resources.Resources.Pietra
        Me.imgSelect.Location = New System.Drawing.Point(234, 715)
        Me.imgSelect.Name = "imgSelect"
        Me.imgSelect.Size = New System.Drawing.Size(59, 78)
        Me.imgSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgSelect.TabIndex = 39
        Me.imgSelect.TabStop = False
        '
        'frmAlviNoSlot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Slot_Cover3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(577, 880)
        Me.Controls.Add(Me.imgSelect)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCoin)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblBet)
        Me.Controls.Add(Me.lblWin)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.btnSpin)
        Me.Controls.Add(Me.btnBetMax)
        Me.Controls.Add(Me.btnBetOne)
        Me.Controls.Add(Me.btnChoice)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlviNoSlot"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.imgSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrSlots As Timer
    Friend WithEvents tmrPause As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btnOptions As Button
    Friend WithEvents btnChoice As Button
    Friend WithEvents btnBetOne As Button
    Friend WithEvents btnBetMax As Button
    Friend WithEvents btnSpin As Button
    Friend WithEvents lblCredits As Label
    Friend WithEvents lblWin As Label
    Friend WithEvents lblBet As Label
    Friend WithEvents lblInfo As Label
    Friend WithEvents btnCoin As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents imgSelect As PictureBox
End Class
