<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInput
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
        Me.lblPosta = New System.Windows.Forms.Label()
        Me.cboPosta = New System.Windows.Forms.ComboBox()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.TimerInput = New System.Windows.Forms.Timer(Me.components)
        Me.lblTime = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblPosta
        '
        Me.lblPosta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPosta.ForeColor = System.Drawing.Color.White
        Me.lblPosta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPosta.Location = New System.Drawing.Point(12, 13)
        Me.lblPosta.Name = "lblPosta"
        Me.lblPosta.Size = New System.Drawing.Size(241, 71)
        Me.lblPosta.TabIndex = 5
        Me.lblPosta.Text = "Quanto punti?"
        '
        'cboPosta
        '
        Me.cboPosta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPosta.BackColor = System.Drawing.Color.Gainsboro
        Me.cboPosta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboPosta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPosta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboPosta.FormattingEnabled = True
        Me.cboPosta.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.cboPosta.Location = New System.Drawing.Point(295, 31)
        Me.cboPosta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cboPosta.Name = "cboPosta"
        Me.cboPosta.Size = New System.Drawing.Size(79, 33)
        Me.cboPosta.TabIndex = 2
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Gainsboro
        Me.btnGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnGo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGo.Location = New System.Drawing.Point(294, 86)
        Me.btnGo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(79, 53)
        Me.btnGo.TabIndex = 1
        Me.btnGo.Text = "&OK"
        Me.btnGo.UseVisualStyleBackColor = False
        '
        'TimerInput
        '
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(69, 86)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(198, 53)
        Me.lblTime.TabIndex = 7
        Me.lblTime.Text = "5"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(385, 159)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.lblPosta)
        Me.Controls.Add(Me.cboPosta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInput"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loop"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPosta As Label
    Friend WithEvents cboPosta As ComboBox
    Friend WithEvents btnGo As Button
    Friend WithEvents TimerInput As Timer
    Friend WithEvents lblTime As Label
End Class
