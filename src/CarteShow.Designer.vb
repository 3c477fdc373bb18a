<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarteShow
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarteShow))
        Me.Sortie = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CarteMax = New System.Windows.Forms.PictureBox
        CType(Me.CarteMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sortie
        '
        Me.Sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Sortie.Location = New System.Drawing.Point(11, 293)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(209, 33)
        Me.Sortie.TabIndex = 1
        Me.Sortie.Text = "Et voici votre question..."
        Me.Sortie.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'CarteMax
        '
        Me.CarteMax.BackColor = System.Drawing.Color.Silver
        Me.CarteMax.Location = New System.Drawing.Point(12, 12)
        Me.CarteMax.Name = "CarteMax"
        Me.CarteMax.Size = New System.Drawing.Size(207, 273)
        Me.CarteMax.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CarteMax.TabIndex = 0
        Me.CarteMax.TabStop = False
        '
        'CarteShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(230, 333)
        Me.ControlBox = False
        Me.Controls.Add(Me.Sortie)
        Me.Controls.Add(Me.CarteMax)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CarteShow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "La Quête de l'Armure de Dieu"
        CType(Me.CarteMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CarteMax As System.Windows.Forms.PictureBox
    Friend WithEvents Sortie As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
