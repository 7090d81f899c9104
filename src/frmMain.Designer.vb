<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.gboMain = New System.Windows.Forms.GroupBox()
        Me.imgCarta = New System.Windows.Forms.PictureBox()
        Me.btnAlviNo = New System.Windows.Forms.Button()
        Me.imgSlot = New System.Windows.Forms.PictureBox()
        Me.btnAlviNoSlot = New System.Windows.Forms.Button()
        Me.gboMain.SuspendLayout()
        CType(Me.imgCarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSlot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboMain
        '
        Me.gboMain.Controls.Add(Me.imgCarta)
        Me.gboMain.Controls.Add(Me.btnAlviNo)
        Me.gboMain.Controls.Add(Me.imgSlot)
        Me.gboMain.Controls.Add(Me.btnAlviNoSlot)
        Me.gboMain.Location = New System.Drawing.Point(1, -4)
        Me.gboMain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gboMain.Name = "gboMain"
        Me.gboMain.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gboMain.Size = New System.Drawing.Size(584, 146)
        Me.gboMain.TabIndex = 0
        Me.gboMain.TabStop = False
        '
        'imgCarta
        '
        Me.imgCarta.BackColor = System.Drawing.Color.DarkGray
        Me.imgCarta.Image = My.Resources.Resources.LoopAnimate
        Me.imgCarta.Location = New System.Drawing.Point(98, 23)
        Me.imgCarta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgCarta.Name = "imgCarta"
        Me.imgCarta.Size = New System.Drawing.Size(100, 100)
        Me.imgCarta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCarta.TabIndex = 1
        Me.imgCarta.TabStop = False
        '
        'btnAlviNo
        '
        Me.btnAlviNo.BackColor = System.Drawing.Color.DarkGray
        Me.btnAlviNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAlviNo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAlviNo.Location = New System.Drawing.Point(5, 10)
        Me.btnAlviNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAlviNo.Name = "btnAlviNo"
        Me.btnAlviNo.Size = New System.Drawing.Size(284, 128)
        Me.btnAlviNo.TabIndex = 0
        Me.btnAlviNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAlviNo.UseVisualStyleBackColor = False
        '
        'imgSlot
        '
        Me.imgSlot.Image = My.Resources.Resources.Slot_Cover3
        Me.imgSlot.Location = New System.Drawing.Point(195, 177)
        Me.imgSlot.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.imgSlot.Name = "imgSlot"
        Me.imgSlot.Size = New System.Drawing.Size(47, 52)
        Me.imgSlot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgSlot.TabIndex = 3
        Me.imgSlot.TabStop = False
        Me.imgSlot.Visible = False
        '
        'btnAlviNoSlot
        '
        Me.btnAlviNoSlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAlviNoSlot.Location = New System.Drawing.Point(72, 161)
        Me.btnAlviNoSlot.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAlviNoSlot.Name = "btnAlviNoSlot"
        Me.btnAlviNoSlot.Size = New System.Drawing.Size(284, 122)
        Me.btnAlviNoSlot.TabIndex = 2
        Me.btnAlviNoSlot.Text = "AlviNo Slot Machine"
        Me.btnAlviNoSlot.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAlviNoSlot.UseVisualStyleBackColor = True
        Me.btnAlviNoSlot.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(293, 138)
        Me.Controls.Add(Me.gboMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loop"
        Me.gboMain.ResumeLayout(False)
        CType(Me.imgCarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSlot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gboMain As GroupBox
    Friend WithEvents btnAlviNo As Button
    Friend WithEvents imgCarta As PictureBox
    Friend WithEvents btnAlviNoSlot As Button
    Friend WithEvents imgSlot As PictureBox
End Class
