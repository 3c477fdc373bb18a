<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArmurePlus
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArmurePlus))
        Me.CQCadre = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.PicPlusGris = New System.Windows.Forms.PictureBox
        Me.PicArmorPlus = New System.Windows.Forms.PictureBox
        Me.TitrePlus = New System.Windows.Forms.Label
        Me.FLast = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FLast2 = New System.Windows.Forms.Label
        Me.FLast1 = New System.Windows.Forms.Label
        Me.PicLast5 = New System.Windows.Forms.PictureBox
        Me.PicLast4 = New System.Windows.Forms.PictureBox
        Me.PicLast3 = New System.Windows.Forms.PictureBox
        Me.PicLast2 = New System.Windows.Forms.PictureBox
        Me.PicLast1 = New System.Windows.Forms.PictureBox
        Me.FLove = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FLove2 = New System.Windows.Forms.Label
        Me.FLove1 = New System.Windows.Forms.Label
        Me.PicLove = New System.Windows.Forms.PictureBox
        Me.FGlory = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FGlory2 = New System.Windows.Forms.Label
        Me.FGlory1 = New System.Windows.Forms.Label
        Me.PicGlor2 = New System.Windows.Forms.PictureBox
        Me.PicGlor1 = New System.Windows.Forms.PictureBox
        Me.FFruit = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FFruit2 = New System.Windows.Forms.Label
        Me.FFruit1 = New System.Windows.Forms.Label
        Me.PicSpir3 = New System.Windows.Forms.PictureBox
        Me.PicSpir2 = New System.Windows.Forms.PictureBox
        Me.PicSpir1 = New System.Windows.Forms.PictureBox
        Me.SortiePlus = New System.Windows.Forms.Button
        Me.PagePrev = New System.Windows.Forms.Button
        Me.PageNext = New System.Windows.Forms.Button
        Me.FDons = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FDons2 = New System.Windows.Forms.Label
        Me.FDons1 = New System.Windows.Forms.Label
        Me.PicDons3 = New System.Windows.Forms.PictureBox
        Me.PicDons2 = New System.Windows.Forms.PictureBox
        Me.PicDons1 = New System.Windows.Forms.PictureBox
        Me.FFixing = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FFix2 = New System.Windows.Forms.Label
        Me.FFix1 = New System.Windows.Forms.Label
        Me.PicFix = New System.Windows.Forms.PictureBox
        Me.FChrLife = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.FLife2 = New System.Windows.Forms.Label
        Me.FLife1 = New System.Windows.Forms.Label
        Me.PicLife5 = New System.Windows.Forms.PictureBox
        Me.PicLife4 = New System.Windows.Forms.PictureBox
        Me.PicLife3 = New System.Windows.Forms.PictureBox
        Me.PicLife2 = New System.Windows.Forms.PictureBox
        Me.PicLife1 = New System.Windows.Forms.PictureBox
        Me.BannLife = New System.Windows.Forms.PictureBox
        Me.BannFix = New System.Windows.Forms.PictureBox
        Me.BannDons = New System.Windows.Forms.PictureBox
        Me.BannSpir = New System.Windows.Forms.PictureBox
        Me.BannGlor = New System.Windows.Forms.PictureBox
        Me.BannLast = New System.Windows.Forms.PictureBox
        Me.BannLove = New System.Windows.Forms.PictureBox
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CQCadre.SuspendLayout()
        CType(Me.PicPlusGris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicArmorPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FLast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FLast.SuspendLayout()
        CType(Me.PicLast5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLast4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLast3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLast2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLast1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FLove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FLove.SuspendLayout()
        CType(Me.PicLove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGlory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FGlory.SuspendLayout()
        CType(Me.PicGlor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGlor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FFruit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FFruit.SuspendLayout()
        CType(Me.PicSpir3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpir2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpir1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FDons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FDons.SuspendLayout()
        CType(Me.PicDons3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDons2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDons1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FFixing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FFixing.SuspendLayout()
        CType(Me.PicFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FChrLife, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FChrLife.SuspendLayout()
        CType(Me.PicLife5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLife4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLife3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLife2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLife1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannDons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannSpir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannGlor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannLove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CQCadre
        '
        Me.CQCadre.BackColor = System.Drawing.Color.Silver
        Me.CQCadre.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.CQCadre.Controls.Add(Me.PicPlusGris)
        Me.CQCadre.Controls.Add(Me.PicArmorPlus)
        Me.CQCadre.Controls.Add(Me.TitrePlus)
        Me.CQCadre.Location = New System.Drawing.Point(12, 12)
        Me.CQCadre.Name = "CQCadre"
        Me.CQCadre.Size = New System.Drawing.Size(736, 64)
        Me.CQCadre.TabIndex = 1
        '
        'PicPlusGris
        '
        Me.PicPlusGris.Image = Global.ArmureDeluxe.My.Resources.Resources.SignePlusGris
        Me.PicPlusGris.Location = New System.Drawing.Point(671, 6)
        Me.PicPlusGris.Name = "PicPlusGris"
        Me.PicPlusGris.Size = New System.Drawing.Size(50, 50)
        Me.PicPlusGris.TabIndex = 3
        Me.PicPlusGris.TabStop = False
        '
        'PicArmorPlus
        '
        Me.PicArmorPlus.InitialImage = Nothing
        Me.PicArmorPlus.Location = New System.Drawing.Point(12, 12)
        Me.PicArmorPlus.Name = "PicArmorPlus"
        Me.PicArmorPlus.Size = New System.Drawing.Size(38, 38)
        Me.PicArmorPlus.TabIndex = 2
        Me.PicArmorPlus.TabStop = False
        '
        'TitrePlus
        '
        Me.TitrePlus.AutoSize = True
        Me.TitrePlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitrePlus.ForeColor = System.Drawing.Color.MediumBlue
        Me.TitrePlus.Location = New System.Drawing.Point(57, 14)
        Me.TitrePlus.MinimumSize = New System.Drawing.Size(600, 0)
        Me.TitrePlus.Name = "TitrePlus"
        Me.TitrePlus.Size = New System.Drawing.Size(600, 30)
        Me.TitrePlus.TabIndex = 1
        Me.TitrePlus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FLast
        '
        Me.FLast.BackColor = System.Drawing.Color.Silver
        Me.FLast.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FLast.Controls.Add(Me.FLast2)
        Me.FLast.Controls.Add(Me.FLast1)
        Me.FLast.Controls.Add(Me.PicLast5)
        Me.FLast.Controls.Add(Me.PicLast4)
        Me.FLast.Controls.Add(Me.PicLast3)
        Me.FLast.Controls.Add(Me.PicLast2)
        Me.FLast.Controls.Add(Me.PicLast1)
        Me.FLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLast.Location = New System.Drawing.Point(12, 367)
        Me.FLast.Name = "FLast"
        Me.FLast.Size = New System.Drawing.Size(570, 193)
        Me.FLast.TabIndex = 3
        '
        'FLast2
        '
        Me.FLast2.AutoSize = True
        Me.FLast2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLast2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLast2.Location = New System.Drawing.Point(9, 21)
        Me.FLast2.Name = "FLast2"
        Me.FLast2.Size = New System.Drawing.Size(0, 20)
        Me.FLast2.TabIndex = 6
        '
        'FLast1
        '
        Me.FLast1.AutoSize = True
        Me.FLast1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLast1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLast1.Location = New System.Drawing.Point(2, 1)
        Me.FLast1.Name = "FLast1"
        Me.FLast1.Size = New System.Drawing.Size(0, 20)
        Me.FLast1.TabIndex = 5
        '
        'PicLast5
        '
        Me.PicLast5.Location = New System.Drawing.Point(454, 45)
        Me.PicLast5.Name = "PicLast5"
        Me.PicLast5.Size = New System.Drawing.Size(102, 135)
        Me.PicLast5.TabIndex = 4
        Me.PicLast5.TabStop = False
        '
        'PicLast4
        '
        Me.PicLast4.Location = New System.Drawing.Point(343, 45)
        Me.PicLast4.Name = "PicLast4"
        Me.PicLast4.Size = New System.Drawing.Size(102, 135)
        Me.PicLast4.TabIndex = 3
        Me.PicLast4.TabStop = False
        '
        'PicLast3
        '
        Me.PicLast3.Location = New System.Drawing.Point(232, 45)
        Me.PicLast3.Name = "PicLast3"
        Me.PicLast3.Size = New System.Drawing.Size(102, 135)
        Me.PicLast3.TabIndex = 2
        Me.PicLast3.TabStop = False
        '
        'PicLast2
        '
        Me.PicLast2.Location = New System.Drawing.Point(121, 45)
        Me.PicLast2.Name = "PicLast2"
        Me.PicLast2.Size = New System.Drawing.Size(102, 135)
        Me.PicLast2.TabIndex = 1
        Me.PicLast2.TabStop = False
        '
        'PicLast1
        '
        Me.PicLast1.Location = New System.Drawing.Point(10, 45)
        Me.PicLast1.Name = "PicLast1"
        Me.PicLast1.Size = New System.Drawing.Size(102, 135)
        Me.PicLast1.TabIndex = 0
        Me.PicLast1.TabStop = False
        '
        'FLove
        '
        Me.FLove.BackColor = System.Drawing.Color.Silver
        Me.FLove.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FLove.Controls.Add(Me.FLove2)
        Me.FLove.Controls.Add(Me.FLove1)
        Me.FLove.Controls.Add(Me.PicLove)
        Me.FLove.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLove.Location = New System.Drawing.Point(12, 125)
        Me.FLove.Name = "FLove"
        Me.FLove.Size = New System.Drawing.Size(126, 193)
        Me.FLove.TabIndex = 7
        '
        'FLove2
        '
        Me.FLove2.AutoSize = True
        Me.FLove2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLove2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLove2.Location = New System.Drawing.Point(10, 21)
        Me.FLove2.Name = "FLove2"
        Me.FLove2.Size = New System.Drawing.Size(98, 20)
        Me.FLove2.TabIndex = 6
        Me.FLove2.Text = " Renforcée"
        '
        'FLove1
        '
        Me.FLove1.AutoSize = True
        Me.FLove1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLove1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLove1.Location = New System.Drawing.Point(4, 1)
        Me.FLove1.Name = "FLove1"
        Me.FLove1.Size = New System.Drawing.Size(109, 20)
        Me.FLove1.TabIndex = 5
        Me.FLove1.Text = " Toute Pièce"
        '
        'PicLove
        '
        Me.PicLove.Location = New System.Drawing.Point(10, 45)
        Me.PicLove.Name = "PicLove"
        Me.PicLove.Size = New System.Drawing.Size(102, 135)
        Me.PicLove.TabIndex = 0
        Me.PicLove.TabStop = False
        '
        'FGlory
        '
        Me.FGlory.BackColor = System.Drawing.Color.Silver
        Me.FGlory.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FGlory.Controls.Add(Me.FGlory2)
        Me.FGlory.Controls.Add(Me.FGlory1)
        Me.FGlory.Controls.Add(Me.PicGlor2)
        Me.FGlory.Controls.Add(Me.PicGlor1)
        Me.FGlory.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGlory.Location = New System.Drawing.Point(150, 125)
        Me.FGlory.Name = "FGlory"
        Me.FGlory.Size = New System.Drawing.Size(237, 193)
        Me.FGlory.TabIndex = 7
        '
        'FGlory2
        '
        Me.FGlory2.AutoSize = True
        Me.FGlory2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGlory2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FGlory2.Location = New System.Drawing.Point(9, 21)
        Me.FGlory2.Name = "FGlory2"
        Me.FGlory2.Size = New System.Drawing.Size(0, 20)
        Me.FGlory2.TabIndex = 6
        '
        'FGlory1
        '
        Me.FGlory1.AutoSize = True
        Me.FGlory1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FGlory1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FGlory1.Location = New System.Drawing.Point(2, 1)
        Me.FGlory1.Name = "FGlory1"
        Me.FGlory1.Size = New System.Drawing.Size(0, 20)
        Me.FGlory1.TabIndex = 5
        '
        'PicGlor2
        '
        Me.PicGlor2.Location = New System.Drawing.Point(121, 45)
        Me.PicGlor2.Name = "PicGlor2"
        Me.PicGlor2.Size = New System.Drawing.Size(102, 135)
        Me.PicGlor2.TabIndex = 1
        Me.PicGlor2.TabStop = False
        '
        'PicGlor1
        '
        Me.PicGlor1.Location = New System.Drawing.Point(10, 45)
        Me.PicGlor1.Name = "PicGlor1"
        Me.PicGlor1.Size = New System.Drawing.Size(102, 135)
        Me.PicGlor1.TabIndex = 0
        Me.PicGlor1.TabStop = False
        '
        'FFruit
        '
        Me.FFruit.BackColor = System.Drawing.Color.Silver
        Me.FFruit.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FFruit.Controls.Add(Me.FFruit2)
        Me.FFruit.Controls.Add(Me.FFruit1)
        Me.FFruit.Controls.Add(Me.PicSpir3)
        Me.FFruit.Controls.Add(Me.PicSpir2)
        Me.FFruit.Controls.Add(Me.PicSpir1)
        Me.FFruit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFruit.Location = New System.Drawing.Point(399, 125)
        Me.FFruit.Name = "FFruit"
        Me.FFruit.Size = New System.Drawing.Size(349, 193)
        Me.FFruit.TabIndex = 7
        '
        'FFruit2
        '
        Me.FFruit2.AutoSize = True
        Me.FFruit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFruit2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FFruit2.Location = New System.Drawing.Point(9, 21)
        Me.FFruit2.Name = "FFruit2"
        Me.FFruit2.Size = New System.Drawing.Size(0, 20)
        Me.FFruit2.TabIndex = 6
        '
        'FFruit1
        '
        Me.FFruit1.AutoSize = True
        Me.FFruit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFruit1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FFruit1.Location = New System.Drawing.Point(2, 1)
        Me.FFruit1.Name = "FFruit1"
        Me.FFruit1.Size = New System.Drawing.Size(0, 20)
        Me.FFruit1.TabIndex = 5
        '
        'PicSpir3
        '
        Me.PicSpir3.Location = New System.Drawing.Point(232, 45)
        Me.PicSpir3.Name = "PicSpir3"
        Me.PicSpir3.Size = New System.Drawing.Size(102, 135)
        Me.PicSpir3.TabIndex = 2
        Me.PicSpir3.TabStop = False
        '
        'PicSpir2
        '
        Me.PicSpir2.Location = New System.Drawing.Point(121, 45)
        Me.PicSpir2.Name = "PicSpir2"
        Me.PicSpir2.Size = New System.Drawing.Size(102, 135)
        Me.PicSpir2.TabIndex = 1
        Me.PicSpir2.TabStop = False
        '
        'PicSpir1
        '
        Me.PicSpir1.Location = New System.Drawing.Point(10, 45)
        Me.PicSpir1.Name = "PicSpir1"
        Me.PicSpir1.Size = New System.Drawing.Size(102, 135)
        Me.PicSpir1.TabIndex = 0
        Me.PicSpir1.TabStop = False
        '
        'SortiePlus
        '
        Me.SortiePlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortiePlus.ForeColor = System.Drawing.Color.MediumBlue
        Me.SortiePlus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SortiePlus.Location = New System.Drawing.Point(591, 488)
        Me.SortiePlus.Name = "SortiePlus"
        Me.SortiePlus.Size = New System.Drawing.Size(157, 73)
        Me.SortiePlus.TabIndex = 12
        Me.SortiePlus.Text = "Fermer"
        Me.SortiePlus.UseVisualStyleBackColor = True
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
        Me.PagePrev.TabIndex = 13
        Me.PagePrev.Text = "Page Précédente"
        Me.PagePrev.UseVisualStyleBackColor = True
        '
        'PageNext
        '
        Me.PageNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageNext.ForeColor = System.Drawing.Color.MediumBlue
        Me.PageNext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PageNext.Location = New System.Drawing.Point(591, 407)
        Me.PageNext.Name = "PageNext"
        Me.PageNext.Size = New System.Drawing.Size(157, 73)
        Me.PageNext.TabIndex = 14
        Me.PageNext.Text = "Page Suivante"
        Me.PageNext.UseVisualStyleBackColor = True
        '
        'FDons
        '
        Me.FDons.BackColor = System.Drawing.Color.Silver
        Me.FDons.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FDons.Controls.Add(Me.FDons2)
        Me.FDons.Controls.Add(Me.FDons1)
        Me.FDons.Controls.Add(Me.PicDons3)
        Me.FDons.Controls.Add(Me.PicDons2)
        Me.FDons.Controls.Add(Me.PicDons1)
        Me.FDons.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDons.Location = New System.Drawing.Point(119, 125)
        Me.FDons.Name = "FDons"
        Me.FDons.Size = New System.Drawing.Size(349, 193)
        Me.FDons.TabIndex = 15
        '
        'FDons2
        '
        Me.FDons2.AutoSize = True
        Me.FDons2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDons2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FDons2.Location = New System.Drawing.Point(9, 21)
        Me.FDons2.Name = "FDons2"
        Me.FDons2.Size = New System.Drawing.Size(0, 20)
        Me.FDons2.TabIndex = 6
        '
        'FDons1
        '
        Me.FDons1.AutoSize = True
        Me.FDons1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDons1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FDons1.Location = New System.Drawing.Point(2, 1)
        Me.FDons1.Name = "FDons1"
        Me.FDons1.Size = New System.Drawing.Size(0, 20)
        Me.FDons1.TabIndex = 5
        '
        'PicDons3
        '
        Me.PicDons3.Location = New System.Drawing.Point(232, 45)
        Me.PicDons3.Name = "PicDons3"
        Me.PicDons3.Size = New System.Drawing.Size(102, 135)
        Me.PicDons3.TabIndex = 2
        Me.PicDons3.TabStop = False
        '
        'PicDons2
        '
        Me.PicDons2.Location = New System.Drawing.Point(121, 45)
        Me.PicDons2.Name = "PicDons2"
        Me.PicDons2.Size = New System.Drawing.Size(102, 135)
        Me.PicDons2.TabIndex = 1
        Me.PicDons2.TabStop = False
        '
        'PicDons1
        '
        Me.PicDons1.Location = New System.Drawing.Point(10, 45)
        Me.PicDons1.Name = "PicDons1"
        Me.PicDons1.Size = New System.Drawing.Size(102, 135)
        Me.PicDons1.TabIndex = 0
        Me.PicDons1.TabStop = False
        '
        'FFixing
        '
        Me.FFixing.BackColor = System.Drawing.Color.Silver
        Me.FFixing.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FFixing.Controls.Add(Me.FFix2)
        Me.FFixing.Controls.Add(Me.FFix1)
        Me.FFixing.Controls.Add(Me.PicFix)
        Me.FFixing.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFixing.Location = New System.Drawing.Point(498, 125)
        Me.FFixing.Name = "FFixing"
        Me.FFixing.Size = New System.Drawing.Size(126, 193)
        Me.FFixing.TabIndex = 16
        '
        'FFix2
        '
        Me.FFix2.AutoSize = True
        Me.FFix2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFix2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FFix2.Location = New System.Drawing.Point(9, 21)
        Me.FFix2.Name = "FFix2"
        Me.FFix2.Size = New System.Drawing.Size(104, 20)
        Me.FFix2.TabIndex = 6
        Me.FFix2.Text = "Point Faible"
        '
        'FFix1
        '
        Me.FFix1.AutoSize = True
        Me.FFix1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFix1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FFix1.Location = New System.Drawing.Point(7, 1)
        Me.FFix1.Name = "FFix1"
        Me.FFix1.Size = New System.Drawing.Size(90, 20)
        Me.FFix1.TabIndex = 5
        Me.FFix1.Text = "    Aide au"
        '
        'PicFix
        '
        Me.PicFix.Location = New System.Drawing.Point(10, 45)
        Me.PicFix.Name = "PicFix"
        Me.PicFix.Size = New System.Drawing.Size(102, 135)
        Me.PicFix.TabIndex = 0
        Me.PicFix.TabStop = False
        '
        'FChrLife
        '
        Me.FChrLife.BackColor = System.Drawing.Color.Silver
        Me.FChrLife.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FChrLife.Controls.Add(Me.FLife2)
        Me.FChrLife.Controls.Add(Me.FLife1)
        Me.FChrLife.Controls.Add(Me.PicLife5)
        Me.FChrLife.Controls.Add(Me.PicLife4)
        Me.FChrLife.Controls.Add(Me.PicLife3)
        Me.FChrLife.Controls.Add(Me.PicLife2)
        Me.FChrLife.Controls.Add(Me.PicLife1)
        Me.FChrLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FChrLife.Location = New System.Drawing.Point(12, 367)
        Me.FChrLife.Name = "FChrLife"
        Me.FChrLife.Size = New System.Drawing.Size(570, 193)
        Me.FChrLife.TabIndex = 19
        '
        'FLife2
        '
        Me.FLife2.AutoSize = True
        Me.FLife2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLife2.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLife2.Location = New System.Drawing.Point(9, 21)
        Me.FLife2.Name = "FLife2"
        Me.FLife2.Size = New System.Drawing.Size(0, 20)
        Me.FLife2.TabIndex = 6
        '
        'FLife1
        '
        Me.FLife1.AutoSize = True
        Me.FLife1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLife1.ForeColor = System.Drawing.Color.MediumBlue
        Me.FLife1.Location = New System.Drawing.Point(2, 1)
        Me.FLife1.Name = "FLife1"
        Me.FLife1.Size = New System.Drawing.Size(0, 20)
        Me.FLife1.TabIndex = 5
        '
        'PicLife5
        '
        Me.PicLife5.Location = New System.Drawing.Point(454, 45)
        Me.PicLife5.Name = "PicLife5"
        Me.PicLife5.Size = New System.Drawing.Size(102, 135)
        Me.PicLife5.TabIndex = 4
        Me.PicLife5.TabStop = False
        '
        'PicLife4
        '
        Me.PicLife4.Location = New System.Drawing.Point(343, 45)
        Me.PicLife4.Name = "PicLife4"
        Me.PicLife4.Size = New System.Drawing.Size(102, 135)
        Me.PicLife4.TabIndex = 3
        Me.PicLife4.TabStop = False
        '
        'PicLife3
        '
        Me.PicLife3.Location = New System.Drawing.Point(232, 45)
        Me.PicLife3.Name = "PicLife3"
        Me.PicLife3.Size = New System.Drawing.Size(102, 135)
        Me.PicLife3.TabIndex = 2
        Me.PicLife3.TabStop = False
        '
        'PicLife2
        '
        Me.PicLife2.Location = New System.Drawing.Point(121, 45)
        Me.PicLife2.Name = "PicLife2"
        Me.PicLife2.Size = New System.Drawing.Size(102, 135)
        Me.PicLife2.TabIndex = 1
        Me.PicLife2.TabStop = False
        '
        'PicLife1
        '
        Me.PicLife1.Location = New System.Drawing.Point(10, 45)
        Me.PicLife1.Name = "PicLife1"
        Me.PicLife1.Size = New System.Drawing.Size(102, 135)
        Me.PicLife1.TabIndex = 0
        Me.PicLife1.TabStop = False
        '
        'BannLife
        '
        Me.BannLife.BackColor = System.Drawing.Color.White
        Me.BannLife.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_vie
        Me.BannLife.Location = New System.Drawing.Point(12, 328)
        Me.BannLife.Name = "BannLife"
        Me.BannLife.Size = New System.Drawing.Size(570, 33)
        Me.BannLife.TabIndex = 18
        Me.BannLife.TabStop = False
        '
        'BannFix
        '
        Me.BannFix.BackColor = System.Drawing.Color.White
        Me.BannFix.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_aid
        Me.BannFix.Location = New System.Drawing.Point(498, 86)
        Me.BannFix.Name = "BannFix"
        Me.BannFix.Size = New System.Drawing.Size(126, 33)
        Me.BannFix.TabIndex = 17
        Me.BannFix.TabStop = False
        '
        'BannDons
        '
        Me.BannDons.BackColor = System.Drawing.Color.White
        Me.BannDons.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_don
        Me.BannDons.Location = New System.Drawing.Point(119, 86)
        Me.BannDons.Name = "BannDons"
        Me.BannDons.Size = New System.Drawing.Size(349, 33)
        Me.BannDons.TabIndex = 15
        Me.BannDons.TabStop = False
        '
        'BannSpir
        '
        Me.BannSpir.BackColor = System.Drawing.Color.White
        Me.BannSpir.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_fru
        Me.BannSpir.Location = New System.Drawing.Point(399, 86)
        Me.BannSpir.Name = "BannSpir"
        Me.BannSpir.Size = New System.Drawing.Size(349, 33)
        Me.BannSpir.TabIndex = 11
        Me.BannSpir.TabStop = False
        '
        'BannGlor
        '
        Me.BannGlor.BackColor = System.Drawing.Color.White
        Me.BannGlor.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_glo
        Me.BannGlor.Location = New System.Drawing.Point(150, 86)
        Me.BannGlor.Name = "BannGlor"
        Me.BannGlor.Size = New System.Drawing.Size(237, 33)
        Me.BannGlor.TabIndex = 10
        Me.BannGlor.TabStop = False
        '
        'BannLast
        '
        Me.BannLast.BackColor = System.Drawing.Color.White
        Me.BannLast.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_fin
        Me.BannLast.Location = New System.Drawing.Point(12, 328)
        Me.BannLast.Name = "BannLast"
        Me.BannLast.Size = New System.Drawing.Size(570, 33)
        Me.BannLast.TabIndex = 9
        Me.BannLast.TabStop = False
        '
        'BannLove
        '
        Me.BannLove.BackColor = System.Drawing.Color.White
        Me.BannLove.Image = Global.ArmureDeluxe.My.Resources.Resources.Bann_amo
        Me.BannLove.Location = New System.Drawing.Point(12, 86)
        Me.BannLove.Name = "BannLove"
        Me.BannLove.Size = New System.Drawing.Size(126, 33)
        Me.BannLove.TabIndex = 8
        Me.BannLove.TabStop = False
        '
        'ArmurePlus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ClientSize = New System.Drawing.Size(759, 570)
        Me.ControlBox = False
        Me.Controls.Add(Me.FChrLife)
        Me.Controls.Add(Me.BannLife)
        Me.Controls.Add(Me.FDons)
        Me.Controls.Add(Me.BannFix)
        Me.Controls.Add(Me.FFixing)
        Me.Controls.Add(Me.BannDons)
        Me.Controls.Add(Me.PageNext)
        Me.Controls.Add(Me.PagePrev)
        Me.Controls.Add(Me.SortiePlus)
        Me.Controls.Add(Me.BannSpir)
        Me.Controls.Add(Me.FFruit)
        Me.Controls.Add(Me.BannGlor)
        Me.Controls.Add(Me.FGlory)
        Me.Controls.Add(Me.BannLast)
        Me.Controls.Add(Me.BannLove)
        Me.Controls.Add(Me.FLove)
        Me.Controls.Add(Me.FLast)
        Me.Controls.Add(Me.CQCadre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(775, 608)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(775, 608)
        Me.Name = "ArmurePlus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "La Quête de l'Armure de Dieu - Facteurs de Renforcement"
        CType(Me.CQCadre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CQCadre.ResumeLayout(False)
        Me.CQCadre.PerformLayout()
        CType(Me.PicPlusGris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicArmorPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FLast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FLast.ResumeLayout(False)
        Me.FLast.PerformLayout()
        CType(Me.PicLast5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLast4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLast3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLast2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLast1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FLove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FLove.ResumeLayout(False)
        Me.FLove.PerformLayout()
        CType(Me.PicLove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGlory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FGlory.ResumeLayout(False)
        Me.FGlory.PerformLayout()
        CType(Me.PicGlor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGlor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FFruit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FFruit.ResumeLayout(False)
        Me.FFruit.PerformLayout()
        CType(Me.PicSpir3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpir2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpir1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FDons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FDons.ResumeLayout(False)
        Me.FDons.PerformLayout()
        CType(Me.PicDons3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDons2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDons1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FFixing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FFixing.ResumeLayout(False)
        Me.FFixing.PerformLayout()
        CType(Me.PicFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FChrLife, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FChrLife.ResumeLayout(False)
        Me.FChrLife.PerformLayout()
        CType(Me.PicLife5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLife4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLife3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLife2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLife1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannDons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannSpir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannGlor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannLove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CQCadre As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents TitrePlus As System.Windows.Forms.Label
    Friend WithEvents PicArmorPlus As System.Windows.Forms.PictureBox
    Friend WithEvents PicLast1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLast2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLast3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLast4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLast5 As System.Windows.Forms.PictureBox
    Friend WithEvents FLast As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FLast2 As System.Windows.Forms.Label
    Friend WithEvents FLast1 As System.Windows.Forms.Label
    Friend WithEvents FLove As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FLove2 As System.Windows.Forms.Label
    Friend WithEvents FLove1 As System.Windows.Forms.Label
    Friend WithEvents PicLove As System.Windows.Forms.PictureBox
    Friend WithEvents BannLove As System.Windows.Forms.PictureBox
    Friend WithEvents BannLast As System.Windows.Forms.PictureBox
    Friend WithEvents FGlory As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FGlory2 As System.Windows.Forms.Label
    Friend WithEvents FGlory1 As System.Windows.Forms.Label
    Friend WithEvents PicGlor2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicGlor1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannGlor As System.Windows.Forms.PictureBox
    Friend WithEvents FFruit As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FFruit2 As System.Windows.Forms.Label
    Friend WithEvents FFruit1 As System.Windows.Forms.Label
    Friend WithEvents PicSpir3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSpir2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSpir1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannSpir As System.Windows.Forms.PictureBox
    Friend WithEvents PicPlusGris As System.Windows.Forms.PictureBox
    Friend WithEvents SortiePlus As System.Windows.Forms.Button
    Friend WithEvents PagePrev As System.Windows.Forms.Button
    Friend WithEvents PageNext As System.Windows.Forms.Button
    Friend WithEvents FDons As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FDons2 As System.Windows.Forms.Label
    Friend WithEvents FDons1 As System.Windows.Forms.Label
    Friend WithEvents PicDons3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicDons2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicDons1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannDons As System.Windows.Forms.PictureBox
    Friend WithEvents FFixing As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FFix2 As System.Windows.Forms.Label
    Friend WithEvents FFix1 As System.Windows.Forms.Label
    Friend WithEvents PicFix As System.Windows.Forms.PictureBox
    Friend WithEvents BannFix As System.Windows.Forms.PictureBox
    Friend WithEvents BannLife As System.Windows.Forms.PictureBox
    Friend WithEvents FChrLife As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FLife2 As System.Windows.Forms.Label
    Friend WithEvents FLife1 As System.Windows.Forms.Label
    Friend WithEvents PicLife5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLife4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLife3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLife2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicLife1 As System.Windows.Forms.PictureBox
End Class
