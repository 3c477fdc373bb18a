<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Winner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Winner))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Congrats = New System.Windows.Forms.TextBox()
        Me.GradientPanel10 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.GradientPanel1 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.GradientPanel2 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.FaceJoueur = New System.Windows.Forms.PictureBox()
        Me.Box6 = New System.Windows.Forms.PictureBox()
        Me.Box5 = New System.Windows.Forms.PictureBox()
        Me.Box4 = New System.Windows.Forms.PictureBox()
        Me.Box3 = New System.Windows.Forms.PictureBox()
        Me.Box2 = New System.Windows.Forms.PictureBox()
        Me.Box0 = New System.Windows.Forms.PictureBox()
        Me.Box1 = New System.Windows.Forms.PictureBox()
        Me.Sortie = New System.Windows.Forms.Button()
        Me.Sortie2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Sortie3 = New System.Windows.Forms.Button()
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel10.SuspendLayout()
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel1.SuspendLayout()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel2.SuspendLayout()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Firebrick
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(268, 15)
        Me.Label7.MaximumSize = New System.Drawing.Size(244, 70)
        Me.Label7.MinimumSize = New System.Drawing.Size(244, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(244, 70)
        Me.Label7.TabIndex = 49
        '
        'Congrats
        '
        Me.Congrats.BackColor = System.Drawing.Color.Firebrick
        Me.Congrats.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Congrats.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Congrats.ForeColor = System.Drawing.Color.White
        Me.Congrats.Location = New System.Drawing.Point(273, 19)
        Me.Congrats.MaximumSize = New System.Drawing.Size(234, 60)
        Me.Congrats.MinimumSize = New System.Drawing.Size(234, 60)
        Me.Congrats.Multiline = True
        Me.Congrats.Name = "Congrats"
        Me.Congrats.ReadOnly = True
        Me.Congrats.ShortcutsEnabled = False
        Me.Congrats.Size = New System.Drawing.Size(234, 60)
        Me.Congrats.TabIndex = 50
        Me.Congrats.TabStop = False
        Me.Congrats.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GradientPanel10
        '
        Me.GradientPanel10.BackColor = System.Drawing.Color.Silver
        Me.GradientPanel10.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel10.Controls.Add(Me.GradientPanel1)
        Me.GradientPanel10.Controls.Add(Me.Box6)
        Me.GradientPanel10.Controls.Add(Me.Box5)
        Me.GradientPanel10.Controls.Add(Me.Box4)
        Me.GradientPanel10.Controls.Add(Me.Box3)
        Me.GradientPanel10.Controls.Add(Me.Box2)
        Me.GradientPanel10.Controls.Add(Me.Box0)
        Me.GradientPanel10.Controls.Add(Me.Box1)
        Me.GradientPanel10.Location = New System.Drawing.Point(268, 98)
        Me.GradientPanel10.Name = "GradientPanel10"
        Me.GradientPanel10.Size = New System.Drawing.Size(244, 244)
        Me.GradientPanel10.TabIndex = 51
        '
        'GradientPanel1
        '
        Me.GradientPanel1.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel1.Controls.Add(Me.GradientPanel2)
        Me.GradientPanel1.Location = New System.Drawing.Point(72, 72)
        Me.GradientPanel1.Name = "GradientPanel1"
        Me.GradientPanel1.Size = New System.Drawing.Size(96, 96)
        Me.GradientPanel1.TabIndex = 7
        '
        'GradientPanel2
        '
        Me.GradientPanel2.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel2.Controls.Add(Me.FaceJoueur)
        Me.GradientPanel2.Location = New System.Drawing.Point(0, 0)
        Me.GradientPanel2.Name = "GradientPanel2"
        Me.GradientPanel2.Size = New System.Drawing.Size(92, 92)
        Me.GradientPanel2.TabIndex = 0
        '
        'FaceJoueur
        '
        Me.FaceJoueur.Location = New System.Drawing.Point(0, 0)
        Me.FaceJoueur.Name = "FaceJoueur"
        Me.FaceJoueur.Size = New System.Drawing.Size(88, 88)
        Me.FaceJoueur.TabIndex = 0
        Me.FaceJoueur.TabStop = False
        '
        'Box6
        '
        Me.Box6.Location = New System.Drawing.Point(21, 55)
        Me.Box6.Name = "Box6"
        Me.Box6.Size = New System.Drawing.Size(38, 38)
        Me.Box6.TabIndex = 6
        Me.Box6.TabStop = False
        '
        'Box5
        '
        Me.Box5.Location = New System.Drawing.Point(20, 147)
        Me.Box5.Name = "Box5"
        Me.Box5.Size = New System.Drawing.Size(38, 38)
        Me.Box5.TabIndex = 5
        Me.Box5.TabStop = False
        '
        'Box4
        '
        Me.Box4.Location = New System.Drawing.Point(101, 196)
        Me.Box4.Name = "Box4"
        Me.Box4.Size = New System.Drawing.Size(38, 38)
        Me.Box4.TabIndex = 4
        Me.Box4.TabStop = False
        '
        'Box3
        '
        Me.Box3.Location = New System.Drawing.Point(183, 147)
        Me.Box3.Name = "Box3"
        Me.Box3.Size = New System.Drawing.Size(38, 38)
        Me.Box3.TabIndex = 3
        Me.Box3.TabStop = False
        '
        'Box2
        '
        Me.Box2.Location = New System.Drawing.Point(181, 55)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(38, 38)
        Me.Box2.TabIndex = 2
        Me.Box2.TabStop = False
        '
        'Box0
        '
        Me.Box0.Location = New System.Drawing.Point(3, 218)
        Me.Box0.Name = "Box0"
        Me.Box0.Size = New System.Drawing.Size(1, 1)
        Me.Box0.TabIndex = 1
        Me.Box0.TabStop = False
        Me.Box0.Visible = False
        '
        'Box1
        '
        Me.Box1.Location = New System.Drawing.Point(101, 9)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(38, 38)
        Me.Box1.TabIndex = 0
        Me.Box1.TabStop = False
        '
        'Sortie
        '
        Me.Sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie.Location = New System.Drawing.Point(525, 13)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(139, 106)
        Me.Sortie.TabIndex = 53
        Me.Sortie.Text = "    Nouvelle        Partie   Mêmes Options"
        Me.Sortie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'Sortie2
        '
        Me.Sortie2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie2.Location = New System.Drawing.Point(525, 128)
        Me.Sortie2.Name = "Sortie2"
        Me.Sortie2.Size = New System.Drawing.Size(139, 106)
        Me.Sortie2.TabIndex = 54
        Me.Sortie2.Text = "    Nouvelle           Partie        Nouvelles Options"
        Me.Sortie2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.ArmorWin
        Me.PictureBox1.Location = New System.Drawing.Point(15, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 327)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'Sortie3
        '
        Me.Sortie3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie3.Image = My.Resources.Resources.ExitIcon
        Me.Sortie3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie3.Location = New System.Drawing.Point(525, 243)
        Me.Sortie3.Name = "Sortie3"
        Me.Sortie3.Size = New System.Drawing.Size(139, 100)
        Me.Sortie3.TabIndex = 52
        Me.Sortie3.Text = "      Quitter        le jeu"
        Me.Sortie3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Sortie3.UseVisualStyleBackColor = True
        '
        'Winner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(676, 355)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Sortie2)
        Me.Controls.Add(Me.Sortie)
        Me.Controls.Add(Me.Sortie3)
        Me.Controls.Add(Me.GradientPanel10)
        Me.Controls.Add(Me.Congrats)
        Me.Controls.Add(Me.Label7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(692, 393)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(692, 393)
        Me.Name = "Winner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quête Terminée - Nous Avons un Gagnant !"
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel10.ResumeLayout(False)
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel1.ResumeLayout(False)
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel2.ResumeLayout(False)
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Congrats As System.Windows.Forms.TextBox
    Friend WithEvents GradientPanel10 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents Sortie3 As System.Windows.Forms.Button
    Friend WithEvents Sortie As System.Windows.Forms.Button
    Friend WithEvents Sortie2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Box6 As System.Windows.Forms.PictureBox
    Friend WithEvents Box5 As System.Windows.Forms.PictureBox
    Friend WithEvents Box4 As System.Windows.Forms.PictureBox
    Friend WithEvents Box3 As System.Windows.Forms.PictureBox
    Friend WithEvents Box2 As System.Windows.Forms.PictureBox
    Friend WithEvents Box0 As System.Windows.Forms.PictureBox
    Friend WithEvents Box1 As System.Windows.Forms.PictureBox
    Friend WithEvents GradientPanel1 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents GradientPanel2 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FaceJoueur As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
