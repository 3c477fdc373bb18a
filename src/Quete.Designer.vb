<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quete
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quete))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PartieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DébuterUnePartieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminerUnePartieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArmureDeDieuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CasqueDuSalutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuirasseDeLaJusticeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CeintureDeLaVéritéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉpéeDeLEspritToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BouclierDeLaFoiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChaussuresDeLaPaixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DebuterPartie = New System.Windows.Forms.Button()
        Me.Candle00 = New System.Windows.Forms.Button()
        Me.Candle01 = New System.Windows.Forms.Button()
        Me.Candle02 = New System.Windows.Forms.Button()
        Me.Candle03 = New System.Windows.Forms.Button()
        Me.Candle04 = New System.Windows.Forms.Button()
        Me.Candle05 = New System.Windows.Forms.Button()
        Me.Candle06 = New System.Windows.Forms.Button()
        Me.Candle07 = New System.Windows.Forms.Button()
        Me.Candle08 = New System.Windows.Forms.Button()
        Me.Candle09 = New System.Windows.Forms.Button()
        Me.Candle10 = New System.Windows.Forms.Button()
        Me.Candle11 = New System.Windows.Forms.Button()
        Me.Candle12 = New System.Windows.Forms.Button()
        Me.Candle13 = New System.Windows.Forms.Button()
        Me.Candle14 = New System.Windows.Forms.Button()
        Me.Candle15 = New System.Windows.Forms.Button()
        Me.Candle16 = New System.Windows.Forms.Button()
        Me.Candle17 = New System.Windows.Forms.Button()
        Me.Candle18 = New System.Windows.Forms.Button()
        Me.Candle19 = New System.Windows.Forms.Button()
        Me.Candle20 = New System.Windows.Forms.Button()
        Me.Candle21 = New System.Windows.Forms.Button()
        Me.Candle22 = New System.Windows.Forms.Button()
        Me.Candle23 = New System.Windows.Forms.Button()
        Me.Candle24 = New System.Windows.Forms.Button()
        Me.Candle25 = New System.Windows.Forms.Button()
        Me.Candle26 = New System.Windows.Forms.Button()
        Me.Candle27 = New System.Windows.Forms.Button()
        Me.Candle28 = New System.Windows.Forms.Button()
        Me.Candle29 = New System.Windows.Forms.Button()
        Me.Candle30 = New System.Windows.Forms.Button()
        Me.Candle31 = New System.Windows.Forms.Button()
        Me.Candle32 = New System.Windows.Forms.Button()
        Me.Candle33 = New System.Windows.Forms.Button()
        Me.Candle34 = New System.Windows.Forms.Button()
        Me.Candle35 = New System.Windows.Forms.Button()
        Me.Candle36 = New System.Windows.Forms.Button()
        Me.NomJoueur = New System.Windows.Forms.Label()
        Me.FaceJoueur = New System.Windows.Forms.PictureBox()
        Me.LabelOverall = New System.Windows.Forms.Label()
        Me.MeterOverall = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.LabelRank = New System.Windows.Forms.Label()
        Me.RankName0 = New System.Windows.Forms.Label()
        Me.RankScor0 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.RankName1 = New System.Windows.Forms.Label()
        Me.RankScor1 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.RankName2 = New System.Windows.Forms.Label()
        Me.RankScor2 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.RankName3 = New System.Windows.Forms.Label()
        Me.RankScor3 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.RankName4 = New System.Windows.Forms.Label()
        Me.RankScor4 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelCandle = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PanelPlayer = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicHelmet = New System.Windows.Forms.PictureBox()
        Me.LabelHelmet = New System.Windows.Forms.Label()
        Me.MeterHelmet = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelHelmet = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicBreast = New System.Windows.Forms.PictureBox()
        Me.LabelBreast = New System.Windows.Forms.Label()
        Me.MeterBreast = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelBreast = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicBelt = New System.Windows.Forms.PictureBox()
        Me.LabelBelt = New System.Windows.Forms.Label()
        Me.MeterBelt = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelBelt = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicSword = New System.Windows.Forms.PictureBox()
        Me.LabelSword = New System.Windows.Forms.Label()
        Me.MeterSword = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelSword = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicShield = New System.Windows.Forms.PictureBox()
        Me.LabelShield = New System.Windows.Forms.Label()
        Me.MeterShield = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelShield = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicShoes = New System.Windows.Forms.PictureBox()
        Me.LabelShoes = New System.Windows.Forms.Label()
        Me.MeterShoes = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.PanelShoes = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.TimerOrdi = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.PanelCandle.SuspendLayout()
        Me.PanelPlayer.SuspendLayout()
        Me.PanelHelmet.SuspendLayout()
        Me.PanelBreast.SuspendLayout()
        Me.PanelBelt.SuspendLayout()
        Me.PanelSword.SuspendLayout()
        Me.PanelShield.SuspendLayout()
        Me.PanelShoes.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterOverall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankScor0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankScor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankScor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankScor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RankScor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelCandle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterHelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelHelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBreast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterBreast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelBreast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterSword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelSword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeterShoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelShoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PartieToolStripMenuItem, Me.ArmureDeDieuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PartieToolStripMenuItem
        '
        Me.PartieToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DébuterUnePartieToolStripMenuItem, Me.TerminerUnePartieToolStripMenuItem})
        Me.PartieToolStripMenuItem.Name = "PartieToolStripMenuItem"
        Me.PartieToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PartieToolStripMenuItem.Text = "&Partie"
        '
        'DébuterUnePartieToolStripMenuItem
        '
        Me.DébuterUnePartieToolStripMenuItem.Name = "DébuterUnePartieToolStripMenuItem"
        Me.DébuterUnePartieToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DébuterUnePartieToolStripMenuItem.Text = "Débuter une partie"
        '
        'TerminerUnePartieToolStripMenuItem
        '
        Me.TerminerUnePartieToolStripMenuItem.Enabled = False
        Me.TerminerUnePartieToolStripMenuItem.Name = "TerminerUnePartieToolStripMenuItem"
        Me.TerminerUnePartieToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TerminerUnePartieToolStripMenuItem.Text = "Terminer une partie"
        '
        'ArmureDeDieuToolStripMenuItem
        '
        Me.ArmureDeDieuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CasqueDuSalutToolStripMenuItem, Me.CuirasseDeLaJusticeToolStripMenuItem, Me.CeintureDeLaVéritéToolStripMenuItem, Me.ÉpéeDeLEspritToolStripMenuItem, Me.BouclierDeLaFoiToolStripMenuItem, Me.ChaussuresDeLaPaixToolStripMenuItem})
        Me.ArmureDeDieuToolStripMenuItem.Name = "ArmureDeDieuToolStripMenuItem"
        Me.ArmureDeDieuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ArmureDeDieuToolStripMenuItem.Text = "&Armure de Dieu"
        '
        'CasqueDuSalutToolStripMenuItem
        '
        Me.CasqueDuSalutToolStripMenuItem.Name = "CasqueDuSalutToolStripMenuItem"
        Me.CasqueDuSalutToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CasqueDuSalutToolStripMenuItem.Tag = "1"
        Me.CasqueDuSalutToolStripMenuItem.Text = "Casque du Salut"
        '
        'CuirasseDeLaJusticeToolStripMenuItem
        '
        Me.CuirasseDeLaJusticeToolStripMenuItem.Name = "CuirasseDeLaJusticeToolStripMenuItem"
        Me.CuirasseDeLaJusticeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CuirasseDeLaJusticeToolStripMenuItem.Tag = "2"
        Me.CuirasseDeLaJusticeToolStripMenuItem.Text = "Cuirasse de la Justice"
        '
        'CeintureDeLaVéritéToolStripMenuItem
        '
        Me.CeintureDeLaVéritéToolStripMenuItem.Name = "CeintureDeLaVéritéToolStripMenuItem"
        Me.CeintureDeLaVéritéToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CeintureDeLaVéritéToolStripMenuItem.Tag = "3"
        Me.CeintureDeLaVéritéToolStripMenuItem.Text = "Ceinture de la Vérité"
        '
        'ÉpéeDeLEspritToolStripMenuItem
        '
        Me.ÉpéeDeLEspritToolStripMenuItem.Name = "ÉpéeDeLEspritToolStripMenuItem"
        Me.ÉpéeDeLEspritToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ÉpéeDeLEspritToolStripMenuItem.Tag = "4"
        Me.ÉpéeDeLEspritToolStripMenuItem.Text = "Épée de l'Esprit"
        '
        'BouclierDeLaFoiToolStripMenuItem
        '
        Me.BouclierDeLaFoiToolStripMenuItem.Name = "BouclierDeLaFoiToolStripMenuItem"
        Me.BouclierDeLaFoiToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BouclierDeLaFoiToolStripMenuItem.Tag = "5"
        Me.BouclierDeLaFoiToolStripMenuItem.Text = "Bouclier de la Foi"
        '
        'ChaussuresDeLaPaixToolStripMenuItem
        '
        Me.ChaussuresDeLaPaixToolStripMenuItem.Name = "ChaussuresDeLaPaixToolStripMenuItem"
        Me.ChaussuresDeLaPaixToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ChaussuresDeLaPaixToolStripMenuItem.Tag = "6"
        Me.ChaussuresDeLaPaixToolStripMenuItem.Text = "Chaussures de la Paix"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.Armor_Intro
        Me.PictureBox1.Location = New System.Drawing.Point(312, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(412, 412)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'DebuterPartie
        '
        Me.DebuterPartie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebuterPartie.ForeColor = System.Drawing.Color.MediumBlue
        Me.DebuterPartie.Location = New System.Drawing.Point(312, 456)
        Me.DebuterPartie.Name = "DebuterPartie"
        Me.DebuterPartie.Size = New System.Drawing.Size(412, 36)
        Me.DebuterPartie.TabIndex = 0
        Me.DebuterPartie.Text = "Débuter une partie"
        Me.DebuterPartie.UseVisualStyleBackColor = True
        '
        'Candle00
        '
        Me.Candle00.Location = New System.Drawing.Point(0, 0)
        Me.Candle00.Name = "Candle00"
        Me.Candle00.Size = New System.Drawing.Size(1, 1)
        Me.Candle00.TabIndex = 0
        Me.Candle00.Tag = "0"
        Me.Candle00.UseVisualStyleBackColor = True
        Me.Candle00.Visible = False
        '
        'Candle01
        '
        Me.Candle01.BackColor = System.Drawing.Color.Black
        Me.Candle01.Location = New System.Drawing.Point(4, 4)
        Me.Candle01.Name = "Candle01"
        Me.Candle01.Size = New System.Drawing.Size(64, 64)
        Me.Candle01.TabIndex = 1
        Me.Candle01.Tag = "1"
        Me.Candle01.UseVisualStyleBackColor = False
        '
        'Candle02
        '
        Me.Candle02.BackColor = System.Drawing.Color.Black
        Me.Candle02.Location = New System.Drawing.Point(71, 4)
        Me.Candle02.Name = "Candle02"
        Me.Candle02.Size = New System.Drawing.Size(64, 64)
        Me.Candle02.TabIndex = 2
        Me.Candle02.Tag = "2"
        Me.Candle02.UseVisualStyleBackColor = False
        '
        'Candle03
        '
        Me.Candle03.BackColor = System.Drawing.Color.Black
        Me.Candle03.Location = New System.Drawing.Point(138, 4)
        Me.Candle03.Name = "Candle03"
        Me.Candle03.Size = New System.Drawing.Size(64, 64)
        Me.Candle03.TabIndex = 3
        Me.Candle03.Tag = "3"
        Me.Candle03.UseVisualStyleBackColor = False
        '
        'Candle04
        '
        Me.Candle04.BackColor = System.Drawing.Color.Black
        Me.Candle04.Location = New System.Drawing.Point(205, 4)
        Me.Candle04.Name = "Candle04"
        Me.Candle04.Size = New System.Drawing.Size(64, 64)
        Me.Candle04.TabIndex = 4
        Me.Candle04.Tag = "4"
        Me.Candle04.UseVisualStyleBackColor = False
        '
        'Candle05
        '
        Me.Candle05.BackColor = System.Drawing.Color.Black
        Me.Candle05.Location = New System.Drawing.Point(272, 4)
        Me.Candle05.Name = "Candle05"
        Me.Candle05.Size = New System.Drawing.Size(64, 64)
        Me.Candle05.TabIndex = 5
        Me.Candle05.Tag = "5"
        Me.Candle05.UseVisualStyleBackColor = False
        '
        'Candle06
        '
        Me.Candle06.BackColor = System.Drawing.Color.Black
        Me.Candle06.Location = New System.Drawing.Point(339, 4)
        Me.Candle06.Name = "Candle06"
        Me.Candle06.Size = New System.Drawing.Size(64, 64)
        Me.Candle06.TabIndex = 6
        Me.Candle06.Tag = "6"
        Me.Candle06.UseVisualStyleBackColor = False
        '
        'Candle07
        '
        Me.Candle07.BackColor = System.Drawing.Color.Black
        Me.Candle07.Location = New System.Drawing.Point(4, 71)
        Me.Candle07.Name = "Candle07"
        Me.Candle07.Size = New System.Drawing.Size(64, 64)
        Me.Candle07.TabIndex = 7
        Me.Candle07.Tag = "7"
        Me.Candle07.UseVisualStyleBackColor = False
        '
        'Candle08
        '
        Me.Candle08.BackColor = System.Drawing.Color.Black
        Me.Candle08.Location = New System.Drawing.Point(71, 71)
        Me.Candle08.Name = "Candle08"
        Me.Candle08.Size = New System.Drawing.Size(64, 64)
        Me.Candle08.TabIndex = 8
        Me.Candle08.Tag = "8"
        Me.Candle08.UseVisualStyleBackColor = False
        '
        'Candle09
        '
        Me.Candle09.BackColor = System.Drawing.Color.Black
        Me.Candle09.Location = New System.Drawing.Point(138, 71)
        Me.Candle09.Name = "Candle09"
        Me.Candle09.Size = New System.Drawing.Size(64, 64)
        Me.Candle09.TabIndex = 9
        Me.Candle09.Tag = "9"
        Me.Candle09.UseVisualStyleBackColor = False
        '
        'Candle10
        '
        Me.Candle10.BackColor = System.Drawing.Color.Black
        Me.Candle10.Location = New System.Drawing.Point(205, 71)
        Me.Candle10.Name = "Candle10"
        Me.Candle10.Size = New System.Drawing.Size(64, 64)
        Me.Candle10.TabIndex = 10
        Me.Candle10.Tag = "10"
        Me.Candle10.UseVisualStyleBackColor = False
        '
        'Candle11
        '
        Me.Candle11.BackColor = System.Drawing.Color.Black
        Me.Candle11.Location = New System.Drawing.Point(272, 71)
        Me.Candle11.Name = "Candle11"
        Me.Candle11.Size = New System.Drawing.Size(64, 64)
        Me.Candle11.TabIndex = 11
        Me.Candle11.Tag = "11"
        Me.Candle11.UseVisualStyleBackColor = False
        '
        'Candle12
        '
        Me.Candle12.BackColor = System.Drawing.Color.Black
        Me.Candle12.Location = New System.Drawing.Point(339, 71)
        Me.Candle12.Name = "Candle12"
        Me.Candle12.Size = New System.Drawing.Size(64, 64)
        Me.Candle12.TabIndex = 12
        Me.Candle12.Tag = "12"
        Me.Candle12.UseVisualStyleBackColor = False
        '
        'Candle13
        '
        Me.Candle13.BackColor = System.Drawing.Color.Black
        Me.Candle13.Location = New System.Drawing.Point(4, 138)
        Me.Candle13.Name = "Candle13"
        Me.Candle13.Size = New System.Drawing.Size(64, 64)
        Me.Candle13.TabIndex = 13
        Me.Candle13.Tag = "13"
        Me.Candle13.UseVisualStyleBackColor = False
        '
        'Candle14
        '
        Me.Candle14.BackColor = System.Drawing.Color.Black
        Me.Candle14.Location = New System.Drawing.Point(71, 138)
        Me.Candle14.Name = "Candle14"
        Me.Candle14.Size = New System.Drawing.Size(64, 64)
        Me.Candle14.TabIndex = 14
        Me.Candle14.Tag = "14"
        Me.Candle14.UseVisualStyleBackColor = False
        '
        'Candle15
        '
        Me.Candle15.BackColor = System.Drawing.Color.Black
        Me.Candle15.Location = New System.Drawing.Point(138, 138)
        Me.Candle15.Name = "Candle15"
        Me.Candle15.Size = New System.Drawing.Size(64, 64)
        Me.Candle15.TabIndex = 15
        Me.Candle15.Tag = "15"
        Me.Candle15.UseVisualStyleBackColor = False
        '
        'Candle16
        '
        Me.Candle16.BackColor = System.Drawing.Color.Black
        Me.Candle16.Location = New System.Drawing.Point(205, 138)
        Me.Candle16.Name = "Candle16"
        Me.Candle16.Size = New System.Drawing.Size(64, 64)
        Me.Candle16.TabIndex = 16
        Me.Candle16.Tag = "16"
        Me.Candle16.UseVisualStyleBackColor = False
        '
        'Candle17
        '
        Me.Candle17.BackColor = System.Drawing.Color.Black
        Me.Candle17.Location = New System.Drawing.Point(272, 138)
        Me.Candle17.Name = "Candle17"
        Me.Candle17.Size = New System.Drawing.Size(64, 64)
        Me.Candle17.TabIndex = 17
        Me.Candle17.Tag = "17"
        Me.Candle17.UseVisualStyleBackColor = False
        '
        'Candle18
        '
        Me.Candle18.BackColor = System.Drawing.Color.Black
        Me.Candle18.Location = New System.Drawing.Point(339, 138)
        Me.Candle18.Name = "Candle18"
        Me.Candle18.Size = New System.Drawing.Size(64, 64)
        Me.Candle18.TabIndex = 18
        Me.Candle18.Tag = "18"
        Me.Candle18.UseVisualStyleBackColor = False
        '
        'Candle19
        '
        Me.Candle19.BackColor = System.Drawing.Color.Black
        Me.Candle19.Location = New System.Drawing.Point(4, 205)
        Me.Candle19.Name = "Candle19"
        Me.Candle19.Size = New System.Drawing.Size(64, 64)
        Me.Candle19.TabIndex = 19
        Me.Candle19.Tag = "19"
        Me.Candle19.UseVisualStyleBackColor = False
        '
        'Candle20
        '
        Me.Candle20.BackColor = System.Drawing.Color.Black
        Me.Candle20.Location = New System.Drawing.Point(71, 205)
        Me.Candle20.Name = "Candle20"
        Me.Candle20.Size = New System.Drawing.Size(64, 64)
        Me.Candle20.TabIndex = 20
        Me.Candle20.Tag = "20"
        Me.Candle20.UseVisualStyleBackColor = False
        '
        'Candle21
        '
        Me.Candle21.BackColor = System.Drawing.Color.Black
        Me.Candle21.Location = New System.Drawing.Point(138, 205)
        Me.Candle21.Name = "Candle21"
        Me.Candle21.Size = New System.Drawing.Size(64, 64)
        Me.Candle21.TabIndex = 21
        Me.Candle21.Tag = "21"
        Me.Candle21.UseVisualStyleBackColor = False
        '
        'Candle22
        '
        Me.Candle22.BackColor = System.Drawing.Color.Black
        Me.Candle22.Location = New System.Drawing.Point(205, 205)
        Me.Candle22.Name = "Candle22"
        Me.Candle22.Size = New System.Drawing.Size(64, 64)
        Me.Candle22.TabIndex = 22
        Me.Candle22.Tag = "22"
        Me.Candle22.UseVisualStyleBackColor = False
        '
        'Candle23
        '
        Me.Candle23.BackColor = System.Drawing.Color.Black
        Me.Candle23.Location = New System.Drawing.Point(272, 205)
        Me.Candle23.Name = "Candle23"
        Me.Candle23.Size = New System.Drawing.Size(64, 64)
        Me.Candle23.TabIndex = 23
        Me.Candle23.Tag = "23"
        Me.Candle23.UseVisualStyleBackColor = False
        '
        'Candle24
        '
        Me.Candle24.BackColor = System.Drawing.Color.Black
        Me.Candle24.Location = New System.Drawing.Point(339, 205)
        Me.Candle24.Name = "Candle24"
        Me.Candle24.Size = New System.Drawing.Size(64, 64)
        Me.Candle24.TabIndex = 24
        Me.Candle24.Tag = "24"
        Me.Candle24.UseVisualStyleBackColor = False
        '
        'Candle25
        '
        Me.Candle25.BackColor = System.Drawing.Color.Black
        Me.Candle25.Location = New System.Drawing.Point(4, 272)
        Me.Candle25.Name = "Candle25"
        Me.Candle25.Size = New System.Drawing.Size(64, 64)
        Me.Candle25.TabIndex = 25
        Me.Candle25.Tag = "25"
        Me.Candle25.UseVisualStyleBackColor = False
        '
        'Candle26
        '
        Me.Candle26.BackColor = System.Drawing.Color.Black
        Me.Candle26.Location = New System.Drawing.Point(71, 272)
        Me.Candle26.Name = "Candle26"
        Me.Candle26.Size = New System.Drawing.Size(64, 64)
        Me.Candle26.TabIndex = 26
        Me.Candle26.Tag = "26"
        Me.Candle26.UseVisualStyleBackColor = False
        '
        'Candle27
        '
        Me.Candle27.BackColor = System.Drawing.Color.Black
        Me.Candle27.Location = New System.Drawing.Point(138, 272)
        Me.Candle27.Name = "Candle27"
        Me.Candle27.Size = New System.Drawing.Size(64, 64)
        Me.Candle27.TabIndex = 27
        Me.Candle27.Tag = "27"
        Me.Candle27.UseVisualStyleBackColor = False
        '
        'Candle28
        '
        Me.Candle28.BackColor = System.Drawing.Color.Black
        Me.Candle28.Location = New System.Drawing.Point(205, 272)
        Me.Candle28.Name = "Candle28"
        Me.Candle28.Size = New System.Drawing.Size(64, 64)
        Me.Candle28.TabIndex = 28
        Me.Candle28.Tag = "28"
        Me.Candle28.UseVisualStyleBackColor = False
        '
        'Candle29
        '
        Me.Candle29.BackColor = System.Drawing.Color.Black
        Me.Candle29.Location = New System.Drawing.Point(272, 272)
        Me.Candle29.Name = "Candle29"
        Me.Candle29.Size = New System.Drawing.Size(64, 64)
        Me.Candle29.TabIndex = 29
        Me.Candle29.Tag = "29"
        Me.Candle29.UseVisualStyleBackColor = False
        '
        'Candle30
        '
        Me.Candle30.BackColor = System.Drawing.Color.Black
        Me.Candle30.Location = New System.Drawing.Point(339, 272)
        Me.Candle30.Name = "Candle30"
        Me.Candle30.Size = New System.Drawing.Size(64, 64)
        Me.Candle30.TabIndex = 30
        Me.Candle30.Tag = "30"
        Me.Candle30.UseVisualStyleBackColor = False
        '
        'Candle31
        '
        Me.Candle31.BackColor = System.Drawing.Color.Black
        Me.Candle31.Location = New System.Drawing.Point(4, 339)
        Me.Candle31.Name = "Candle31"
        Me.Candle31.Size = New System.Drawing.Size(64, 64)
        Me.Candle31.TabIndex = 31
        Me.Candle31.Tag = "31"
        Me.Candle31.UseVisualStyleBackColor = False
        '
        'Candle32
        '
        Me.Candle32.BackColor = System.Drawing.Color.Black
        Me.Candle32.Location = New System.Drawing.Point(71, 339)
        Me.Candle32.Name = "Candle32"
        Me.Candle32.Size = New System.Drawing.Size(64, 64)
        Me.Candle32.TabIndex = 32
        Me.Candle32.Tag = "32"
        Me.Candle32.UseVisualStyleBackColor = False
        '
        'Candle33
        '
        Me.Candle33.BackColor = System.Drawing.Color.Black
        Me.Candle33.Location = New System.Drawing.Point(138, 339)
        Me.Candle33.Name = "Candle33"
        Me.Candle33.Size = New System.Drawing.Size(64, 64)
        Me.Candle33.TabIndex = 33
        Me.Candle33.Tag = "33"
        Me.Candle33.UseVisualStyleBackColor = False
        '
        'Candle34
        '
        Me.Candle34.BackColor = System.Drawing.Color.Black
        Me.Candle34.Location = New System.Drawing.Point(205, 339)
        Me.Candle34.Name = "Candle34"
        Me.Candle34.Size = New System.Drawing.Size(64, 64)
        Me.Candle34.TabIndex = 34
        Me.Candle34.Tag = "34"
        Me.Candle34.UseVisualStyleBackColor = False
        '
        'Candle35
        '
        Me.Candle35.BackColor = System.Drawing.Color.Black
        Me.Candle35.Location = New System.Drawing.Point(272, 339)
        Me.Candle35.Name = "Candle35"
        Me.Candle35.Size = New System.Drawing.Size(64, 64)
        Me.Candle35.TabIndex = 35
        Me.Candle35.Tag = "35"
        Me.Candle35.UseVisualStyleBackColor = False
        '
        'Candle36
        '
        Me.Candle36.BackColor = System.Drawing.Color.Black
        Me.Candle36.Location = New System.Drawing.Point(339, 339)
        Me.Candle36.Name = "Candle36"
        Me.Candle36.Size = New System.Drawing.Size(64, 64)
        Me.Candle36.TabIndex = 36
        Me.Candle36.Tag = "36"
        Me.Candle36.UseVisualStyleBackColor = False
        '
        'NomJoueur
        '
        Me.NomJoueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomJoueur.ForeColor = System.Drawing.Color.MediumBlue
        Me.NomJoueur.Location = New System.Drawing.Point(8, 8)
        Me.NomJoueur.Name = "NomJoueur"
        Me.NomJoueur.Size = New System.Drawing.Size(280, 24)
        Me.NomJoueur.TabIndex = 0
        Me.NomJoueur.Text = "Nom du Joueur"
        Me.NomJoueur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FaceJoueur
        '
        Me.FaceJoueur.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaceJoueur.Location = New System.Drawing.Point(102, 36)
        Me.FaceJoueur.Name = "FaceJoueur"
        Me.FaceJoueur.Size = New System.Drawing.Size(88, 88)
        Me.FaceJoueur.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceJoueur.TabIndex = 1
        Me.FaceJoueur.TabStop = False
        '
        'LabelOverall
        '
        Me.LabelOverall.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOverall.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelOverall.Location = New System.Drawing.Point(8, 132)
        Me.LabelOverall.Name = "LabelOverall"
        Me.LabelOverall.Size = New System.Drawing.Size(280, 21)
        Me.LabelOverall.TabIndex = 2
        Me.LabelOverall.Text = "Armure Complète"
        Me.LabelOverall.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterOverall
        '
        Me.MeterOverall.BackColor = System.Drawing.Color.Silver
        Me.MeterOverall.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterOverall.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterOverall.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterOverall.BackSegments = False
        Me.MeterOverall.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterOverall.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterOverall.CustomText = Nothing
        Me.MeterOverall.CustomWaitingRender = False
        Me.MeterOverall.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterOverall.FontColor = System.Drawing.Color.White
        Me.MeterOverall.ForegroundImage = Nothing
        Me.MeterOverall.ForeSegments = False
        Me.MeterOverall.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterOverall.GradientStartColor = System.Drawing.Color.Red
        Me.MeterOverall.Location = New System.Drawing.Point(8, 154)
        Me.MeterOverall.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterOverall.Name = "MeterOverall"
        Me.MeterOverall.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterOverall.SegmentWidth = 12
        Me.MeterOverall.Size = New System.Drawing.Size(280, 36)
        Me.MeterOverall.TabIndex = 3
        Me.MeterOverall.ThemesEnabled = False
        Me.MeterOverall.TubeEndColor = System.Drawing.Color.Black
        Me.MeterOverall.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterOverall.WaitingGradientWidth = 400
        '
        'LabelRank
        '
        Me.LabelRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRank.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelRank.Location = New System.Drawing.Point(8, 204)
        Me.LabelRank.Name = "LabelRank"
        Me.LabelRank.Size = New System.Drawing.Size(280, 21)
        Me.LabelRank.TabIndex = 4
        Me.LabelRank.Text = "Classement"
        Me.LabelRank.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'RankName0
        '
        Me.RankName0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankName0.ForeColor = System.Drawing.Color.MediumBlue
        Me.RankName0.Location = New System.Drawing.Point(0, 0)
        Me.RankName0.Name = "RankName0"
        Me.RankName0.Size = New System.Drawing.Size(1, 1)
        Me.RankName0.TabIndex = 5
        Me.RankName0.Text = ""
        Me.RankName0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RankName0.Visible = False
        '
        'RankScor0
        '
        Me.RankScor0.BackColor = System.Drawing.Color.Silver
        Me.RankScor0.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor0.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor0.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor0.BackSegments = False
        Me.RankScor0.BackTubeEndColor = System.Drawing.Color.White
        Me.RankScor0.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.RankScor0.CustomText = Nothing
        Me.RankScor0.CustomWaitingRender = False
        Me.RankScor0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankScor0.FontColor = System.Drawing.Color.White
        Me.RankScor0.ForegroundImage = Nothing
        Me.RankScor0.ForeSegments = False
        Me.RankScor0.GradientEndColor = System.Drawing.Color.Lime
        Me.RankScor0.GradientStartColor = System.Drawing.Color.Red
        Me.RankScor0.Location = New System.Drawing.Point(0, 0)
        Me.RankScor0.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor0.Name = "RankScor0"
        Me.RankScor0.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.RankScor0.SegmentWidth = 12
        Me.RankScor0.Size = New System.Drawing.Size(1, 1)
        Me.RankScor0.TabIndex = 6
        Me.RankScor0.ThemesEnabled = False
        Me.RankScor0.TubeEndColor = System.Drawing.Color.Black
        Me.RankScor0.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.RankScor0.Visible = False
        Me.RankScor0.WaitingGradientWidth = 400
        '
        'RankName1
        '
        Me.RankName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankName1.ForeColor = System.Drawing.Color.MediumBlue
        Me.RankName1.Location = New System.Drawing.Point(8, 230)
        Me.RankName1.Name = "RankName1"
        Me.RankName1.Size = New System.Drawing.Size(130, 24)
        Me.RankName1.TabIndex = 7
        Me.RankName1.Text = ""
        Me.RankName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RankScor1
        '
        Me.RankScor1.BackColor = System.Drawing.Color.Silver
        Me.RankScor1.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor1.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor1.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor1.BackSegments = False
        Me.RankScor1.BackTubeEndColor = System.Drawing.Color.White
        Me.RankScor1.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.RankScor1.CustomText = Nothing
        Me.RankScor1.CustomWaitingRender = False
        Me.RankScor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankScor1.FontColor = System.Drawing.Color.White
        Me.RankScor1.ForegroundImage = Nothing
        Me.RankScor1.ForeSegments = False
        Me.RankScor1.GradientEndColor = System.Drawing.Color.Lime
        Me.RankScor1.GradientStartColor = System.Drawing.Color.Red
        Me.RankScor1.Location = New System.Drawing.Point(144, 230)
        Me.RankScor1.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor1.Name = "RankScor1"
        Me.RankScor1.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.RankScor1.SegmentWidth = 12
        Me.RankScor1.Size = New System.Drawing.Size(144, 24)
        Me.RankScor1.TabIndex = 8
        Me.RankScor1.ThemesEnabled = False
        Me.RankScor1.TubeEndColor = System.Drawing.Color.Black
        Me.RankScor1.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.RankScor1.WaitingGradientWidth = 400
        '
        'RankName2
        '
        Me.RankName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankName2.ForeColor = System.Drawing.Color.MediumBlue
        Me.RankName2.Location = New System.Drawing.Point(8, 272)
        Me.RankName2.Name = "RankName2"
        Me.RankName2.Size = New System.Drawing.Size(130, 24)
        Me.RankName2.TabIndex = 9
        Me.RankName2.Text = ""
        Me.RankName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RankScor2
        '
        Me.RankScor2.BackColor = System.Drawing.Color.Silver
        Me.RankScor2.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor2.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor2.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor2.BackSegments = False
        Me.RankScor2.BackTubeEndColor = System.Drawing.Color.White
        Me.RankScor2.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.RankScor2.CustomText = Nothing
        Me.RankScor2.CustomWaitingRender = False
        Me.RankScor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankScor2.FontColor = System.Drawing.Color.White
        Me.RankScor2.ForegroundImage = Nothing
        Me.RankScor2.ForeSegments = False
        Me.RankScor2.GradientEndColor = System.Drawing.Color.Lime
        Me.RankScor2.GradientStartColor = System.Drawing.Color.Red
        Me.RankScor2.Location = New System.Drawing.Point(144, 272)
        Me.RankScor2.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor2.Name = "RankScor2"
        Me.RankScor2.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.RankScor2.SegmentWidth = 12
        Me.RankScor2.Size = New System.Drawing.Size(144, 24)
        Me.RankScor2.TabIndex = 10
        Me.RankScor2.ThemesEnabled = False
        Me.RankScor2.TubeEndColor = System.Drawing.Color.Black
        Me.RankScor2.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.RankScor2.WaitingGradientWidth = 400
        '
        'RankName3
        '
        Me.RankName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankName3.ForeColor = System.Drawing.Color.MediumBlue
        Me.RankName3.Location = New System.Drawing.Point(8, 314)
        Me.RankName3.Name = "RankName3"
        Me.RankName3.Size = New System.Drawing.Size(130, 24)
        Me.RankName3.TabIndex = 11
        Me.RankName3.Text = ""
        Me.RankName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RankScor3
        '
        Me.RankScor3.BackColor = System.Drawing.Color.Silver
        Me.RankScor3.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor3.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor3.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor3.BackSegments = False
        Me.RankScor3.BackTubeEndColor = System.Drawing.Color.White
        Me.RankScor3.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.RankScor3.CustomText = Nothing
        Me.RankScor3.CustomWaitingRender = False
        Me.RankScor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankScor3.FontColor = System.Drawing.Color.White
        Me.RankScor3.ForegroundImage = Nothing
        Me.RankScor3.ForeSegments = False
        Me.RankScor3.GradientEndColor = System.Drawing.Color.Lime
        Me.RankScor3.GradientStartColor = System.Drawing.Color.Red
        Me.RankScor3.Location = New System.Drawing.Point(144, 314)
        Me.RankScor3.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor3.Name = "RankScor3"
        Me.RankScor3.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.RankScor3.SegmentWidth = 12
        Me.RankScor3.Size = New System.Drawing.Size(144, 24)
        Me.RankScor3.TabIndex = 12
        Me.RankScor3.ThemesEnabled = False
        Me.RankScor3.TubeEndColor = System.Drawing.Color.Black
        Me.RankScor3.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.RankScor3.WaitingGradientWidth = 400
        '
        'RankName4
        '
        Me.RankName4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankName4.ForeColor = System.Drawing.Color.MediumBlue
        Me.RankName4.Location = New System.Drawing.Point(8, 356)
        Me.RankName4.Name = "RankName4"
        Me.RankName4.Size = New System.Drawing.Size(130, 24)
        Me.RankName4.TabIndex = 13
        Me.RankName4.Text = ""
        Me.RankName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RankScor4
        '
        Me.RankScor4.BackColor = System.Drawing.Color.Silver
        Me.RankScor4.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor4.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RankScor4.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor4.BackSegments = False
        Me.RankScor4.BackTubeEndColor = System.Drawing.Color.White
        Me.RankScor4.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.RankScor4.CustomText = Nothing
        Me.RankScor4.CustomWaitingRender = False
        Me.RankScor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankScor4.FontColor = System.Drawing.Color.White
        Me.RankScor4.ForegroundImage = Nothing
        Me.RankScor4.ForeSegments = False
        Me.RankScor4.GradientEndColor = System.Drawing.Color.Lime
        Me.RankScor4.GradientStartColor = System.Drawing.Color.Red
        Me.RankScor4.Location = New System.Drawing.Point(144, 356)
        Me.RankScor4.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.RankScor4.Name = "RankScor4"
        Me.RankScor4.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.RankScor4.SegmentWidth = 12
        Me.RankScor4.Size = New System.Drawing.Size(144, 24)
        Me.RankScor4.TabIndex = 14
        Me.RankScor4.ThemesEnabled = False
        Me.RankScor4.TubeEndColor = System.Drawing.Color.Black
        Me.RankScor4.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.RankScor4.WaitingGradientWidth = 400
        '
        'PanelCandle
        '
        Me.PanelCandle.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelCandle.Controls.Add(Me.Candle00)
        Me.PanelCandle.Controls.Add(Me.Candle01)
        Me.PanelCandle.Controls.Add(Me.Candle02)
        Me.PanelCandle.Controls.Add(Me.Candle03)
        Me.PanelCandle.Controls.Add(Me.Candle04)
        Me.PanelCandle.Controls.Add(Me.Candle05)
        Me.PanelCandle.Controls.Add(Me.Candle06)
        Me.PanelCandle.Controls.Add(Me.Candle07)
        Me.PanelCandle.Controls.Add(Me.Candle08)
        Me.PanelCandle.Controls.Add(Me.Candle09)
        Me.PanelCandle.Controls.Add(Me.Candle10)
        Me.PanelCandle.Controls.Add(Me.Candle11)
        Me.PanelCandle.Controls.Add(Me.Candle12)
        Me.PanelCandle.Controls.Add(Me.Candle13)
        Me.PanelCandle.Controls.Add(Me.Candle14)
        Me.PanelCandle.Controls.Add(Me.Candle15)
        Me.PanelCandle.Controls.Add(Me.Candle16)
        Me.PanelCandle.Controls.Add(Me.Candle17)
        Me.PanelCandle.Controls.Add(Me.Candle18)
        Me.PanelCandle.Controls.Add(Me.Candle19)
        Me.PanelCandle.Controls.Add(Me.Candle20)
        Me.PanelCandle.Controls.Add(Me.Candle21)
        Me.PanelCandle.Controls.Add(Me.Candle22)
        Me.PanelCandle.Controls.Add(Me.Candle23)
        Me.PanelCandle.Controls.Add(Me.Candle24)
        Me.PanelCandle.Controls.Add(Me.Candle25)
        Me.PanelCandle.Controls.Add(Me.Candle26)
        Me.PanelCandle.Controls.Add(Me.Candle27)
        Me.PanelCandle.Controls.Add(Me.Candle28)
        Me.PanelCandle.Controls.Add(Me.Candle29)
        Me.PanelCandle.Controls.Add(Me.Candle30)
        Me.PanelCandle.Controls.Add(Me.Candle31)
        Me.PanelCandle.Controls.Add(Me.Candle32)
        Me.PanelCandle.Controls.Add(Me.Candle33)
        Me.PanelCandle.Controls.Add(Me.Candle34)
        Me.PanelCandle.Controls.Add(Me.Candle35)
        Me.PanelCandle.Controls.Add(Me.Candle36)
        Me.PanelCandle.Location = New System.Drawing.Point(312, 36)
        Me.PanelCandle.Name = "PanelCandle"
        Me.PanelCandle.Size = New System.Drawing.Size(412, 412)
        Me.PanelCandle.TabIndex = 3
        '
        'PanelPlayer
        '
        Me.PanelPlayer.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelPlayer.Controls.Add(Me.NomJoueur)
        Me.PanelPlayer.Controls.Add(Me.FaceJoueur)
        Me.PanelPlayer.Controls.Add(Me.LabelOverall)
        Me.PanelPlayer.Controls.Add(Me.MeterOverall)
        Me.PanelPlayer.Controls.Add(Me.LabelRank)
        Me.PanelPlayer.Controls.Add(Me.RankName0)
        Me.PanelPlayer.Controls.Add(Me.RankScor0)
        Me.PanelPlayer.Controls.Add(Me.RankName1)
        Me.PanelPlayer.Controls.Add(Me.RankScor1)
        Me.PanelPlayer.Controls.Add(Me.RankName2)
        Me.PanelPlayer.Controls.Add(Me.RankScor2)
        Me.PanelPlayer.Controls.Add(Me.RankName3)
        Me.PanelPlayer.Controls.Add(Me.RankScor3)
        Me.PanelPlayer.Controls.Add(Me.RankName4)
        Me.PanelPlayer.Controls.Add(Me.RankScor4)
        Me.PanelPlayer.Location = New System.Drawing.Point(8, 36)
        Me.PanelPlayer.Name = "PanelPlayer"
        Me.PanelPlayer.Size = New System.Drawing.Size(296, 412)
        Me.PanelPlayer.TabIndex = 2
        '
        'PicHelmet
        '
        Me.PicHelmet.Image = My.Resources.Resources.Mi_Casque
        Me.PicHelmet.Location = New System.Drawing.Point(6, 6)
        Me.PicHelmet.Name = "PicHelmet"
        Me.PicHelmet.Size = New System.Drawing.Size(52, 52)
        Me.PicHelmet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHelmet.TabIndex = 0
        Me.PicHelmet.TabStop = False
        '
        'LabelHelmet
        '
        Me.LabelHelmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHelmet.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelHelmet.Location = New System.Drawing.Point(64, 6)
        Me.LabelHelmet.Name = "LabelHelmet"
        Me.LabelHelmet.Size = New System.Drawing.Size(186, 21)
        Me.LabelHelmet.TabIndex = 1
        Me.LabelHelmet.Text = "Casque du Salut"
        Me.LabelHelmet.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterHelmet
        '
        Me.MeterHelmet.BackColor = System.Drawing.Color.Silver
        Me.MeterHelmet.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterHelmet.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterHelmet.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterHelmet.BackSegments = False
        Me.MeterHelmet.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterHelmet.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterHelmet.CustomText = Nothing
        Me.MeterHelmet.CustomWaitingRender = False
        Me.MeterHelmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterHelmet.FontColor = System.Drawing.Color.White
        Me.MeterHelmet.ForegroundImage = Nothing
        Me.MeterHelmet.ForeSegments = False
        Me.MeterHelmet.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterHelmet.GradientStartColor = System.Drawing.Color.Red
        Me.MeterHelmet.Location = New System.Drawing.Point(64, 30)
        Me.MeterHelmet.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterHelmet.Name = "MeterHelmet"
        Me.MeterHelmet.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterHelmet.SegmentWidth = 12
        Me.MeterHelmet.Size = New System.Drawing.Size(186, 26)
        Me.MeterHelmet.TabIndex = 2
        Me.MeterHelmet.Tag = "1"
        Me.MeterHelmet.ThemesEnabled = False
        Me.MeterHelmet.TubeEndColor = System.Drawing.Color.Black
        Me.MeterHelmet.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterHelmet.WaitingGradientWidth = 400
        '
        'PanelHelmet
        '
        Me.PanelHelmet.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelHelmet.Controls.Add(Me.PicHelmet)
        Me.PanelHelmet.Controls.Add(Me.LabelHelmet)
        Me.PanelHelmet.Controls.Add(Me.MeterHelmet)
        Me.PanelHelmet.Location = New System.Drawing.Point(736, 36)
        Me.PanelHelmet.Name = "PanelHelmet"
        Me.PanelHelmet.Size = New System.Drawing.Size(256, 64)
        Me.PanelHelmet.TabIndex = 4
        '
        'PicBreast
        '
        Me.PicBreast.Image = My.Resources.Resources.Mi_Cuirasse
        Me.PicBreast.Location = New System.Drawing.Point(6, 6)
        Me.PicBreast.Name = "PicBreast"
        Me.PicBreast.Size = New System.Drawing.Size(52, 52)
        Me.PicBreast.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBreast.TabIndex = 0
        Me.PicBreast.TabStop = False
        '
        'LabelBreast
        '
        Me.LabelBreast.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBreast.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBreast.Location = New System.Drawing.Point(64, 6)
        Me.LabelBreast.Name = "LabelBreast"
        Me.LabelBreast.Size = New System.Drawing.Size(186, 21)
        Me.LabelBreast.TabIndex = 1
        Me.LabelBreast.Text = "Cuirasse de la Justice"
        Me.LabelBreast.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterBreast
        '
        Me.MeterBreast.BackColor = System.Drawing.Color.Silver
        Me.MeterBreast.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterBreast.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterBreast.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterBreast.BackSegments = False
        Me.MeterBreast.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterBreast.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterBreast.CustomText = Nothing
        Me.MeterBreast.CustomWaitingRender = False
        Me.MeterBreast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterBreast.FontColor = System.Drawing.Color.White
        Me.MeterBreast.ForegroundImage = Nothing
        Me.MeterBreast.ForeSegments = False
        Me.MeterBreast.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterBreast.GradientStartColor = System.Drawing.Color.Red
        Me.MeterBreast.Location = New System.Drawing.Point(64, 30)
        Me.MeterBreast.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterBreast.Name = "MeterBreast"
        Me.MeterBreast.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterBreast.SegmentWidth = 12
        Me.MeterBreast.Size = New System.Drawing.Size(186, 26)
        Me.MeterBreast.TabIndex = 2
        Me.MeterBreast.Tag = "2"
        Me.MeterBreast.ThemesEnabled = False
        Me.MeterBreast.TubeEndColor = System.Drawing.Color.Black
        Me.MeterBreast.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterBreast.WaitingGradientWidth = 400
        '
        'PanelBreast
        '
        Me.PanelBreast.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelBreast.Controls.Add(Me.PicBreast)
        Me.PanelBreast.Controls.Add(Me.LabelBreast)
        Me.PanelBreast.Controls.Add(Me.MeterBreast)
        Me.PanelBreast.Location = New System.Drawing.Point(736, 106)
        Me.PanelBreast.Name = "PanelBreast"
        Me.PanelBreast.Size = New System.Drawing.Size(256, 64)
        Me.PanelBreast.TabIndex = 5
        '
        'PicBelt
        '
        Me.PicBelt.Image = My.Resources.Resources.Mi_Ceinture
        Me.PicBelt.Location = New System.Drawing.Point(6, 6)
        Me.PicBelt.Name = "PicBelt"
        Me.PicBelt.Size = New System.Drawing.Size(52, 52)
        Me.PicBelt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBelt.TabIndex = 0
        Me.PicBelt.TabStop = False
        '
        'LabelBelt
        '
        Me.LabelBelt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBelt.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelBelt.Location = New System.Drawing.Point(64, 6)
        Me.LabelBelt.Name = "LabelBelt"
        Me.LabelBelt.Size = New System.Drawing.Size(186, 21)
        Me.LabelBelt.TabIndex = 1
        Me.LabelBelt.Text = "Ceinture de la Vérité"
        Me.LabelBelt.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterBelt
        '
        Me.MeterBelt.BackColor = System.Drawing.Color.Silver
        Me.MeterBelt.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterBelt.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterBelt.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterBelt.BackSegments = False
        Me.MeterBelt.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterBelt.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterBelt.CustomText = Nothing
        Me.MeterBelt.CustomWaitingRender = False
        Me.MeterBelt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterBelt.FontColor = System.Drawing.Color.White
        Me.MeterBelt.ForegroundImage = Nothing
        Me.MeterBelt.ForeSegments = False
        Me.MeterBelt.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterBelt.GradientStartColor = System.Drawing.Color.Red
        Me.MeterBelt.Location = New System.Drawing.Point(64, 30)
        Me.MeterBelt.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterBelt.Name = "MeterBelt"
        Me.MeterBelt.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterBelt.SegmentWidth = 12
        Me.MeterBelt.Size = New System.Drawing.Size(186, 26)
        Me.MeterBelt.TabIndex = 2
        Me.MeterBelt.Tag = "3"
        Me.MeterBelt.ThemesEnabled = False
        Me.MeterBelt.TubeEndColor = System.Drawing.Color.Black
        Me.MeterBelt.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterBelt.WaitingGradientWidth = 400
        '
        'PanelBelt
        '
        Me.PanelBelt.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelBelt.Controls.Add(Me.PicBelt)
        Me.PanelBelt.Controls.Add(Me.LabelBelt)
        Me.PanelBelt.Controls.Add(Me.MeterBelt)
        Me.PanelBelt.Location = New System.Drawing.Point(736, 176)
        Me.PanelBelt.Name = "PanelBelt"
        Me.PanelBelt.Size = New System.Drawing.Size(256, 64)
        Me.PanelBelt.TabIndex = 6
        '
        'PicSword
        '
        Me.PicSword.Image = My.Resources.Resources.Mi_Epee
        Me.PicSword.Location = New System.Drawing.Point(6, 6)
        Me.PicSword.Name = "PicSword"
        Me.PicSword.Size = New System.Drawing.Size(52, 52)
        Me.PicSword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSword.TabIndex = 0
        Me.PicSword.TabStop = False
        '
        'LabelSword
        '
        Me.LabelSword.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSword.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelSword.Location = New System.Drawing.Point(64, 6)
        Me.LabelSword.Name = "LabelSword"
        Me.LabelSword.Size = New System.Drawing.Size(186, 21)
        Me.LabelSword.TabIndex = 1
        Me.LabelSword.Text = "Épée de l'Esprit"
        Me.LabelSword.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterSword
        '
        Me.MeterSword.BackColor = System.Drawing.Color.Silver
        Me.MeterSword.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterSword.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterSword.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterSword.BackSegments = False
        Me.MeterSword.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterSword.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterSword.CustomText = Nothing
        Me.MeterSword.CustomWaitingRender = False
        Me.MeterSword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterSword.FontColor = System.Drawing.Color.White
        Me.MeterSword.ForegroundImage = Nothing
        Me.MeterSword.ForeSegments = False
        Me.MeterSword.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterSword.GradientStartColor = System.Drawing.Color.Red
        Me.MeterSword.Location = New System.Drawing.Point(64, 30)
        Me.MeterSword.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterSword.Name = "MeterSword"
        Me.MeterSword.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterSword.SegmentWidth = 12
        Me.MeterSword.Size = New System.Drawing.Size(186, 26)
        Me.MeterSword.TabIndex = 2
        Me.MeterSword.Tag = "4"
        Me.MeterSword.ThemesEnabled = False
        Me.MeterSword.TubeEndColor = System.Drawing.Color.Black
        Me.MeterSword.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterSword.WaitingGradientWidth = 400
        '
        'PanelSword
        '
        Me.PanelSword.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelSword.Controls.Add(Me.PicSword)
        Me.PanelSword.Controls.Add(Me.LabelSword)
        Me.PanelSword.Controls.Add(Me.MeterSword)
        Me.PanelSword.Location = New System.Drawing.Point(736, 246)
        Me.PanelSword.Name = "PanelSword"
        Me.PanelSword.Size = New System.Drawing.Size(256, 64)
        Me.PanelSword.TabIndex = 7
        '
        'PicShield
        '
        Me.PicShield.Image = My.Resources.Resources.Mi_Bouclier
        Me.PicShield.Location = New System.Drawing.Point(6, 6)
        Me.PicShield.Name = "PicShield"
        Me.PicShield.Size = New System.Drawing.Size(52, 52)
        Me.PicShield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicShield.TabIndex = 0
        Me.PicShield.TabStop = False
        '
        'LabelShield
        '
        Me.LabelShield.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShield.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelShield.Location = New System.Drawing.Point(64, 6)
        Me.LabelShield.Name = "LabelShield"
        Me.LabelShield.Size = New System.Drawing.Size(186, 21)
        Me.LabelShield.TabIndex = 1
        Me.LabelShield.Text = "Bouclier de la Foi"
        Me.LabelShield.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterShield
        '
        Me.MeterShield.BackColor = System.Drawing.Color.Silver
        Me.MeterShield.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterShield.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterShield.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterShield.BackSegments = False
        Me.MeterShield.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterShield.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterShield.CustomText = Nothing
        Me.MeterShield.CustomWaitingRender = False
        Me.MeterShield.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterShield.FontColor = System.Drawing.Color.White
        Me.MeterShield.ForegroundImage = Nothing
        Me.MeterShield.ForeSegments = False
        Me.MeterShield.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterShield.GradientStartColor = System.Drawing.Color.Red
        Me.MeterShield.Location = New System.Drawing.Point(64, 30)
        Me.MeterShield.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterShield.Name = "MeterShield"
        Me.MeterShield.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterShield.SegmentWidth = 12
        Me.MeterShield.Size = New System.Drawing.Size(186, 26)
        Me.MeterShield.TabIndex = 2
        Me.MeterShield.Tag = "5"
        Me.MeterShield.ThemesEnabled = False
        Me.MeterShield.TubeEndColor = System.Drawing.Color.Black
        Me.MeterShield.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterShield.WaitingGradientWidth = 400
        '
        'PanelShield
        '
        Me.PanelShield.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelShield.Controls.Add(Me.PicShield)
        Me.PanelShield.Controls.Add(Me.LabelShield)
        Me.PanelShield.Controls.Add(Me.MeterShield)
        Me.PanelShield.Location = New System.Drawing.Point(736, 316)
        Me.PanelShield.Name = "PanelShield"
        Me.PanelShield.Size = New System.Drawing.Size(256, 64)
        Me.PanelShield.TabIndex = 8
        '
        'PicShoes
        '
        Me.PicShoes.Image = My.Resources.Resources.Mi_Chaussure
        Me.PicShoes.Location = New System.Drawing.Point(6, 6)
        Me.PicShoes.Name = "PicShoes"
        Me.PicShoes.Size = New System.Drawing.Size(52, 52)
        Me.PicShoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicShoes.TabIndex = 0
        Me.PicShoes.TabStop = False
        '
        'LabelShoes
        '
        Me.LabelShoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShoes.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelShoes.Location = New System.Drawing.Point(64, 6)
        Me.LabelShoes.Name = "LabelShoes"
        Me.LabelShoes.Size = New System.Drawing.Size(186, 21)
        Me.LabelShoes.TabIndex = 1
        Me.LabelShoes.Text = "Chaussures de la Paix"
        Me.LabelShoes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'MeterShoes
        '
        Me.MeterShoes.BackColor = System.Drawing.Color.Silver
        Me.MeterShoes.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterShoes.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.MeterShoes.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterShoes.BackSegments = False
        Me.MeterShoes.BackTubeEndColor = System.Drawing.Color.White
        Me.MeterShoes.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.MeterShoes.CustomText = Nothing
        Me.MeterShoes.CustomWaitingRender = False
        Me.MeterShoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterShoes.FontColor = System.Drawing.Color.White
        Me.MeterShoes.ForegroundImage = Nothing
        Me.MeterShoes.ForeSegments = False
        Me.MeterShoes.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterShoes.GradientStartColor = System.Drawing.Color.Red
        Me.MeterShoes.Location = New System.Drawing.Point(64, 30)
        Me.MeterShoes.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterShoes.Name = "MeterShoes"
        Me.MeterShoes.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterShoes.SegmentWidth = 12
        Me.MeterShoes.Size = New System.Drawing.Size(186, 26)
        Me.MeterShoes.TabIndex = 2
        Me.MeterShoes.Tag = "6"
        Me.MeterShoes.ThemesEnabled = False
        Me.MeterShoes.TubeEndColor = System.Drawing.Color.Black
        Me.MeterShoes.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterShoes.WaitingGradientWidth = 400
        '
        'PanelShoes
        '
        Me.PanelShoes.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.PanelShoes.Controls.Add(Me.PicShoes)
        Me.PanelShoes.Controls.Add(Me.LabelShoes)
        Me.PanelShoes.Controls.Add(Me.MeterShoes)
        Me.PanelShoes.Location = New System.Drawing.Point(736, 386)
        Me.PanelShoes.Name = "PanelShoes"
        Me.PanelShoes.Size = New System.Drawing.Size(256, 64)
        Me.PanelShoes.TabIndex = 9
        '
        'TimerOrdi
        '
        Me.TimerOrdi.Enabled = True
        Me.TimerOrdi.Interval = 500
        '
        'Quete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1000, 500)
        Me.Controls.Add(Me.PanelShoes)
        Me.Controls.Add(Me.PanelShield)
        Me.Controls.Add(Me.PanelSword)
        Me.Controls.Add(Me.PanelBelt)
        Me.Controls.Add(Me.PanelBreast)
        Me.Controls.Add(Me.PanelHelmet)
        Me.Controls.Add(Me.PanelPlayer)
        Me.Controls.Add(Me.PanelCandle)
        Me.Controls.Add(Me.DebuterPartie)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Quete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "La Quête de l'Armure de Dieu"
        CType(Me.PanelShoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterShoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelSword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterSword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelBreast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterBreast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBreast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelHelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterHelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelCandle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankScor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankScor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankScor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankScor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RankScor0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeterOverall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelShoes.ResumeLayout(False)
        Me.PanelShield.ResumeLayout(False)
        Me.PanelSword.ResumeLayout(False)
        Me.PanelBelt.ResumeLayout(False)
        Me.PanelBreast.ResumeLayout(False)
        Me.PanelHelmet.ResumeLayout(False)
        Me.PanelPlayer.ResumeLayout(False)
        Me.PanelCandle.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PartieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DébuterUnePartieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminerUnePartieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArmureDeDieuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CasqueDuSalutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuirasseDeLaJusticeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CeintureDeLaVéritéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÉpéeDeLEspritToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BouclierDeLaFoiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChaussuresDeLaPaixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DebuterPartie As System.Windows.Forms.Button
    Friend WithEvents Candle00 As System.Windows.Forms.Button
    Friend WithEvents Candle01 As System.Windows.Forms.Button
    Friend WithEvents Candle02 As System.Windows.Forms.Button
    Friend WithEvents Candle03 As System.Windows.Forms.Button
    Friend WithEvents Candle04 As System.Windows.Forms.Button
    Friend WithEvents Candle05 As System.Windows.Forms.Button
    Friend WithEvents Candle06 As System.Windows.Forms.Button
    Friend WithEvents Candle07 As System.Windows.Forms.Button
    Friend WithEvents Candle08 As System.Windows.Forms.Button
    Friend WithEvents Candle09 As System.Windows.Forms.Button
    Friend WithEvents Candle10 As System.Windows.Forms.Button
    Friend WithEvents Candle11 As System.Windows.Forms.Button
    Friend WithEvents Candle12 As System.Windows.Forms.Button
    Friend WithEvents Candle13 As System.Windows.Forms.Button
    Friend WithEvents Candle14 As System.Windows.Forms.Button
    Friend WithEvents Candle15 As System.Windows.Forms.Button
    Friend WithEvents Candle16 As System.Windows.Forms.Button
    Friend WithEvents Candle17 As System.Windows.Forms.Button
    Friend WithEvents Candle18 As System.Windows.Forms.Button
    Friend WithEvents Candle19 As System.Windows.Forms.Button
    Friend WithEvents Candle20 As System.Windows.Forms.Button
    Friend WithEvents Candle21 As System.Windows.Forms.Button
    Friend WithEvents Candle22 As System.Windows.Forms.Button
    Friend WithEvents Candle23 As System.Windows.Forms.Button
    Friend WithEvents Candle24 As System.Windows.Forms.Button
    Friend WithEvents Candle25 As System.Windows.Forms.Button
    Friend WithEvents Candle26 As System.Windows.Forms.Button
    Friend WithEvents Candle27 As System.Windows.Forms.Button
    Friend WithEvents Candle28 As System.Windows.Forms.Button
    Friend WithEvents Candle29 As System.Windows.Forms.Button
    Friend WithEvents Candle30 As System.Windows.Forms.Button
    Friend WithEvents Candle31 As System.Windows.Forms.Button
    Friend WithEvents Candle32 As System.Windows.Forms.Button
    Friend WithEvents Candle33 As System.Windows.Forms.Button
    Friend WithEvents Candle34 As System.Windows.Forms.Button
    Friend WithEvents Candle35 As System.Windows.Forms.Button
    Friend WithEvents Candle36 As System.Windows.Forms.Button
    Friend WithEvents NomJoueur As System.Windows.Forms.Label
    Friend WithEvents FaceJoueur As System.Windows.Forms.PictureBox
    Friend WithEvents LabelOverall As System.Windows.Forms.Label
    Friend WithEvents MeterOverall As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents LabelRank As System.Windows.Forms.Label
    Friend WithEvents RankName0 As System.Windows.Forms.Label
    Friend WithEvents RankScor0 As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents RankName1 As System.Windows.Forms.Label
    Friend WithEvents RankScor1 As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents RankName2 As System.Windows.Forms.Label
    Friend WithEvents RankScor2 As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents RankName3 As System.Windows.Forms.Label
    Friend WithEvents RankScor3 As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents RankName4 As System.Windows.Forms.Label
    Friend WithEvents RankScor4 As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelCandle As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PanelPlayer As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicHelmet As System.Windows.Forms.PictureBox
    Friend WithEvents LabelHelmet As System.Windows.Forms.Label
    Friend WithEvents MeterHelmet As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelHelmet As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicBreast As System.Windows.Forms.PictureBox
    Friend WithEvents LabelBreast As System.Windows.Forms.Label
    Friend WithEvents MeterBreast As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelBreast As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicBelt As System.Windows.Forms.PictureBox
    Friend WithEvents LabelBelt As System.Windows.Forms.Label
    Friend WithEvents MeterBelt As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelBelt As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicSword As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSword As System.Windows.Forms.Label
    Friend WithEvents MeterSword As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelSword As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicShield As System.Windows.Forms.PictureBox
    Friend WithEvents LabelShield As System.Windows.Forms.Label
    Friend WithEvents MeterShield As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelShield As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents PicShoes As System.Windows.Forms.PictureBox
    Friend WithEvents LabelShoes As System.Windows.Forms.Label
    Friend WithEvents MeterShoes As Syncfusion.Windows.Forms.Tools.ProgressBarAdv
    Friend WithEvents PanelShoes As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents TimerOrdi As System.Windows.Forms.Timer
End Class
