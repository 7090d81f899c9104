<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegister))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.txtKeyCode = New System.Windows.Forms.TextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.gboLicense = New System.Windows.Forms.GroupBox()
        Me.gboKeyCode = New System.Windows.Forms.GroupBox()
        Me.btnLicense = New System.Windows.Forms.Button()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.txtSerial = New System.Windows.Forms.TextBox()
        Me.lblSerial = New System.Windows.Forms.Label()
        Me.lblRegistration = New System.Windows.Forms.Label()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gboLicense.SuspendLayout()
        Me.gboKeyCode.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'lblNome
        '
        resources.ApplyResources(Me.lblNome, "lblNome")
        Me.lblNome.Name = "lblNome"
        '
        'txtNome
        '
        Me.txtNome.BackColor = System.Drawing.Color.OldLace
        resources.ApplyResources(Me.txtNome, "txtNome")
        Me.txtNome.Name = "txtNome"
        '
        'lblCode
        '
        resources.ApplyResources(Me.lblCode, "lblCode")
        Me.lblCode.Name = "lblCode"
        '
        'txtKeyCode
        '
        Me.txtKeyCode.BackColor = System.Drawing.Color.Bisque
        resources.ApplyResources(Me.txtKeyCode, "txtKeyCode")
        Me.txtKeyCode.Name = "txtKeyCode"
        Me.txtKeyCode.ReadOnly = True
        '
        'lblInfo
        '
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.lblInfo.ForeColor = System.Drawing.Color.Black
        Me.lblInfo.Name = "lblInfo"
        '
        'btnRegister
        '
        Me.btnRegister.BackColor = System.Drawing.Color.DimGray
        Me.btnRegister.ForeColor = System.Drawing.Color.Snow
        resources.ApplyResources(Me.btnRegister, "btnRegister")
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.UseVisualStyleBackColor = False
        '
        'btnPurchase
        '
        Me.btnPurchase.BackColor = System.Drawing.Color.DimGray
        Me.btnPurchase.ForeColor = System.Drawing.Color.Snow
        resources.ApplyResources(Me.btnPurchase, "btnPurchase")
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.UseVisualStyleBackColor = False
        '
        'gboLicense
        '
        Me.gboLicense.Controls.Add(Me.gboKeyCode)
        Me.gboLicense.Controls.Add(Me.btnPurchase)
        Me.gboLicense.Controls.Add(Me.btnRegister)
        Me.gboLicense.Controls.Add(Me.lblInfo)
        Me.gboLicense.Controls.Add(Me.txtKeyCode)
        Me.gboLicense.Controls.Add(Me.lblCode)
        Me.gboLicense.Controls.Add(Me.txtNome)
        Me.gboLicense.Controls.Add(Me.lblNome)
        resources.ApplyResources(Me.gboLicense, "gboLicense")
        Me.gboLicense.Name = "gboLicense"
        Me.gboLicense.TabStop = False
        '
        'gboKeyCode
        '
        Me.gboKeyCode.Controls.Add(Me.btnLicense)
        Me.gboKeyCode.Controls.Add(Me.btnReg)
        Me.gboKeyCode.Controls.Add(Me.txtSerial)
        Me.gboKeyCode.Controls.Add(Me.lblSerial)
        resources.ApplyResources(Me.gboKeyCode, "gboKeyCode")
        Me.gboKeyCode.Name = "gboKeyCode"
        Me.gboKeyCode.TabStop = False
        '
        'btnLicense
        '
        resources.ApplyResources(Me.btnLicense, "btnLicense")
        Me.btnLicense.BackColor = System.Drawing.Color.DimGray
        Me.btnLicense.ForeColor = System.Drawing.Color.Snow
        Me.btnLicense.Name = "btnLicense"
        Me.btnLicense.UseVisualStyleBackColor = False
        '
        'btnReg
        '
        resources.ApplyResources(Me.btnReg, "btnReg")
        Me.btnReg.BackColor = System.Drawing.Color.DimGray
        Me.btnReg.ForeColor = System.Drawing.Color.Snow
        Me.btnReg.Name = "btnReg"
        Me.btnReg.UseVisualStyleBackColor = False
        '
        'txtSerial
        '
        Me.txtSerial.BackColor = System.Drawing.Color.DarkOrange
        resources.ApplyResources(Me.txtSerial, "txtSerial")
        Me.txtSerial.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtSerial.Name = "txtSerial"
        '
        'lblSerial
        '
        resources.ApplyResources(Me.lblSerial, "lblSerial")
        Me.lblSerial.Name = "lblSerial"
        '
        'lblRegistration
        '
        resources.ApplyResources(Me.lblRegistration, "lblRegistration")
        Me.lblRegistration.Name = "lblRegistration"
        '
        'imgLogo
        '
        Me.imgLogo.Image = My.Resources.Resources.LoopAnimate
        resources.ApplyResources(Me.imgLogo, "imgLogo")
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.TabStop = False
        '
        'frmRegister
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.lblRegistration)
        Me.Controls.Add(Me.gboLicense)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegister"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gboLicense.ResumeLayout(False)
        Me.gboLicense.PerformLayout()
        Me.gboKeyCode.ResumeLayout(False)
        Me.gboKeyCode.PerformLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lblNome As Label
    Friend WithEvents txtNome As TextBox
    Friend WithEvents lblCode As Label
    Friend WithEvents txtKeyCode As TextBox
    Friend WithEvents lblInfo As Label
    Friend WithEvents btnRegister As Button
    Friend WithEvents btnPurchase As Button
    Friend WithEvents gboLicense As GroupBox
    Friend WithEvents gboKeyCode As GroupBox
    Friend WithEvents txtSerial As TextBox
    Friend WithEvents lblSerial As Label
    Friend WithEvents btnReg As Button
    Friend WithEvents lblRegistration As Label
    Friend WithEvents imgLogo As PictureBox
    Friend WithEvents btnLicense As Button
End Class
