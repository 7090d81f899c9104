<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvatar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvatar))
        Me.gboAvatar = New System.Windows.Forms.GroupBox()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.rboAvatar20 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar19 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar18 = New System.Windows.Forms.RadioButton()
        Me.imgAvatar20 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar19 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar18 = New System.Windows.Forms.PictureBox()
        Me.rboAvatar17 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar16 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar15 = New System.Windows.Forms.RadioButton()
        Me.imgAvatar17 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar16 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar15 = New System.Windows.Forms.PictureBox()
        Me.rboAvatar14 = New System.Windows.Forms.RadioButton()
        Me.imgAvatar14 = New System.Windows.Forms.PictureBox()
        Me.rboAvatar13 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar12 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar11 = New System.Windows.Forms.RadioButton()
        Me.imgAvatar13 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar12 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar11 = New System.Windows.Forms.PictureBox()
        Me.rboAvatar10 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar5 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar9 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar4 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar8 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar3 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar7 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar2 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar6 = New System.Windows.Forms.RadioButton()
        Me.rboAvatar1 = New System.Windows.Forms.RadioButton()
        Me.imgAvatar10 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar5 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar9 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar8 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar4 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar7 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar3 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar6 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar2 = New System.Windows.Forms.PictureBox()
        Me.imgAvatar1 = New System.Windows.Forms.PictureBox()
        Me.gboAvatar.SuspendLayout()
        CType(Me.imgAvatar20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAvatar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboAvatar
        '
        Me.gboAvatar.Controls.Add(Me.btnChiudi)
        Me.gboAvatar.Controls.Add(Me.rboAvatar20)
        Me.gboAvatar.Controls.Add(Me.rboAvatar19)
        Me.gboAvatar.Controls.Add(Me.rboAvatar18)
        Me.gboAvatar.Controls.Add(Me.imgAvatar20)
        Me.gboAvatar.Controls.Add(Me.imgAvatar19)
        Me.gboAvatar.Controls.Add(Me.imgAvatar18)
        Me.gboAvatar.Controls.Add(Me.rboAvatar17)
        Me.gboAvatar.Controls.Add(Me.rboAvatar16)
        Me.gboAvatar.Controls.Add(Me.rboAvatar15)
        Me.gboAvatar.Controls.Add(Me.imgAvatar17)
        Me.gboAvatar.Controls.Add(Me.imgAvatar16)
        Me.gboAvatar.Controls.Add(Me.imgAvatar15)
        Me.gboAvatar.Controls.Add(Me.rboAvatar14)
        Me.gboAvatar.Controls.Add(Me.imgAvatar14)
        Me.gboAvatar.Controls.Add(Me.rboAvatar13)
        Me.gboAvatar.Controls.Add(Me.rboAvatar12)
        Me.gboAvatar.Controls.Add(Me.rboAvatar11)
        Me.gboAvatar.Controls.Add(Me.imgAvatar13)
        Me.gboAvatar.Controls.Add(Me.imgAvatar12)
        Me.gboAvatar.Controls.Add(Me.imgAvatar11)
        Me.gboAvatar.Controls.Add(Me.rboAvatar10)
        Me.gboAvatar.Controls.Add(Me.rboAvatar5)
        Me.gboAvatar.Controls.Add(Me.rboAvatar9)
        Me.gboAvatar.Controls.Add(Me.rboAvatar4)
        Me.gboAvatar.Controls.Add(Me.rboAvatar8)
        Me.gboAvatar.Controls.Add(Me.rboAvatar3)
        Me.gboAvatar.Controls.Add(Me.rboAvatar7)
        Me.gboAvatar.Controls.Add(Me.rboAvatar2)
        Me.gboAvatar.Controls.Add(Me.rboAvatar6)
        Me.gboAvatar.Controls.Add(Me.rboAvatar1)
        Me.gboAvatar.Controls.Add(Me.imgAvatar10)
        Me.gboAvatar.Controls.Add(Me.imgAvatar5)
        Me.gboAvatar.Controls.Add(Me.imgAvatar9)
        Me.gboAvatar.Controls.Add(Me.imgAvatar8)
        Me.gboAvatar.Controls.Add(Me.imgAvatar4)
        Me.gboAvatar.Controls.Add(Me.imgAvatar7)
        Me.gboAvatar.Controls.Add(Me.imgAvatar3)
        Me.gboAvatar.Controls.Add(Me.imgAvatar6)
        Me.gboAvatar.Controls.Add(Me.imgAvatar2)
        Me.gboAvatar.Controls.Add(Me.imgAvatar1)
        Me.gboAvatar.Location = New System.Drawing.Point(28, 10)
        Me.gboAvatar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gboAvatar.Name = "gboAvatar"
        Me.gboAvatar.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gboAvatar.Size = New System.Drawing.Size(1116, 622)
        Me.gboAvatar.TabIndex = 2
        Me.gboAvatar.TabStop = False
        Me.gboAvatar.Text = "Selezionare l'avatar desiderato"
        '
        'btnChiudi
        '
        Me.btnChiudi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnChiudi.Location = New System.Drawing.Point(948, 543)
        Me.btnChiudi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(132, 58)
        Me.btnChiudi.TabIndex = 3
        Me.btnChiudi.Text = "&Ritorna"
        Me.btnChiudi.UseVisualStyleBackColor = True
        '
        'rboAvatar20
        '
        Me.rboAvatar20.AutoSize = True
        Me.rboAvatar20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar20.Location = New System.Drawing.Point(844, 585)
        Me.rboAvatar20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar20.Name = "rboAvatar20"
        Me.rboAvatar20.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar20.TabIndex = 19
        Me.rboAvatar20.UseVisualStyleBackColor = True
        '
        'rboAvatar19
        '
        Me.rboAvatar19.AutoSize = True
        Me.rboAvatar19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar19.Location = New System.Drawing.Point(693, 585)
        Me.rboAvatar19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar19.Name = "rboAvatar19"
        Me.rboAvatar19.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar19.TabIndex = 20
        Me.rboAvatar19.UseVisualStyleBackColor = True
        '
        'rboAvatar18
        '
        Me.rboAvatar18.AutoSize = True
        Me.rboAvatar18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar18.Location = New System.Drawing.Point(539, 585)
        Me.rboAvatar18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar18.Name = "rboAvatar18"
        Me.rboAvatar18.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar18.TabIndex = 21
        Me.rboAvatar18.UseVisualStyleBackColor = True
        '
        'imgAvatar20
        '
        Me.imgAvatar20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar20.Image = My.Resources.Resources.G20
        Me.imgAvatar20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar20.Location = New System.Drawing.Point(797, 424)
        Me.imgAvatar20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar20.Name = "imgAvatar20"
        Me.imgAvatar20.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar20.TabIndex = 16
        Me.imgAvatar20.TabStop = False
        '
        'imgAvatar19
        '
        Me.imgAvatar19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar19.Image = My.Resources.Resources.G19
        Me.imgAvatar19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar19.Location = New System.Drawing.Point(648, 424)
        Me.imgAvatar19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar19.Name = "imgAvatar19"
        Me.imgAvatar19.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar19.TabIndex = 17
        Me.imgAvatar19.TabStop = False
        '
        'imgAvatar18
        '
        Me.imgAvatar18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar18.Image = My.Resources.Resources.G18
        Me.imgAvatar18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar18.Location = New System.Drawing.Point(492, 424)
        Me.imgAvatar18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar18.Name = "imgAvatar18"
        Me.imgAvatar18.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar18.TabIndex = 18
        Me.imgAvatar18.TabStop = False
        '
        'rboAvatar17
        '
        Me.rboAvatar17.AutoSize = True
        Me.rboAvatar17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar17.Location = New System.Drawing.Point(384, 585)
        Me.rboAvatar17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar17.Name = "rboAvatar17"
        Me.rboAvatar17.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar17.TabIndex = 13
        Me.rboAvatar17.UseVisualStyleBackColor = True
        '
        'rboAvatar16
        '
        Me.rboAvatar16.AutoSize = True
        Me.rboAvatar16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar16.Location = New System.Drawing.Point(234, 585)
        Me.rboAvatar16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar16.Name = "rboAvatar16"
        Me.rboAvatar16.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar16.TabIndex = 14
        Me.rboAvatar16.UseVisualStyleBackColor = True
        '
        'rboAvatar15
        '
        Me.rboAvatar15.AutoSize = True
        Me.rboAvatar15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar15.Location = New System.Drawing.Point(79, 585)
        Me.rboAvatar15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar15.Name = "rboAvatar15"
        Me.rboAvatar15.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar15.TabIndex = 15
        Me.rboAvatar15.UseVisualStyleBackColor = True
        '
        'imgAvatar17
        '
        Me.imgAvatar17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar17.Image = My.Resources.Resources.G17
        Me.imgAvatar17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar17.Location = New System.Drawing.Point(338, 424)
        Me.imgAvatar17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar17.Name = "imgAvatar17"
        Me.imgAvatar17.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar17.TabIndex = 10
        Me.imgAvatar17.TabStop = False
        '
        'imgAvatar16
        '
        Me.imgAvatar16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar16.Image = My.Resources.Resources.G16
        Me.imgAvatar16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar16.Location = New System.Drawing.Point(188, 424)
        Me.imgAvatar16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar16.Name = "imgAvatar16"
        Me.imgAvatar16.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar16.TabIndex = 11
        Me.imgAvatar16.TabStop = False
        '
        'imgAvatar15
        '
        Me.imgAvatar15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar15.Image = My.Resources.Resources.G15
        Me.imgAvatar15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar15.Location = New System.Drawing.Point(32, 424)
        Me.imgAvatar15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar15.Name = "imgAvatar15"
        Me.imgAvatar15.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar15.TabIndex = 12
        Me.imgAvatar15.TabStop = False
        '
        'rboAvatar14
        '
        Me.rboAvatar14.AutoSize = True
        Me.rboAvatar14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar14.Location = New System.Drawing.Point(995, 393)
        Me.rboAvatar14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar14.Name = "rboAvatar14"
        Me.rboAvatar14.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar14.TabIndex = 9
        Me.rboAvatar14.UseVisualStyleBackColor = True
        '
        'imgAvatar14
        '
        Me.imgAvatar14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar14.Image = My.Resources.Resources.G14
        Me.imgAvatar14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar14.Location = New System.Drawing.Point(948, 232)
        Me.imgAvatar14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar14.Name = "imgAvatar14"
        Me.imgAvatar14.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar14.TabIndex = 8
        Me.imgAvatar14.TabStop = False
        '
        'rboAvatar13
        '
        Me.rboAvatar13.AutoSize = True
        Me.rboAvatar13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar13.Location = New System.Drawing.Point(844, 393)
        Me.rboAvatar13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar13.Name = "rboAvatar13"
        Me.rboAvatar13.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar13.TabIndex = 5
        Me.rboAvatar13.UseVisualStyleBackColor = True
        '
        'rboAvatar12
        '
        Me.rboAvatar12.AutoSize = True
        Me.rboAvatar12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar12.Location = New System.Drawing.Point(693, 393)
        Me.rboAvatar12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar12.Name = "rboAvatar12"
        Me.rboAvatar12.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar12.TabIndex = 6
        Me.rboAvatar12.UseVisualStyleBackColor = True
        '
        'rboAvatar11
        '
        Me.rboAvatar11.AutoSize = True
        Me.rboAvatar11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar11.Location = New System.Drawing.Point(539, 393)
        Me.rboAvatar11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar11.Name = "rboAvatar11"
        Me.rboAvatar11.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar11.TabIndex = 7
        Me.rboAvatar11.UseVisualStyleBackColor = True
        '
        'imgAvatar13
        '
        Me.imgAvatar13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar13.Image = My.Resources.Resources.G13
        Me.imgAvatar13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar13.Location = New System.Drawing.Point(797, 232)
        Me.imgAvatar13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar13.Name = "imgAvatar13"
        Me.imgAvatar13.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar13.TabIndex = 2
        Me.imgAvatar13.TabStop = False
        '
        'imgAvatar12
        '
        Me.imgAvatar12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar12.Image = My.Resources.Resources.G12
        Me.imgAvatar12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar12.Location = New System.Drawing.Point(648, 232)
        Me.imgAvatar12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar12.Name = "imgAvatar12"
        Me.imgAvatar12.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar12.TabIndex = 3
        Me.imgAvatar12.TabStop = False
        '
        'imgAvatar11
        '
        Me.imgAvatar11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar11.Image = My.Resources.Resources.G11
        Me.imgAvatar11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar11.Location = New System.Drawing.Point(492, 232)
        Me.imgAvatar11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar11.Name = "imgAvatar11"
        Me.imgAvatar11.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar11.TabIndex = 4
        Me.imgAvatar11.TabStop = False
        '
        'rboAvatar10
        '
        Me.rboAvatar10.AutoSize = True
        Me.rboAvatar10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar10.Location = New System.Drawing.Point(384, 393)
        Me.rboAvatar10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar10.Name = "rboAvatar10"
        Me.rboAvatar10.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar10.TabIndex = 1
        Me.rboAvatar10.UseVisualStyleBackColor = True
        '
        'rboAvatar5
        '
        Me.rboAvatar5.AutoSize = True
        Me.rboAvatar5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar5.Location = New System.Drawing.Point(690, 193)
        Me.rboAvatar5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar5.Name = "rboAvatar5"
        Me.rboAvatar5.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar5.TabIndex = 1
        Me.rboAvatar5.UseVisualStyleBackColor = True
        '
        'rboAvatar9
        '
        Me.rboAvatar9.AutoSize = True
        Me.rboAvatar9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar9.Location = New System.Drawing.Point(234, 393)
        Me.rboAvatar9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar9.Name = "rboAvatar9"
        Me.rboAvatar9.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar9.TabIndex = 1
        Me.rboAvatar9.UseVisualStyleBackColor = True
        '
        'rboAvatar4
        '
        Me.rboAvatar4.AutoSize = True
        Me.rboAvatar4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar4.Location = New System.Drawing.Point(540, 193)
        Me.rboAvatar4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar4.Name = "rboAvatar4"
        Me.rboAvatar4.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar4.TabIndex = 1
        Me.rboAvatar4.UseVisualStyleBackColor = True
        '
        'rboAvatar8
        '
        Me.rboAvatar8.AutoSize = True
        Me.rboAvatar8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar8.Location = New System.Drawing.Point(79, 393)
        Me.rboAvatar8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar8.Name = "rboAvatar8"
        Me.rboAvatar8.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar8.TabIndex = 1
        Me.rboAvatar8.UseVisualStyleBackColor = True
        '
        'rboAvatar3
        '
        Me.rboAvatar3.AutoSize = True
        Me.rboAvatar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar3.Location = New System.Drawing.Point(385, 193)
        Me.rboAvatar3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar3.Name = "rboAvatar3"
        Me.rboAvatar3.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar3.TabIndex = 1
        Me.rboAvatar3.UseVisualStyleBackColor = True
        '
        'rboAvatar7
        '
        Me.rboAvatar7.AutoSize = True
        Me.rboAvatar7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar7.Location = New System.Drawing.Point(996, 193)
        Me.rboAvatar7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar7.Name = "rboAvatar7"
        Me.rboAvatar7.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar7.TabIndex = 1
        Me.rboAvatar7.UseVisualStyleBackColor = True
        '
        'rboAvatar2
        '
        Me.rboAvatar2.AutoSize = True
        Me.rboAvatar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar2.Location = New System.Drawing.Point(231, 193)
        Me.rboAvatar2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar2.Name = "rboAvatar2"
        Me.rboAvatar2.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar2.TabIndex = 1
        Me.rboAvatar2.UseVisualStyleBackColor = True
        '
        'rboAvatar6
        '
        Me.rboAvatar6.AutoSize = True
        Me.rboAvatar6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar6.Location = New System.Drawing.Point(842, 193)
        Me.rboAvatar6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar6.Name = "rboAvatar6"
        Me.rboAvatar6.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar6.TabIndex = 1
        Me.rboAvatar6.UseVisualStyleBackColor = True
        '
        'rboAvatar1
        '
        Me.rboAvatar1.AutoSize = True
        Me.rboAvatar1.Checked = True
        Me.rboAvatar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rboAvatar1.Location = New System.Drawing.Point(76, 193)
        Me.rboAvatar1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rboAvatar1.Name = "rboAvatar1"
        Me.rboAvatar1.Size = New System.Drawing.Size(17, 16)
        Me.rboAvatar1.TabIndex = 1
        Me.rboAvatar1.TabStop = True
        Me.rboAvatar1.UseVisualStyleBackColor = True
        '
        'imgAvatar10
        '
        Me.imgAvatar10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar10.Image = My.Resources.Resources.G10
        Me.imgAvatar10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar10.Location = New System.Drawing.Point(338, 232)
        Me.imgAvatar10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar10.Name = "imgAvatar10"
        Me.imgAvatar10.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar10.TabIndex = 0
        Me.imgAvatar10.TabStop = False
        '
        'imgAvatar5
        '
        Me.imgAvatar5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar5.Image = My.Resources.Resources.G5
        Me.imgAvatar5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar5.Location = New System.Drawing.Point(644, 32)
        Me.imgAvatar5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar5.Name = "imgAvatar5"
        Me.imgAvatar5.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar5.TabIndex = 0
        Me.imgAvatar5.TabStop = False
        '
        'imgAvatar9
        '
        Me.imgAvatar9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar9.Image = My.Resources.Resources.G9
        Me.imgAvatar9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar9.Location = New System.Drawing.Point(188, 232)
        Me.imgAvatar9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar9.Name = "imgAvatar9"
        Me.imgAvatar9.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar9.TabIndex = 0
        Me.imgAvatar9.TabStop = False
        '
        'imgAvatar8
        '
        Me.imgAvatar8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar8.Image = My.Resources.Resources.G8
        Me.imgAvatar8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar8.Location = New System.Drawing.Point(32, 232)
        Me.imgAvatar8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar8.Name = "imgAvatar8"
        Me.imgAvatar8.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar8.TabIndex = 0
        Me.imgAvatar8.TabStop = False
        '
        'imgAvatar4
        '
        Me.imgAvatar4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar4.Image = My.Resources.Resources.G4
        Me.imgAvatar4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar4.Location = New System.Drawing.Point(494, 32)
        Me.imgAvatar4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar4.Name = "imgAvatar4"
        Me.imgAvatar4.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar4.TabIndex = 0
        Me.imgAvatar4.TabStop = False
        '
        'imgAvatar7
        '
        Me.imgAvatar7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar7.Image = My.Resources.Resources.G7
        Me.imgAvatar7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar7.Location = New System.Drawing.Point(948, 32)
        Me.imgAvatar7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar7.Name = "imgAvatar7"
        Me.imgAvatar7.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar7.TabIndex = 0
        Me.imgAvatar7.TabStop = False
        '
        'imgAvatar3
        '
        Me.imgAvatar3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar3.Image = My.Resources.Resources.G3
        Me.imgAvatar3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar3.Location = New System.Drawing.Point(338, 32)
        Me.imgAvatar3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar3.Name = "imgAvatar3"
        Me.imgAvatar3.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar3.TabIndex = 0
        Me.imgAvatar3.TabStop = False
        '
        'imgAvatar6
        '
        Me.imgAvatar6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar6.Image = My.Resources.Resources.G6
        Me.imgAvatar6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar6.Location = New System.Drawing.Point(797, 32)
        Me.imgAvatar6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar6.Name = "imgAvatar6"
        Me.imgAvatar6.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar6.TabIndex = 0
        Me.imgAvatar6.TabStop = False
        '
        'imgAvatar2
        '
        Me.imgAvatar2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar2.Image = My.Resources.Resources.G2
        Me.imgAvatar2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar2.Location = New System.Drawing.Point(183, 32)
        Me.imgAvatar2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar2.Name = "imgAvatar2"
        Me.imgAvatar2.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar2.TabIndex = 0
        Me.imgAvatar2.TabStop = False
        '
        'imgAvatar1
        '
        Me.imgAvatar1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgAvatar1.Image = My.Resources.Resources.G1
        Me.imgAvatar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgAvatar1.Location = New System.Drawing.Point(32, 32)
        Me.imgAvatar1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgAvatar1.Name = "imgAvatar1"
        Me.imgAvatar1.Size = New System.Drawing.Size(115, 145)
        Me.imgAvatar1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAvatar1.TabIndex = 0
        Me.imgAvatar1.TabStop = False
        '
        'frmAvatar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1154, 644)
        Me.Controls.Add(Me.gboAvatar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "frmAvatar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avatar"
        Me.gboAvatar.ResumeLayout(False)
        Me.gboAvatar.PerformLayout()
        CType(Me.imgAvatar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAvatar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gboAvatar As GroupBox
    Friend WithEvents rboAvatar10 As RadioButton
    Friend WithEvents rboAvatar5 As RadioButton
    Friend WithEvents rboAvatar9 As RadioButton
    Friend WithEvents rboAvatar4 As RadioButton
    Friend WithEvents rboAvatar8 As RadioButton
    Friend WithEvents rboAvatar3 As RadioButton
    Friend WithEvents rboAvatar7 As RadioButton
    Friend WithEvents rboAvatar2 As RadioButton
    Friend WithEvents rboAvatar6 As RadioButton
    Friend WithEvents rboAvatar1 As RadioButton
    Friend WithEvents imgAvatar10 As PictureBox
    Friend WithEvents imgAvatar5 As PictureBox
    Friend WithEvents imgAvatar9 As PictureBox
    Friend WithEvents imgAvatar8 As PictureBox
    Friend WithEvents imgAvatar4 As PictureBox
    Friend WithEvents imgAvatar7 As PictureBox
    Friend WithEvents imgAvatar3 As PictureBox
    Friend WithEvents imgAvatar6 As PictureBox
    Friend WithEvents imgAvatar2 As PictureBox
    Friend WithEvents imgAvatar1 As PictureBox
    Friend WithEvents rboAvatar20 As RadioButton
    Friend WithEvents rboAvatar19 As RadioButton
    Friend WithEvents rboAvatar18 As RadioButton
    Friend WithEvents imgAvatar20 As PictureBox
    Friend WithEvents imgAvatar19 As PictureBox
    Friend WithEvents imgAvatar18 As PictureBox
    Friend WithEvents rboAvatar17 As RadioButton
    Friend WithEvents rboAvatar16 As RadioButton
    Friend WithEvents rboAvatar15 As RadioButton
    Friend WithEvents imgAvatar17 As PictureBox
    Friend WithEvents imgAvatar16 As PictureBox
    Friend WithEvents imgAvatar15 As PictureBox
    Friend WithEvents rboAvatar14 As RadioButton
    Friend WithEvents imgAvatar14 As PictureBox
    Friend WithEvents rboAvatar13 As RadioButton
    Friend WithEvents rboAvatar12 As RadioButton
    Friend WithEvents rboAvatar11 As RadioButton
    Friend WithEvents imgAvatar13 As PictureBox
    Friend WithEvents imgAvatar12 As PictureBox
    Friend WithEvents imgAvatar11 As PictureBox
    Friend WithEvents btnChiudi As Button
End Class
