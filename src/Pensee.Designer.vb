<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pensee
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pensee))
        Me.PensText = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FermerActiv = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PensText
        '
        Me.PensText.BackColor = System.Drawing.Color.White
        Me.PensText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PensText.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PensText.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PensText.ForeColor = System.Drawing.Color.MediumBlue
        Me.PensText.Location = New System.Drawing.Point(185, 21)
        Me.PensText.Multiline = True
        Me.PensText.Name = "PensText"
        Me.PensText.ReadOnly = True
        Me.PensText.Size = New System.Drawing.Size(278, 157)
        Me.PensText.TabIndex = 29
        Me.PensText.TabStop = False
        Me.PensText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Owl
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 167)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'FermerActiv
        '
        Me.FermerActiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FermerActiv.ForeColor = System.Drawing.Color.MediumBlue
        Me.FermerActiv.Image = My.Resources.Resources.QueteBouton
        Me.FermerActiv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FermerActiv.Location = New System.Drawing.Point(484, 47)
        Me.FermerActiv.Name = "FermerActiv"
        Me.FermerActiv.Size = New System.Drawing.Size(128, 99)
        Me.FermerActiv.TabIndex = 1
        Me.FermerActiv.Text = "   Retour à     la Quête"
        Me.FermerActiv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FermerActiv.UseVisualStyleBackColor = True
        '
        'Pensee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(626, 194)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PensText)
        Me.Controls.Add(Me.FermerActiv)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(642, 232)
        Me.MinimumSize = New System.Drawing.Size(642, 232)
        Me.Name = "Pensee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Petite pensée du jour, avant de débuter la partie..."
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FermerActiv As System.Windows.Forms.Button
    Friend WithEvents PensText As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
