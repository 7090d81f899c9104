<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoop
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoop))
        Me.lblLoop = New System.Windows.Forms.Label()
        Me.picLoop = New System.Windows.Forms.PictureBox()
        Me.tmrLoop = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLoop
        '
        Me.lblLoop.BackColor = System.Drawing.Color.DimGray
        Me.lblLoop.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoop.ForeColor = System.Drawing.Color.White
        Me.lblLoop.Location = New System.Drawing.Point(27, 204)
        Me.lblLoop.Name = "lblLoop"
        Me.lblLoop.Size = New System.Drawing.Size(469, 158)
        Me.lblLoop.TabIndex = 0
        Me.lblLoop.Text = "1° LOOP SIMBOLICO"
        Me.lblLoop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLoop
        '
        Me.picLoop.Image = My.Resources.Resources.loopMov
        Me.picLoop.Location = New System.Drawing.Point(173, 14)
        Me.picLoop.Name = "picLoop"
        Me.picLoop.Size = New System.Drawing.Size(189, 178)
        Me.picLoop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLoop.TabIndex = 1
        Me.picLoop.TabStop = False
        '
        'tmrLoop
        '
        '
        'frmLoop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(520, 378)
        Me.Controls.Add(Me.picLoop)
        Me.Controls.Add(Me.lblLoop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoop"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loop"
        CType(Me.picLoop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblLoop As Label
    Friend WithEvents picLoop As PictureBox
    Friend WithEvents tmrLoop As Timer
End Class
