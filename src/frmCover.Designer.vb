<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCover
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCover))
        Me.imgCover1 = New System.Windows.Forms.PictureBox()
        Me.gboCover = New System.Windows.Forms.GroupBox()
        Me.rboCover10 = New System.Windows.Forms.RadioButton()
        Me.rboCover5 = New System.Windows.Forms.RadioButton()
        Me.rboCover9 = New System.Windows.Forms.RadioButton()
        Me.rboCover4 = New System.Windows.Forms.RadioButton()
        Me.rboCover8 = New System.Windows.Forms.RadioButton()
        Me.rboCover3 = New System.Windows.Forms.RadioButton()
        Me.rboCover7 = New System.Windows.Forms.RadioButton()
        Me.rboCover2 = New System.Windows.Forms.RadioButton()
        Me.rboCover6 = New System.Windows.Forms.RadioButton()
        Me.rboCover1 = New System.Windows.Forms.RadioButton()
        Me.imgCover10 = New System.Windows.Forms.PictureBox()
        Me.imgCover5 = New System.Windows.Forms.PictureBox()
        Me.imgCover9 = New System.Windows.Forms.PictureBox()
        Me.imgCover8 = New System.Windows.Forms.PictureBox()
        Me.imgCover4 = New System.Windows.Forms.PictureBox()
        Me.imgCover7 = New System.Windows.Forms.PictureBox()
        Me.imgCover3 = New System.Windows.Forms.PictureBox()
        Me.imgCover6 = New System.Windows.Forms.PictureBox()
        Me.imgCover2 = New System.Windows.Forms.PictureBox()
        Me.btnChiudi = New System.Windows.Forms.Button()
        CType(Me.imgCover1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboCover.SuspendLayout()
        CType(Me.imgCover10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCover2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgCover1
        '
        Me.imgCover1.Image = My.Resources.Resources.cover_logo
        resources.ApplyResources(Me.imgCover1, "imgCover1")
        Me.imgCover1.Name = "imgCover1"
        Me.imgCover1.TabStop = False
        '
        'gboCover
        '
        Me.gboCover.Controls.Add(Me.rboCover10)
        Me.gboCover.Controls.Add(Me.rboCover5)
        Me.gboCover.Controls.Add(Me.rboCover9)
        Me.gboCover.Controls.Add(Me.rboCover4)
        Me.gboCover.Controls.Add(Me.rboCover8)
        Me.gboCover.Controls.Add(Me.rboCover3)
        Me.gboCover.Controls.Add(Me.rboCover7)
        Me.gboCover.Controls.Add(Me.rboCover2)
        Me.gboCover.Controls.Add(Me.rboCover6)
        Me.gboCover.Controls.Add(Me.rboCover1)
        Me.gboCover.Controls.Add(Me.imgCover10)
        Me.gboCover.Controls.Add(Me.imgCover5)
        Me.gboCover.Controls.Add(Me.imgCover9)
        Me.gboCover.Controls.Add(Me.imgCover8)
        Me.gboCover.Controls.Add(Me.imgCover4)
        Me.gboCover.Controls.Add(Me.imgCover7)
        Me.gboCover.Controls.Add(Me.imgCover3)
        Me.gboCover.Controls.Add(Me.imgCover6)
        Me.gboCover.Controls.Add(Me.imgCover2)
        Me.gboCover.Controls.Add(Me.imgCover1)
        resources.ApplyResources(Me.gboCover, "gboCover")
        Me.gboCover.Name = "gboCover"
        Me.gboCover.TabStop = False
        '
        'rboCover10
        '
        resources.ApplyResources(Me.rboCover10, "rboCover10")
        Me.rboCover10.Name = "rboCover10"
        Me.rboCover10.UseVisualStyleBackColor = True
        '
        'rboCover5
        '
        resources.ApplyResources(Me.rboCover5, "rboCover5")
        Me.rboCover5.Name = "rboCover5"
        Me.rboCover5.UseVisualStyleBackColor = True
        '
        'rboCover9
        '
        resources.ApplyResources(Me.rboCover9, "rboCover9")
        Me.rboCover9.Name = "rboCover9"
        Me.rboCover9.UseVisualStyleBackColor = True
        '
        'rboCover4
        '
        resources.ApplyResources(Me.rboCover4, "rboCover4")
        Me.rboCover4.Name = "rboCover4"
        Me.rboCover4.UseVisualStyleBackColor = True
        '
        'rboCover8
        '
        resources.ApplyResources(Me.rboCover8, "rboCover8")
        Me.rboCover8.Name = "rboCover8"
        Me.rboCover8.UseVisualStyleBackColor = True
        '
        'rboCover3
        '
        resources.ApplyResources(Me.rboCover3, "rboCover3")
        Me.rboCover3.Name = "rboCover3"
        Me.rboCover3.UseVisualStyleBackColor = True
        '
        'rboCover7
        '
        resources.ApplyResources(Me.rboCover7, "rboCover7")
        Me.rboCover7.Name = "rboCover7"
        Me.rboCover7.UseVisualStyleBackColor = True
        '
        'rboCover2
        '
        resources.ApplyResources(Me.rboCover2, "rboCover2")
        Me.rboCover2.Name = "rboCover2"
        Me.rboCover2.UseVisualStyleBackColor = True
        '
        'rboCover6
        '
        resources.ApplyResources(Me.rboCover6, "rboCover6")
        Me.rboCover6.Name = "rboCover6"
        Me.rboCover6.UseVisualStyleBackColor = True
        '
        'rboCover1
        '
        resources.ApplyResources(Me.rboCover1, "rboCover1")
        Me.rboCover1.Checked = True
        Me.rboCover1.Name = "rboCover1"
        Me.rboCover1.TabStop = True
        Me.rboCover1.UseVisualStyleBackColor = True
        '
        'imgCover10
        '
        Me.imgCover10.Image = My.Resources.Resources.cover2
        resources.ApplyResources(Me.imgCover10, "imgCover10")
        Me.imgCover10.Name = "imgCover10"
        Me.imgCover10.TabStop = False
        '
        'imgCover5
        '
        Me.imgCover5.Image = My.Resources.Resources.cover8
        resources.ApplyResources(Me.imgCover5, "imgCover5")
        Me.imgCover5.Name = "imgCover5"
        Me.imgCover5.TabStop = False
        '
        'imgCover9
        '
        Me.imgCover9.Image = My.Resources.Resources.cover4
        resources.ApplyResources(Me.imgCover9, "imgCover9")
        Me.imgCover9.Name = "imgCover9"
        Me.imgCover9.TabStop = False
        '
        'imgCover8
        '
        Me.imgCover8.Image = My.Resources.Resources.cover10
        resources.ApplyResources(Me.imgCover8, "imgCover8")
        Me.imgCover8.Name = "imgCover8"
        Me.imgCover8.TabStop = False
        '
        'imgCover4
        '
        Me.imgCover4.Image = My.Resources.Resources.cover9
        resources.ApplyResources(Me.imgCover4, "imgCover4")
        Me.imgCover4.Name = "imgCover4"
        Me.imgCover4.TabStop = False
        '
        'imgCover7
        '
        Me.imgCover7.Image = My.Resources.Resources.cover3
        resources.ApplyResources(Me.imgCover7, "imgCover7")
        Me.imgCover7.Name = "imgCover7"
        Me.imgCover7.TabStop = False
        '
        'imgCover3
        '
        Me.imgCover3.Image = My.Resources.Resources.cover7
        resources.ApplyResources(Me.imgCover3, "imgCover3")
        Me.imgCover3.Name = "imgCover3"
        Me.imgCover3.TabStop = False
        '
        'imgCover6
        '
        Me.imgCover6.Image = My.Resources.Resources.cover5
        resources.ApplyResources(Me.imgCover6, "imgCover6")
        Me.imgCover6.Name = "imgCover6"
        Me.imgCover6.TabStop = False
        '
        'imgCover2
        '
        Me.imgCover2.Image = My.Resources.Resources.cover6
        resources.ApplyResources(Me.imgCover2, "imgCover2")
        Me.imgCover2.Name = "imgCover2"
        Me.imgCover2.TabStop = False
        '
        'btnChiudi
        '
        resources.ApplyResources(Me.btnChiudi, "btnChiudi")
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.UseVisualStyleBackColor = True
        '
        'frmCover
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnChiudi)
        Me.Controls.Add(Me.gboCover)
        Me.Name = "frmCover"
        CType(Me.imgCover1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboCover.ResumeLayout(False)
        Me.gboCover.PerformLayout()
        CType(Me.imgCover10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCover2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents imgCover1 As PictureBox
    Friend WithEvents gboCover As GroupBox
    Friend WithEvents rboCover5 As RadioButton
    Friend WithEvents rboCover4 As RadioButton
    Friend WithEvents rboCover3 As RadioButton
    Friend WithEvents rboCover2 As RadioButton
    Friend WithEvents rboCover1 As RadioButton
    Friend WithEvents imgCover5 As PictureBox
    Friend WithEvents imgCover4 As PictureBox
    Friend WithEvents imgCover3 As PictureBox
    Friend WithEvents imgCover2 As PictureBox
    Friend WithEvents btnChiudi As Button
    Friend WithEvents rboCover10 As RadioButton
    Friend WithEvents rboCover9 As RadioButton
    Friend WithEvents rboCover8 As RadioButton
    Friend WithEvents rboCover7 As RadioButton
    Friend WithEvents rboCover6 As RadioButton
    Friend WithEvents imgCover10 As PictureBox
    Friend WithEvents imgCover9 As PictureBox
    Friend WithEvents imgCover8 As PictureBox
    Friend WithEvents imgCover7 As PictureBox
    Friend WithEvents imgCover6 As PictureBox
End Class
