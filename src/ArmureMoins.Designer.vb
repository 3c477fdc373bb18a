<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArmureMoins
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArmureMoins))
        Me.CQCadre = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.PicMoinsGris = New System.Windows.Forms.PictureBox
        Me.PicArmorMoins = New System.Windows.Forms.PictureBox
        Me.TitreMoins = New System.Windows.Forms.Label
        Me.FArrow = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FArrow2 = New System.Windows.Forms.Label
        Me.FArrow1 = New System.Windows.Forms.Label
        Me.PicFlam5 = New System.Windows.Forms.PictureBox
        Me.PicFlam4 = New System.Windows.Forms.PictureBox
        Me.PicFlam3 = New System.Windows.Forms.PictureBox
        Me.PicFlam2 = New System.Windows.Forms.PictureBox
        Me.PicFlam1 = New System.Windows.Forms.PictureBox
        Me.FBlock = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FBlock2 = New System.Windows.Forms.Label
        Me.FBlock1 = New System.Windows.Forms.Label
        Me.PicStum3 = New System.Windows.Forms.PictureBox
        Me.PicStum2 = New System.Windows.Forms.PictureBox
        Me.PicStum1 = New System.Windows.Forms.PictureBox
        Me.PagePrev = New System.Windows.Forms.Button
        Me.PageNext = New System.Windows.Forms.Button
        Me.SortiePlus = New System.Windows.Forms.Button
        Me.FGift = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FGift2 = New System.Windows.Forms.Label
        Me.FGift1 = New System.Windows.Forms.Label
        Me.PicGift5 = New System.Windows.Forms.PictureBox
        Me.PicGift4 = New System.Windows.Forms.PictureBox
        Me.PicGift3 = New System.Windows.Forms.PictureBox
        Me.PicGift2 = New System.Windows.Forms.PictureBox
        Me.PicGift1 = New System.Windows.Forms.PictureBox
        Me.Neglect = New System.Windows.Forms.TextBox
        Me.Laziness = New System.Windows.Forms.TextBox
        Me.FLas = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FLas2 = New System.Windows.Forms.Label
        Me.FLas1 = New System.Windows.Forms.Label
        Me.PicLas3 = New System.Windows.Forms.PictureBox
        Me.PicLas2 = New System.Windows.Forms.PictureBox
        Me.PicLas1 = New System.Windows.Forms.PictureBox
        Me.BannLas = New System.Windows.Forms.PictureBox
        Me.BannGift = New System.Windows.Forms.PictureBox
        Me.BannStum = New System.Windows.Forms.PictureBox
        Me.BannFlam = New System.Windows.Forms.PictureBox
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CQCadre.SuspendLayout()
        CType(Me.PicMoinsGris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicArmorMoins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FArrow.SuspendLayout()
        CType(Me.PicFlam5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlam4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlam3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlam2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FBlock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FBlock.SuspendLayout()
        CType(Me.PicStum3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FGift.SuspendLayout()
        CType(Me.PicGift5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGift4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGift3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGift2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGift1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FLas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FLas.SuspendLayout()
        CType(Me.PicLas3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannLas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannGift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannStum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannFlam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CQCadre
        '
        Me.CQCadre.BackColor = System.Drawing.Color.Silver
        Me.CQCadre.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.CQCadre.Controls.Add(Me.PicMoinsGris)
        Me.CQCadre.Controls.Add(Me.PicArmorMoins)
        Me.CQCadre.Controls.Add(Me.TitreMoins)
        Me.CQCadre.Location = New System.Drawing.Point(12, 12)
        Me.CQCadre.Name = "CQCadre"
        Me.CQCadre.Size = New System.Drawing.Size(736, 64)
        Me.CQCadre.TabIndex = 2
        '
        'PicMoinsGris
        '
        Me.PicMoinsGris.Image = My.Resources.Resources.SigneMoinsGris
        Me.PicMoinsGris.Location = New System.Drawing.Point(671, 6)
        Me.PicMoinsGris.Name = "PicMoinsGris"
        Me.PicMoinsGris.Size = New System.Drawing.Size(50, 50)
        Me.PicMoinsGris.TabIndex = 3
        Me.PicMoinsGris.TabStop = False
        '
        'PicArmorMoins
        '
        Me.PicArmorMoins.InitialImage = Nothing
        Me.PicArmorMoins.Location = New System.Drawing.Point(12, 12)
        Me.PicArmorMoins.Name = "PicArmorMoins"
        Me.PicArmorMoins.Size = New System.Drawing.Size(38, 38)
        Me.PicArmorMoins.TabIndex = 2
        Me.PicArmorMoins.TabStop = False
        '
        'TitreMoins
        '
        Me.TitreMoins.AutoSize = True
        Me.TitreMoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitreMoins.ForeColor = System.Drawing.Color.MediumBlue
        Me.TitreMoins.Location = New System.Drawing.Point(57, 14)
        Me.TitreMoins.MinimumSize = New System.Drawing.Size(600, 0)
        Me.TitreMoins.Name = "TitreMoins"
        Me.TitreMoins.Size = New System.Drawing.Size(600, 30)
        Me.TitreMoins.TabIndex = 1
        Me.TitreMoins.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FArrow
        '
        Me.FArrow.BackColor = System.Drawing.Color.Silver
        Me.FArrow.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FArrow.Controls.Add(Me.FArrow2)
        Me.FArrow.Controls.Add(Me.FArrow1)
        Me.FArrow.Controls.Add(Me.PicFlam5)
        Me.FArrow.Controls.Add(Me.PicFlam4)
        Me.FArrow.Controls.Add(Me.PicFlam3)
        Me.FArrow.Controls.Add(Me.PicFlam2)
        Me.FArrow.Controls.Add(Me.PicFlam1)
        Me.FArrow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FArrow.Location = New System.Drawing.Point(95, 125)
        Me.FArrow.Name = "FArrow"
        Me.FArrow.Size = New System.Drawing.Size(570, 193)
        Me.FArrow.TabIndex = 20
        '
        'FArrow2
        '
        Me.FArrow2.AutoSize = True
        Me.FArrow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FArrow2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FArrow2.Location = New System.Drawing.Point(2, 21)
        Me.FArrow2.Name = "FArrow2"
        Me.FArrow2.Size = New System.Drawing.Size(0, 20)
        Me.FArrow2.TabIndex = 8
        '
        'FArrow1
        '
        Me.FArrow1.AutoSize = True
        Me.FArrow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FArrow1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FArrow1.Location = New System.Drawing.Point(2, 1)
        Me.FArrow1.Name = "FArrow1"
        Me.FArrow1.Size = New System.Drawing.Size(0, 20)
        Me.FArrow1.TabIndex = 7
        '
        'PicFlam5
        '
        Me.PicFlam5.Location = New System.Drawing.Point(454, 45)
        Me.PicFlam5.Name = "PicFlam5"
        Me.PicFlam5.Size = New System.Drawing.Size(102, 135)
        Me.PicFlam5.TabIndex = 4
        Me.PicFlam5.TabStop = False
        '
        'PicFlam4
        '
        Me.PicFlam4.Location = New System.Drawing.Point(343, 45)
        Me.PicFlam4.Name = "PicFlam4"
        Me.PicFlam4.Size = New System.Drawing.Size(102, 135)
        Me.PicFlam4.TabIndex = 3
        Me.PicFlam4.TabStop = False
        '
        'PicFlam3
        '
        Me.PicFlam3.Location = New System.Drawing.Point(232, 45)
        Me.PicFlam3.Name = "PicFlam3"
        Me.PicFlam3.Size = New System.Drawing.Size(102, 135)
        Me.PicFlam3.TabIndex = 2
        Me.PicFlam3.TabStop = False
        '
        'PicFlam2
        '
        Me.PicFlam2.Location = New System.Drawing.Point(121, 45)
        Me.PicFlam2.Name = "PicFlam2"
        Me.PicFlam2.Size = New System.Drawing.Size(102, 135)
        Me.PicFlam2.TabIndex = 1
        Me.PicFlam2.TabStop = False
        '
        'PicFlam1
        '
        Me.PicFlam1.Location = New System.Drawing.Point(10, 45)
        Me.PicFlam1.Name = "PicFlam1"
        Me.PicFlam1.Size = New System.Drawing.Size(102, 135)
        Me.PicFlam1.TabIndex = 0
        Me.PicFlam1.TabStop = False
        '
        'FBlock
        '
        Me.FBlock.BackColor = System.Drawing.Color.Silver
        Me.FBlock.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FBlock.Controls.Add(Me.FBlock2)
        Me.FBlock.Controls.Add(Me.FBlock1)
        Me.FBlock.Controls.Add(Me.PicStum3)
        Me.FBlock.Controls.Add(Me.PicStum2)
        Me.FBlock.Controls.Add(Me.PicStum1)
        Me.FBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBlock.Location = New System.Drawing.Point(142, 367)
        Me.FBlock.Name = "FBlock"
        Me.FBlock.Size = New System.Drawing.Size(349, 193)
        Me.FBlock.TabIndex = 21
        '
        'FBlock2
        '
        Me.FBlock2.AutoSize = True
        Me.FBlock2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBlock2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FBlock2.Location = New System.Drawing.Point(2, 21)
        Me.FBlock2.Name = "FBlock2"
        Me.FBlock2.Size = New System.Drawing.Size(0, 20)
        Me.FBlock2.TabIndex = 6
        '
        'FBlock1
        '
        Me.FBlock1.AutoSize = True
        Me.FBlock1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBlock1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FBlock1.Location = New System.Drawing.Point(2, 1)
        Me.FBlock1.Name = "FBlock1"
        Me.FBlock1.Size = New System.Drawing.Size(0, 20)
        Me.FBlock1.TabIndex = 5
        '
        'PicStum3
        '
        Me.PicStum3.Location = New System.Drawing.Point(232, 45)
        Me.PicStum3.Name = "PicStum3"
        Me.PicStum3.Size = New System.Drawing.Size(102, 135)
        Me.PicStum3.TabIndex = 2
        Me.PicStum3.TabStop = False
        '
        'PicStum2
        '
        Me.PicStum2.Location = New System.Drawing.Point(121, 45)
        Me.PicStum2.Name = "PicStum2"
        Me.PicStum2.Size = New System.Drawing.Size(102, 135)
        Me.PicStum2.TabIndex = 1
        Me.PicStum2.TabStop = False
        '
        'PicStum1
        '
        Me.PicStum1.Location = New System.Drawing.Point(10, 45)
        Me.PicStum1.Name = "PicStum1"
        Me.PicStum1.Size = New System.Drawing.Size(102, 135)
        Me.PicStum1.TabIndex = 0
        Me.PicStum1.TabStop = False
        '
        'PagePrev
        '
        Me.PagePrev.Enabled = False
        Me.PagePrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PagePrev.ForeColor = System.Drawing.Color.MediumBlue
        Me.PagePrev.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PagePrev.Location = New System.Drawing.Point(591, 328)
        Me.PagePrev.Name = "PagePrev"
        Me.PagePrev.Size = New System.Drawing.Size(157, 73)
        Me.PagePrev.TabIndex = 23
        Me.PagePrev.Text = "Page Précédente"
        Me.PagePrev.UseVisualStyleBackColor = True
        '
        'PageNext
        '
        Me.PageNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageNext.ForeColor = System.Drawing.Color.MediumBlue
        Me.PageNext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PageNext.Location = New System.Drawing.Point(591, 408)
        Me.PageNext.Name = "PageNext"
        Me.PageNext.Size = New System.Drawing.Size(157, 73)
        Me.PageNext.TabIndex = 24
        Me.PageNext.Text = "Page Suivante"
        Me.PageNext.UseVisualStyleBackColor = True
        '
        'SortiePlus
        '
        Me.SortiePlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortiePlus.ForeColor = System.Drawing.Color.MediumBlue
        Me.SortiePlus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SortiePlus.Location = New System.Drawing.Point(591, 488)
        Me.SortiePlus.Name = "SortiePlus"
        Me.SortiePlus.Size = New System.Drawing.Size(157, 73)
        Me.SortiePlus.TabIndex = 25
        Me.SortiePlus.Text = "Fermer"
        Me.SortiePlus.UseVisualStyleBackColor = True
        '
        'FGift
        '
        Me.FGift.BackColor = System.Drawing.Color.Silver
        Me.FGift.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FGift.Controls.Add(Me.FGift2)
        Me.FGift.Controls.Add(Me.FGift1)
        Me.FGift.Controls.Add(Me.PicGift5)
        Me.FGift.Controls.Add(Me.PicGift4)
        Me.FGift.Controls.Add(Me.PicGift3)
        Me.FGift.Controls.Add(Me.PicGift2)
        Me.FGift.Controls.Add(Me.PicGift1)
        Me.FGift.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGift.Location = New System.Drawing.Point(167, 125)
        Me.FGift.Name = "FGift"
        Me.FGift.Size = New System.Drawing.Size(570, 193)
        Me.FGift.TabIndex = 26
        '
        'FGift2
        '
        Me.FGift2.AutoSize = True
        Me.FGift2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGift2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FGift2.Location = New System.Drawing.Point(2, 21)
        Me.FGift2.Name = "FGift2"
        Me.FGift2.Size = New System.Drawing.Size(0, 20)
        Me.FGift2.TabIndex = 8
        '
        'FGift1
        '
        Me.FGift1.AutoSize = True
        Me.FGift1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGift1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FGift1.Location = New System.Drawing.Point(2, 1)
        Me.FGift1.Name = "FGift1"
        Me.FGift1.Size = New System.Drawing.Size(0, 20)
        Me.FGift1.TabIndex = 7
        '
        'PicGift5
        '
        Me.PicGift5.Location = New System.Drawing.Point(454, 45)
        Me.PicGift5.Name = "PicGift5"
        Me.PicGift5.Size = New System.Drawing.Size(102, 135)
        Me.PicGift5.TabIndex = 4
        Me.PicGift5.TabStop = False
        '
        'PicGift4
        '
        Me.PicGift4.Location = New System.Drawing.Point(343, 45)
        Me.PicGift4.Name = "PicGift4"
        Me.PicGift4.Size = New System.Drawing.Size(102, 135)
        Me.PicGift4.TabIndex = 3
        Me.PicGift4.TabStop = False
        '
        'PicGift3
        '
        Me.PicGift3.Location = New System.Drawing.Point(232, 45)
        Me.PicGift3.Name = "PicGift3"
        Me.PicGift3.Size = New System.Drawing.Size(102, 135)
        Me.PicGift3.TabIndex = 2
        Me.PicGift3.TabStop = False
        '
        'PicGift2
        '
        Me.PicGift2.Location = New System.Drawing.Point(121, 45)
        Me.PicGift2.Name = "PicGift2"
        Me.PicGift2.Size = New System.Drawing.Size(102, 135)
        Me.PicGift2.TabIndex = 1
        Me.PicGift2.TabStop = False
        '
        'PicGift1
        '
        Me.PicGift1.Location = New System.Drawing.Point(10, 45)
        Me.PicGift1.Name = "PicGift1"
        Me.PicGift1.Size = New System.Drawing.Size(102, 135)
        Me.PicGift1.TabIndex = 0
        Me.PicGift1.TabStop = False
        '
        'Neglect
        '
        Me.Neglect.BackColor = System.Drawing.Color.MediumBlue
        Me.Neglect.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Neglect.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Neglect.ForeColor = System.Drawing.Color.White
        Me.Neglect.Location = New System.Drawing.Point(23, 109)
        Me.Neglect.Multiline = True
        Me.Neglect.Name = "Neglect"
        Me.Neglect.ReadOnly = True
        Me.Neglect.Size = New System.Drawing.Size(134, 183)
        Me.Neglect.TabIndex = 28
        Me.Neglect.TabStop = False
        Me.Neglect.Text = "   Négliger      les dons      de l'Esprit      affaiblit        l'armure  " & _
            " de Dieu."
        Me.Neglect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Laziness
        '
        Me.Laziness.BackColor = System.Drawing.Color.MediumBlue
        Me.Laziness.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Laziness.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laziness.ForeColor = System.Drawing.Color.White
        Me.Laziness.Location = New System.Drawing.Point(23, 351)
        Me.Laziness.Multiline = True
        Me.Laziness.Name = "Laziness"
        Me.Laziness.ReadOnly = True
        Me.Laziness.Size = New System.Drawing.Size(134, 183)
        Me.Laziness.TabIndex = 29
        Me.Laziness.TabStop = False
        Me.Laziness.Text = "  Ne pas se     préparer     pour la fin      affaiblit       l'armure  de" & _
            " Dieu."
        Me.Laziness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FLas
        '
        Me.FLas.BackColor = System.Drawing.Color.Silver
        Me.FLas.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FLas.Controls.Add(Me.FLas2)
        Me.FLas.Controls.Add(Me.FLas1)
        Me.FLas.Controls.Add(Me.PicLas3)
        Me.FLas.Controls.Add(Me.PicLas2)
        Me.FLas.Controls.Add(Me.PicLas1)
        Me.FLas.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLas.Location = New System.Drawing.Point(167, 367)
        Me.FLas.Name = "FLas"
        Me.FLas.Size = New System.Drawing.Size(349, 193)
        Me.FLas.TabIndex = 30
        '
        'FLas2
        '
        Me.FLas2.AutoSize = True
        Me.FLas2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLas2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLas2.Location = New System.Drawing.Point(2, 21)
        Me.FLas2.Name = "FLas2"
        Me.FLas2.Size = New System.Drawing.Size(0, 20)
        Me.FLas2.TabIndex = 6
        '
        'FLas1
        '
        Me.FLas1.AutoSize = True
        Me.FLas1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLas1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLas1.Location = New System.Drawing.Point(2, 1)
        Me.FLas1.Name = "FLas1"
        Me.FLas1.Size = New System.Drawing.Size(0, 20)
        Me.FLas1.TabIndex = 5
        '
        'PicLas3
        '
        Me.PicLas3.Location = New System.Drawing.Point(232, 45)
        Me.PicLas3.Name = "PicLas3"
        Me.PicLas3.Size = New System.Drawing.Size(102, 135)
        Me.PicLas3.TabIndex = 2
        Me.PicLas3.TabStop = False
        '
        'PicLas2
        '
        Me.PicLas2.Location = New System.Drawing.Point(121, 45)
        Me.PicLas2.Name = "PicLas2"
        Me.PicLas2.Size = New System.Drawing.Size(102, 135)
        Me.PicLas2.TabIndex = 1
        Me.PicLas2.TabStop = False
        '
        'PicLas1
        '
        Me.PicLas1.Location = New System.Drawing.Point(10, 45)
        Me.PicLas1.Name = "PicLas1"
        Me.PicLas1.Size = New System.Drawing.Size(102, 135)
        Me.PicLas1.TabIndex = 0
        Me.PicLas1.TabStop = False
        '
        'BannLas
        '
        Me.BannLas.BackColor = System.Drawing.Color.White
        Me.BannLas.Image = My.Resources.Resources.Bann_fi2
        Me.BannLas.Location = New System.Drawing.Point(167, 328)
        Me.BannLas.Name = "BannLas"
        Me.BannLas.Size = New System.Drawing.Size(349, 33)
        Me.BannLas.TabIndex = 31
        Me.BannLas.TabStop = False
        '
        'BannGift
        '
        Me.BannGift.BackColor = System.Drawing.Color.White
        Me.BannGift.Image = My.Resources.Resources.Bann_do2
        Me.BannGift.Location = New System.Drawing.Point(167, 86)
        Me.BannGift.Name = "BannGift"
        Me.BannGift.Size = New System.Drawing.Size(570, 33)
        Me.BannGift.TabIndex = 27
        Me.BannGift.TabStop = False
        '
        'BannStum
        '
        Me.BannStum.BackColor = System.Drawing.Color.White
        Me.BannStum.Image = My.Resources.Resources.Bann_obs
        Me.BannStum.Location = New System.Drawing.Point(142, 328)
        Me.BannStum.Name = "BannStum"
        Me.BannStum.Size = New System.Drawing.Size(349, 33)
        Me.BannStum.TabIndex = 22
        Me.BannStum.TabStop = False
        '
        'BannFlam
        '
        Me.BannFlam.BackColor = System.Drawing.Color.White
        Me.BannFlam.Image = My.Resources.Resources.Bann_fle1
        Me.BannFlam.Location = New System.Drawing.Point(95, 86)
        Me.BannFlam.Name = "BannFlam"
        Me.BannFlam.Size = New System.Drawing.Size(570, 33)
        Me.BannFlam.TabIndex = 19
        Me.BannFlam.TabStop = False
        '
        'ArmureMoins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Firebrick
        Me.ClientSize = New System.Drawing.Size(759, 570)
        Me.ControlBox = False
        Me.Controls.Add(Me.BannLas)
        Me.Controls.Add(Me.FLas)
        Me.Controls.Add(Me.Laziness)
        Me.Controls.Add(Me.Neglect)
        Me.Controls.Add(Me.BannGift)
        Me.Controls.Add(Me.FGift)
        Me.Controls.Add(Me.SortiePlus)
        Me.Controls.Add(Me.PageNext)
        Me.Controls.Add(Me.PagePrev)
        Me.Controls.Add(Me.BannStum)
        Me.Controls.Add(Me.FBlock)
        Me.Controls.Add(Me.FArrow)
        Me.Controls.Add(Me.BannFlam)
        Me.Controls.Add(Me.CQCadre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(775, 608)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(775, 608)
        Me.Name = "ArmureMoins"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "La Quête de l'Armure de Dieu - Facteurs d'Affaiblissement"
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CQCadre.ResumeLayout(False)
        Me.CQCadre.PerformLayout()
        CType(Me.PicMoinsGris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicArmorMoins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FArrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FArrow.ResumeLayout(False)
        Me.FArrow.PerformLayout()
        CType(Me.PicFlam5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlam4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlam3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlam2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FBlock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FBlock.ResumeLayout(False)
        Me.FBlock.PerformLayout()
        CType(Me.PicStum3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FGift.ResumeLayout(False)
        Me.FGift.PerformLayout()
        CType(Me.PicGift5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGift4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGift3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGift2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGift1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FLas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FLas.ResumeLayout(False)
        Me.FLas.PerformLayout()
        CType(Me.PicLas3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannLas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannGift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannStum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannFlam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CQCadre As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicMoinsGris As System.Windows.Forms.PictureBox
    Friend WithEvents PicArmorMoins As System.Windows.Forms.PictureBox
    Friend WithEvents TitreMoins As System.Windows.Forms.Label
    Friend WithEvents BannFlam As System.Windows.Forms.PictureBox
    Friend WithEvents FArrow As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicFlam5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicFlam4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicFlam3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicFlam2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicFlam1 As System.Windows.Forms.PictureBox
    Friend WithEvents FArrow2 As System.Windows.Forms.Label
    Friend WithEvents FArrow1 As System.Windows.Forms.Label
    Friend WithEvents FBlock As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FBlock2 As System.Windows.Forms.Label
    Friend WithEvents FBlock1 As System.Windows.Forms.Label
    Friend WithEvents PicStum3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStum2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicStum1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannStum As System.Windows.Forms.PictureBox
    Friend WithEvents PagePrev As System.Windows.Forms.Button
    Friend WithEvents PageNext As System.Windows.Forms.Button
    Friend WithEvents SortiePlus As System.Windows.Forms.Button
    Friend WithEvents FGift As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FGift2 As System.Windows.Forms.Label
    Friend WithEvents FGift1 As System.Windows.Forms.Label
    Friend WithEvents PicGift5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicGift4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicGift3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicGift2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicGift1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannGift As System.Windows.Forms.PictureBox
    Friend WithEvents Neglect As System.Windows.Forms.TextBox
    Friend WithEvents Laziness As System.Windows.Forms.TextBox
    Friend WithEvents FLas As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FLas2 As System.Windows.Forms.Label
    Friend WithEvents FLas1 As System.Windows.Forms.Label
    Friend WithEvents PicLas3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLas2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLas1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannLas As System.Windows.Forms.PictureBox
End Class
