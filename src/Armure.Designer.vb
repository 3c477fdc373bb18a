<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Armure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Armure))
        Me.CQCadre = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.PicDescr = New System.Windows.Forms.PictureBox
        Me.PicArmor = New System.Windows.Forms.PictureBox
        Me.Descrip = New System.Windows.Forms.TextBox
        Me.Sortie = New System.Windows.Forms.Button
        Me.ArmorWeak = New System.Windows.Forms.Button
        Me.ArmorStre = New System.Windows.Forms.Button
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CQCadre.SuspendLayout()
        CType(Me.PicDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicArmor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CQCadre
        '
        Me.CQCadre.BackColor = System.Drawing.Color.Silver
        Me.CQCadre.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.CQCadre.Controls.Add(Me.PicDescr)
        Me.CQCadre.Controls.Add(Me.PicArmor)
        Me.CQCadre.Location = New System.Drawing.Point(12, 12)
        Me.CQCadre.Name = "CQCadre"
        Me.CQCadre.Size = New System.Drawing.Size(506, 64)
        Me.CQCadre.TabIndex = 0
        '
        'PicDescr
        '
        Me.PicDescr.Location = New System.Drawing.Point(61, 8)
        Me.PicDescr.Name = "PicDescr"
        Me.PicDescr.Size = New System.Drawing.Size(432, 44)
        Me.PicDescr.TabIndex = 1
        Me.PicDescr.TabStop = False
        '
        'PicArmor
        '
        Me.PicArmor.InitialImage = CType(resources.GetObject("PicArmor.InitialImage"), System.Drawing.Image)
        Me.PicArmor.Location = New System.Drawing.Point(12, 12)
        Me.PicArmor.Name = "PicArmor"
        Me.PicArmor.Size = New System.Drawing.Size(38, 38)
        Me.PicArmor.TabIndex = 0
        Me.PicArmor.TabStop = False
        '
        'Descrip
        '
        Me.Descrip.AcceptsReturn = True
        Me.Descrip.BackColor = System.Drawing.Color.MediumBlue
        Me.Descrip.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Descrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descrip.ForeColor = System.Drawing.Color.White
        Me.Descrip.Location = New System.Drawing.Point(11, 87)
        Me.Descrip.Multiline = True
        Me.Descrip.Name = "Descrip"
        Me.Descrip.ReadOnly = True
        Me.Descrip.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descrip.Size = New System.Drawing.Size(508, 236)
        Me.Descrip.TabIndex = 3
        Me.Descrip.TabStop = False
        '
        'Sortie
        '
        Me.Sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Sortie.Location = New System.Drawing.Point(11, 471)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(508, 58)
        Me.Sortie.TabIndex = 5
        Me.Sortie.Text = "Retour au Jeu"
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'ArmorWeak
        '
        Me.ArmorWeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmorWeak.ForeColor = System.Drawing.Color.MediumBlue
        Me.ArmorWeak.Image = My.Resources.Resources.SigneMoins
        Me.ArmorWeak.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArmorWeak.Location = New System.Drawing.Point(11, 402)
        Me.ArmorWeak.Name = "ArmorWeak"
        Me.ArmorWeak.Size = New System.Drawing.Size(508, 58)
        Me.ArmorWeak.TabIndex = 4
        Me.ArmorWeak.Text = "          Ce Qui Affaiblit les Chaussures de la Paix"
        Me.ArmorWeak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArmorWeak.UseVisualStyleBackColor = True
        '
        'ArmorStre
        '
        Me.ArmorStre.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmorStre.ForeColor = System.Drawing.Color.MediumBlue
        Me.ArmorStre.Image = My.Resources.Resources.SignePlus1
        Me.ArmorStre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArmorStre.Location = New System.Drawing.Point(11, 333)
        Me.ArmorStre.Name = "ArmorStre"
        Me.ArmorStre.Size = New System.Drawing.Size(508, 58)
        Me.ArmorStre.TabIndex = 1
        Me.ArmorStre.Text = "          Ce Qui Renforce les Chaussures de la Paix"
        Me.ArmorStre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArmorStre.UseVisualStyleBackColor = True
        '
        'Armure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(530, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.Sortie)
        Me.Controls.Add(Me.ArmorWeak)
        Me.Controls.Add(Me.ArmorStre)
        Me.Controls.Add(Me.Descrip)
        Me.Controls.Add(Me.CQCadre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(546, 578)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(546, 578)
        Me.Name = "Armure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ce Qu'Est"
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CQCadre.ResumeLayout(False)
        CType(Me.PicDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicArmor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CQCadre As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicArmor As System.Windows.Forms.PictureBox
    Friend WithEvents Descrip As System.Windows.Forms.TextBox
    Friend WithEvents ArmorStre As System.Windows.Forms.Button
    Friend WithEvents ArmorWeak As System.Windows.Forms.Button
    Friend WithEvents Sortie As System.Windows.Forms.Button
    Friend WithEvents PicDescr As System.Windows.Forms.PictureBox
End Class
