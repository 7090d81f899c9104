<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWin))
        Me.gboWin = New System.Windows.Forms.GroupBox()
        Me.picFrame = New System.Windows.Forms.PictureBox()
        Me.lblWinScore = New System.Windows.Forms.Label()
        Me.picWin = New System.Windows.Forms.PictureBox()
        Me.lblNameGWin = New System.Windows.Forms.Label()
        Me.picAvatar = New System.Windows.Forms.PictureBox()
        Me.tmrWin = New System.Windows.Forms.Timer(Me.components)
        Me.gboWin.SuspendLayout()
        CType(Me.picFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAvatar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboWin
        '
        Me.gboWin.BackColor = System.Drawing.Color.Black
        Me.gboWin.Controls.Add(Me.lblWinScore)
        Me.gboWin.Controls.Add(Me.picWin)
        Me.gboWin.Controls.Add(Me.lblNameGWin)
        Me.gboWin.Controls.Add(Me.picAvatar)
        Me.gboWin.Controls.Add(Me.picFrame)
        Me.gboWin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboWin.Location = New System.Drawing.Point(0, 0)
        Me.gboWin.Name = "gboWin"
        Me.gboWin.Size = New System.Drawing.Size(689, 365)
        Me.gboWin.TabIndex = 0
        Me.gboWin.TabStop = False
        '
        'picFrame
        '
        Me.picFrame.BackColor = System.Drawing.Color.Black
        Me.picFrame.Image = My.Resources.Resources.frameWin
        Me.picFrame.Location = New System.Drawing.Point(6, 29)
        Me.picFrame.Name = "picFrame"
        Me.picFrame.Size = New System.Drawing.Size(289, 324)
        Me.picFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFrame.TabIndex = 4
        Me.picFrame.TabStop = False
        '
        'lblWinScore
        '
        Me.lblWinScore.BackColor = System.Drawing.Color.White
        Me.lblWinScore.Font = New System.Drawing.Font("Showcard Gothic", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinScore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblWinScore.Location = New System.Drawing.Point(465, 254)
        Me.lblWinScore.Name = "lblWinScore"
        Me.lblWinScore.Padding = New System.Windows.Forms.Padding(1)
        Me.lblWinScore.Size = New System.Drawing.Size(99, 40)
        Me.lblWinScore.TabIndex = 3
        Me.lblWinScore.Text = "99999"
        Me.lblWinScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picWin
        '
        Me.picWin.Image = My.Resources.Resources.YouWin
        Me.picWin.Location = New System.Drawing.Point(301, 29)
        Me.picWin.Name = "picWin"
        Me.picWin.Size = New System.Drawing.Size(365, 324)
        Me.picWin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWin.TabIndex = 2
        Me.picWin.TabStop = False
        '
        'lblNameGWin
        '
        Me.lblNameGWin.BackColor = System.Drawing.Color.Black
        Me.lblNameGWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNameGWin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNameGWin.Font = New System.Drawing.Font("Comic Sans MS", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameGWin.ForeColor = System.Drawing.Color.White
        Me.lblNameGWin.Location = New System.Drawing.Point(50, 284)
        Me.lblNameGWin.Name = "lblNameGWin"
        Me.lblNameGWin.Padding = New System.Windows.Forms.Padding(1)
        Me.lblNameGWin.Size = New System.Drawing.Size(197, 45)
        Me.lblNameGWin.TabIndex = 1
        Me.lblNameGWin.Text = "Maximilian"
        Me.lblNameGWin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picAvatar
        '
        Me.picAvatar.BackColor = System.Drawing.Color.Transparent
        Me.picAvatar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAvatar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAvatar.Image = My.Resources.Resources.G3
        Me.picAvatar.Location = New System.Drawing.Point(50, 72)
        Me.picAvatar.Name = "picAvatar"
        Me.picAvatar.Size = New System.Drawing.Size(197, 212)
        Me.picAvatar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAvatar.TabIndex = 0
        Me.picAvatar.TabStop = False
        '
        'tmrWin
        '
        '
        'frmWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(689, 365)
        Me.Controls.Add(Me.gboWin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loop"
        Me.TopMost = True
        Me.gboWin.ResumeLayout(False)
        CType(Me.picFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAvatar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gboWin As GroupBox
    Friend WithEvents picWin As PictureBox
    Friend WithEvents lblNameGWin As Label
    Friend WithEvents picAvatar As PictureBox
    Friend WithEvents tmrWin As Timer
    Friend WithEvents lblWinScore As Label
    Friend WithEvents picFrame As PictureBox
End Class
