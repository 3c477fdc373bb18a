<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Joueurs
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Joueurs))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.LayerPerc1 = New System.Windows.Forms.Label()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.NoLayer1 = New System.Windows.Forms.HScrollBar()
    Me.Laye1 = New System.Windows.Forms.TextBox()
    Me.PictureBox3 = New System.Windows.Forms.PictureBox()
    Me.NoAng1 = New System.Windows.Forms.HScrollBar()
    Me.Ang1 = New System.Windows.Forms.TextBox()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.OptForce1 = New System.Windows.Forms.ComboBox()
    Me.OptCompu1 = New System.Windows.Forms.RadioButton()
    Me.OptHuman1 = New System.Windows.Forms.RadioButton()
    Me.Categories1 = New System.Windows.Forms.Button()
    Me.Nom1 = New System.Windows.Forms.TextBox()
    Me.Text1 = New System.Windows.Forms.TextBox()
    Me.Faceno1 = New System.Windows.Forms.VScrollBar()
    Me.Face1 = New System.Windows.Forms.PictureBox()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.LayerPerc2 = New System.Windows.Forms.Label()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.NoLayer2 = New System.Windows.Forms.HScrollBar()
    Me.Laye2 = New System.Windows.Forms.TextBox()
    Me.PictureBox4 = New System.Windows.Forms.PictureBox()
    Me.NoAng2 = New System.Windows.Forms.HScrollBar()
    Me.Ang2 = New System.Windows.Forms.TextBox()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.PictureBox6 = New System.Windows.Forms.PictureBox()
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.OptForce2 = New System.Windows.Forms.ComboBox()
    Me.OptCompu2 = New System.Windows.Forms.RadioButton()
    Me.OptHuman2 = New System.Windows.Forms.RadioButton()
    Me.Categories2 = New System.Windows.Forms.Button()
    Me.Nom2 = New System.Windows.Forms.TextBox()
    Me.TextBox6 = New System.Windows.Forms.TextBox()
    Me.Faceno2 = New System.Windows.Forms.VScrollBar()
    Me.Face2 = New System.Windows.Forms.PictureBox()
    Me.GroupBox5 = New System.Windows.Forms.GroupBox()
    Me.LayerPerc3 = New System.Windows.Forms.Label()
    Me.TextBox7 = New System.Windows.Forms.TextBox()
    Me.NoLayer3 = New System.Windows.Forms.HScrollBar()
    Me.Laye3 = New System.Windows.Forms.TextBox()
    Me.PictureBox8 = New System.Windows.Forms.PictureBox()
    Me.NoAng3 = New System.Windows.Forms.HScrollBar()
    Me.Ang3 = New System.Windows.Forms.TextBox()
    Me.PictureBox9 = New System.Windows.Forms.PictureBox()
    Me.PictureBox10 = New System.Windows.Forms.PictureBox()
    Me.GroupBox6 = New System.Windows.Forms.GroupBox()
    Me.OptForce3 = New System.Windows.Forms.ComboBox()
    Me.OptCompu3 = New System.Windows.Forms.RadioButton()
    Me.OptHuman3 = New System.Windows.Forms.RadioButton()
    Me.Categories3 = New System.Windows.Forms.Button()
    Me.Nom3 = New System.Windows.Forms.TextBox()
    Me.TextBox11 = New System.Windows.Forms.TextBox()
    Me.Faceno3 = New System.Windows.Forms.VScrollBar()
    Me.Face3 = New System.Windows.Forms.PictureBox()
    Me.GroupBox7 = New System.Windows.Forms.GroupBox()
    Me.LayerPerc4 = New System.Windows.Forms.Label()
    Me.TextBox12 = New System.Windows.Forms.TextBox()
    Me.NoLayer4 = New System.Windows.Forms.HScrollBar()
    Me.Laye4 = New System.Windows.Forms.TextBox()
    Me.PictureBox12 = New System.Windows.Forms.PictureBox()
    Me.NoAng4 = New System.Windows.Forms.HScrollBar()
    Me.Ang4 = New System.Windows.Forms.TextBox()
    Me.PictureBox13 = New System.Windows.Forms.PictureBox()
    Me.PictureBox14 = New System.Windows.Forms.PictureBox()
    Me.GroupBox8 = New System.Windows.Forms.GroupBox()
    Me.OptForce4 = New System.Windows.Forms.ComboBox()
    Me.OptCompu4 = New System.Windows.Forms.RadioButton()
    Me.OptHuman4 = New System.Windows.Forms.RadioButton()
    Me.Categories4 = New System.Windows.Forms.Button()
    Me.Nom4 = New System.Windows.Forms.TextBox()
    Me.TextBox16 = New System.Windows.Forms.TextBox()
    Me.Faceno4 = New System.Windows.Forms.VScrollBar()
    Me.Face4 = New System.Windows.Forms.PictureBox()
    Me.Faceno0 = New System.Windows.Forms.VScrollBar()
    Me.Nom0 = New System.Windows.Forms.TextBox()
    Me.Categories0 = New System.Windows.Forms.Button()
    Me.Ang0 = New System.Windows.Forms.TextBox()
    Me.NoAng0 = New System.Windows.Forms.HScrollBar()
    Me.Laye0 = New System.Windows.Forms.TextBox()
    Me.NoLayer0 = New System.Windows.Forms.HScrollBar()
    Me.LayerPerc0 = New System.Windows.Forms.Label()
    Me.OptHuman0 = New System.Windows.Forms.RadioButton()
    Me.OptCompu0 = New System.Windows.Forms.RadioButton()
    Me.OptForce0 = New System.Windows.Forms.ComboBox()
    Me.QuitGame = New System.Windows.Forms.Button()
    Me.HelpPlay = New System.Windows.Forms.Button()
    Me.ActiveCards = New System.Windows.Forms.Button()
    Me.Face0 = New System.Windows.Forms.PictureBox()
    Me.Starting = New System.Windows.Forms.Button()
    Me.GroupBox1.SuspendLayout()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    CType(Me.Face1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox3.SuspendLayout()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox4.SuspendLayout()
    CType(Me.Face2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox5.SuspendLayout()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox6.SuspendLayout()
    CType(Me.Face3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox7.SuspendLayout()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox8.SuspendLayout()
    CType(Me.Face4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Face0, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.Color.Silver
    Me.GroupBox1.Controls.Add(Me.LayerPerc1)
    Me.GroupBox1.Controls.Add(Me.TextBox1)
    Me.GroupBox1.Controls.Add(Me.NoLayer1)
    Me.GroupBox1.Controls.Add(Me.Laye1)
    Me.GroupBox1.Controls.Add(Me.PictureBox3)
    Me.GroupBox1.Controls.Add(Me.NoAng1)
    Me.GroupBox1.Controls.Add(Me.Ang1)
    Me.GroupBox1.Controls.Add(Me.PictureBox2)
    Me.GroupBox1.Controls.Add(Me.PictureBox1)
    Me.GroupBox1.Controls.Add(Me.GroupBox2)
    Me.GroupBox1.Controls.Add(Me.Categories1)
    Me.GroupBox1.Controls.Add(Me.Nom1)
    Me.GroupBox1.Controls.Add(Me.Text1)
    Me.GroupBox1.Controls.Add(Me.Faceno1)
    Me.GroupBox1.Controls.Add(Me.Face1)
    Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
    Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(773, 128)
    Me.GroupBox1.TabIndex = 0
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Joueur 1"
    '
    'LayerPerc1
    '
    Me.LayerPerc1.AutoSize = True
    Me.LayerPerc1.BackColor = System.Drawing.Color.MediumBlue
    Me.LayerPerc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LayerPerc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LayerPerc1.ForeColor = System.Drawing.Color.White
    Me.LayerPerc1.Location = New System.Drawing.Point(525, 72)
    Me.LayerPerc1.MaximumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc1.MinimumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc1.Name = "LayerPerc1"
    Me.LayerPerc1.Size = New System.Drawing.Size(74, 45)
    Me.LayerPerc1.TabIndex = 24
    Me.LayerPerc1.Tag = "1"
    Me.LayerPerc1.Text = "90%"
    Me.LayerPerc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox1
    '
    Me.TextBox1.AcceptsReturn = True
    Me.TextBox1.BackColor = System.Drawing.Color.Maroon
    Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox1.ForeColor = System.Drawing.Color.White
    Me.TextBox1.Location = New System.Drawing.Point(448, 72)
    Me.TextBox1.Multiline = True
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.ReadOnly = True
    Me.TextBox1.Size = New System.Drawing.Size(76, 45)
    Me.TextBox1.TabIndex = 22
    Me.TextBox1.TabStop = False
    Me.TextBox1.Text = "1 Couche" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vaut :"
    Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'NoLayer1
    '
    Me.NoLayer1.LargeChange = 1
    Me.NoLayer1.Location = New System.Drawing.Point(342, 101)
    Me.NoLayer1.Maximum = 20
    Me.NoLayer1.Minimum = 1
    Me.NoLayer1.Name = "NoLayer1"
    Me.NoLayer1.Size = New System.Drawing.Size(100, 16)
    Me.NoLayer1.TabIndex = 21
    Me.NoLayer1.Tag = "1"
    Me.NoLayer1.Value = 1
    '
    'Laye1
    '
    Me.Laye1.AcceptsReturn = True
    Me.Laye1.BackColor = System.Drawing.Color.Maroon
    Me.Laye1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Laye1.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Laye1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Laye1.ForeColor = System.Drawing.Color.White
    Me.Laye1.Location = New System.Drawing.Point(342, 72)
    Me.Laye1.Name = "Laye1"
    Me.Laye1.ReadOnly = True
    Me.Laye1.Size = New System.Drawing.Size(100, 26)
    Me.Laye1.TabIndex = 20
    Me.Laye1.TabStop = False
    Me.Laye1.Tag = "1"
    Me.Laye1.Text = "10 Couches"
    Me.Laye1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox3
    '
    Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox3.Image = My.Resources.Resources.BrickMini
    Me.PictureBox3.Location = New System.Drawing.Point(287, 72)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox3.TabIndex = 19
    Me.PictureBox3.TabStop = False
    '
    'NoAng1
    '
    Me.NoAng1.LargeChange = 1
    Me.NoAng1.Location = New System.Drawing.Point(185, 101)
    Me.NoAng1.Maximum = 20
    Me.NoAng1.Name = "NoAng1"
    Me.NoAng1.Size = New System.Drawing.Size(95, 16)
    Me.NoAng1.TabIndex = 18
    Me.NoAng1.Tag = "1"
    '
    'Ang1
    '
    Me.Ang1.AcceptsReturn = True
    Me.Ang1.BackColor = System.Drawing.Color.Maroon
    Me.Ang1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ang1.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Ang1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ang1.ForeColor = System.Drawing.Color.White
    Me.Ang1.Location = New System.Drawing.Point(185, 73)
    Me.Ang1.Name = "Ang1"
    Me.Ang1.ReadOnly = True
    Me.Ang1.Size = New System.Drawing.Size(95, 26)
    Me.Ang1.TabIndex = 17
    Me.Ang1.TabStop = False
    Me.Ang1.Tag = "1"
    Me.Ang1.Text = "20 Anges"
    Me.Ang1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox2
    '
    Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox2.Image = My.Resources.Resources.AngelWhiteMini
    Me.PictureBox2.Location = New System.Drawing.Point(130, 73)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox2.TabIndex = 16
    Me.PictureBox2.TabStop = False
    '
    'PictureBox1
    '
    Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PictureBox1.Location = New System.Drawing.Point(130, 59)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(469, 8)
    Me.PictureBox1.TabIndex = 15
    Me.PictureBox1.TabStop = False
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.OptForce1)
    Me.GroupBox2.Controls.Add(Me.OptCompu1)
    Me.GroupBox2.Controls.Add(Me.OptHuman1)
    Me.GroupBox2.Location = New System.Drawing.Point(607, 0)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(165, 128)
    Me.GroupBox2.TabIndex = 14
    Me.GroupBox2.TabStop = False
    '
    'OptForce1
    '
    Me.OptForce1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptForce1.FormattingEnabled = True
    Me.OptForce1.Items.AddRange(New Object() {"Débutant", "Très Facile", "Facile", "Normal", "Difficile", "Expert", "Champion"})
    Me.OptForce1.Location = New System.Drawing.Point(29, 86)
    Me.OptForce1.Name = "OptForce1"
    Me.OptForce1.Size = New System.Drawing.Size(121, 26)
    Me.OptForce1.TabIndex = 3
    Me.OptForce1.Tag = "1"
    Me.OptForce1.Text = "Normal"
    '
    'OptCompu1
    '
    Me.OptCompu1.AutoSize = True
    Me.OptCompu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptCompu1.Location = New System.Drawing.Point(11, 59)
    Me.OptCompu1.Name = "OptCompu1"
    Me.OptCompu1.Size = New System.Drawing.Size(139, 24)
    Me.OptCompu1.TabIndex = 1
    Me.OptCompu1.TabStop = True
    Me.OptCompu1.Tag = "1"
    Me.OptCompu1.Text = "Joueur Virtuel"
    Me.OptCompu1.UseVisualStyleBackColor = True
    '
    'OptHuman1
    '
    Me.OptHuman1.AutoSize = True
    Me.OptHuman1.FlatAppearance.BorderColor = System.Drawing.Color.White
    Me.OptHuman1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptHuman1.Location = New System.Drawing.Point(11, 29)
    Me.OptHuman1.Name = "OptHuman1"
    Me.OptHuman1.Size = New System.Drawing.Size(148, 24)
    Me.OptHuman1.TabIndex = 0
    Me.OptHuman1.TabStop = True
    Me.OptHuman1.Tag = "1"
    Me.OptHuman1.Text = "Joueur Humain"
    Me.OptHuman1.UseVisualStyleBackColor = True
    '
    'Categories1
    '
    Me.Categories1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Categories1.Location = New System.Drawing.Point(388, 27)
    Me.Categories1.Name = "Categories1"
    Me.Categories1.Size = New System.Drawing.Size(212, 28)
    Me.Categories1.TabIndex = 13
    Me.Categories1.Tag = "1"
    Me.Categories1.Text = "Choisissez vos catégories..."
    Me.Categories1.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Categories1.UseVisualStyleBackColor = True
    '
    'Nom1
    '
    Me.Nom1.AcceptsReturn = True
    Me.Nom1.BackColor = System.Drawing.Color.Goldenrod
    Me.Nom1.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Nom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nom1.ForeColor = System.Drawing.Color.White
    Me.Nom1.Location = New System.Drawing.Point(249, 28)
    Me.Nom1.Name = "Nom1"
    Me.Nom1.Size = New System.Drawing.Size(132, 26)
    Me.Nom1.TabIndex = 11
    Me.Nom1.Tag = "1"
    Me.Nom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Text1
    '
    Me.Text1.AcceptsReturn = True
    Me.Text1.BackColor = System.Drawing.Color.MediumBlue
    Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Text1.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text1.ForeColor = System.Drawing.Color.White
    Me.Text1.Location = New System.Drawing.Point(130, 28)
    Me.Text1.Name = "Text1"
    Me.Text1.ReadOnly = True
    Me.Text1.Size = New System.Drawing.Size(115, 26)
    Me.Text1.TabIndex = 10
    Me.Text1.TabStop = False
    Me.Text1.Text = "Nom du joueur"
    Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Faceno1
    '
    Me.Faceno1.LargeChange = 1
    Me.Faceno1.Location = New System.Drawing.Point(103, 28)
    Me.Faceno1.Maximum = 20
    Me.Faceno1.Minimum = 1
    Me.Faceno1.Name = "Faceno1"
    Me.Faceno1.Size = New System.Drawing.Size(19, 90)
    Me.Faceno1.TabIndex = 1
    Me.Faceno1.Tag = "1"
    Me.Faceno1.Value = 1
    '
    'Face1
    '
    Me.Face1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Face1.Image = CType(resources.GetObject("Face1.Image"), System.Drawing.Image)
    Me.Face1.Location = New System.Drawing.Point(12, 28)
    Me.Face1.Name = "Face1"
    Me.Face1.Size = New System.Drawing.Size(90, 90)
    Me.Face1.TabIndex = 0
    Me.Face1.TabStop = False
    Me.Face1.Tag = "1"
    '
    'GroupBox3
    '
    Me.GroupBox3.BackColor = System.Drawing.Color.Silver
    Me.GroupBox3.Controls.Add(Me.LayerPerc2)
    Me.GroupBox3.Controls.Add(Me.TextBox2)
    Me.GroupBox3.Controls.Add(Me.NoLayer2)
    Me.GroupBox3.Controls.Add(Me.Laye2)
    Me.GroupBox3.Controls.Add(Me.PictureBox4)
    Me.GroupBox3.Controls.Add(Me.NoAng2)
    Me.GroupBox3.Controls.Add(Me.Ang2)
    Me.GroupBox3.Controls.Add(Me.PictureBox5)
    Me.GroupBox3.Controls.Add(Me.PictureBox6)
    Me.GroupBox3.Controls.Add(Me.GroupBox4)
    Me.GroupBox3.Controls.Add(Me.Categories2)
    Me.GroupBox3.Controls.Add(Me.Nom2)
    Me.GroupBox3.Controls.Add(Me.TextBox6)
    Me.GroupBox3.Controls.Add(Me.Faceno2)
    Me.GroupBox3.Controls.Add(Me.Face2)
    Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
    Me.GroupBox3.Location = New System.Drawing.Point(12, 146)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(773, 128)
    Me.GroupBox3.TabIndex = 2
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "Joueur 2"
    '
    'LayerPerc2
    '
    Me.LayerPerc2.AutoSize = True
    Me.LayerPerc2.BackColor = System.Drawing.Color.MediumBlue
    Me.LayerPerc2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LayerPerc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LayerPerc2.ForeColor = System.Drawing.Color.White
    Me.LayerPerc2.Location = New System.Drawing.Point(525, 72)
    Me.LayerPerc2.MaximumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc2.MinimumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc2.Name = "LayerPerc2"
    Me.LayerPerc2.Size = New System.Drawing.Size(74, 45)
    Me.LayerPerc2.TabIndex = 24
    Me.LayerPerc2.Tag = "2"
    Me.LayerPerc2.Text = "100%"
    Me.LayerPerc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox2
    '
    Me.TextBox2.AcceptsReturn = True
    Me.TextBox2.BackColor = System.Drawing.Color.Maroon
    Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox2.ForeColor = System.Drawing.Color.White
    Me.TextBox2.Location = New System.Drawing.Point(448, 72)
    Me.TextBox2.Multiline = True
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.ReadOnly = True
    Me.TextBox2.Size = New System.Drawing.Size(76, 45)
    Me.TextBox2.TabIndex = 22
    Me.TextBox2.TabStop = False
    Me.TextBox2.Text = "1 Couche" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vaut :"
    Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'NoLayer2
    '
    Me.NoLayer2.LargeChange = 1
    Me.NoLayer2.Location = New System.Drawing.Point(342, 101)
    Me.NoLayer2.Maximum = 20
    Me.NoLayer2.Minimum = 1
    Me.NoLayer2.Name = "NoLayer2"
    Me.NoLayer2.Size = New System.Drawing.Size(100, 16)
    Me.NoLayer2.TabIndex = 21
    Me.NoLayer2.Tag = "2"
    Me.NoLayer2.Value = 1
    '
    'Laye2
    '
    Me.Laye2.AcceptsReturn = True
    Me.Laye2.BackColor = System.Drawing.Color.Maroon
    Me.Laye2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Laye2.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Laye2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Laye2.ForeColor = System.Drawing.Color.White
    Me.Laye2.Location = New System.Drawing.Point(342, 72)
    Me.Laye2.Name = "Laye2"
    Me.Laye2.ReadOnly = True
    Me.Laye2.Size = New System.Drawing.Size(100, 26)
    Me.Laye2.TabIndex = 20
    Me.Laye2.TabStop = False
    Me.Laye2.Tag = "2"
    Me.Laye2.Text = "10 Couches"
    Me.Laye2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox4
    '
    Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox4.Image = My.Resources.Resources.BrickMini
    Me.PictureBox4.Location = New System.Drawing.Point(287, 72)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox4.TabIndex = 19
    Me.PictureBox4.TabStop = False
    '
    'NoAng2
    '
    Me.NoAng2.LargeChange = 1
    Me.NoAng2.Location = New System.Drawing.Point(185, 101)
    Me.NoAng2.Maximum = 20
    Me.NoAng2.Name = "NoAng2"
    Me.NoAng2.Size = New System.Drawing.Size(95, 16)
    Me.NoAng2.TabIndex = 18
    Me.NoAng2.Tag = "2"
    '
    'Ang2
    '
    Me.Ang2.AcceptsReturn = True
    Me.Ang2.BackColor = System.Drawing.Color.Maroon
    Me.Ang2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ang2.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Ang2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ang2.ForeColor = System.Drawing.Color.White
    Me.Ang2.Location = New System.Drawing.Point(185, 73)
    Me.Ang2.Name = "Ang2"
    Me.Ang2.ReadOnly = True
    Me.Ang2.Size = New System.Drawing.Size(95, 26)
    Me.Ang2.TabIndex = 17
    Me.Ang2.TabStop = False
    Me.Ang2.Tag = "2"
    Me.Ang2.Text = "20 Anges"
    Me.Ang2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox5
    '
    Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox5.Image = My.Resources.Resources.AngelWhiteMini
    Me.PictureBox5.Location = New System.Drawing.Point(130, 73)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox5.TabIndex = 16
    Me.PictureBox5.TabStop = False
    '
    'PictureBox6
    '
    Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PictureBox6.Location = New System.Drawing.Point(130, 59)
    Me.PictureBox6.Name = "PictureBox6"
    Me.PictureBox6.Size = New System.Drawing.Size(469, 8)
    Me.PictureBox6.TabIndex = 15
    Me.PictureBox6.TabStop = False
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.OptForce2)
    Me.GroupBox4.Controls.Add(Me.OptCompu2)
    Me.GroupBox4.Controls.Add(Me.OptHuman2)
    Me.GroupBox4.Location = New System.Drawing.Point(607, 0)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(165, 128)
    Me.GroupBox4.TabIndex = 14
    Me.GroupBox4.TabStop = False
    '
    'OptForce2
    '
    Me.OptForce2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptForce2.FormattingEnabled = True
    Me.OptForce2.Items.AddRange(New Object() {"Débutant", "Très Facile", "Facile", "Normal", "Difficile", "Expert", "Champion"})
    Me.OptForce2.Location = New System.Drawing.Point(29, 86)
    Me.OptForce2.Name = "OptForce2"
    Me.OptForce2.Size = New System.Drawing.Size(121, 26)
    Me.OptForce2.TabIndex = 2
    Me.OptForce2.Tag = "2"
    Me.OptForce2.Text = "Normal"
    '
    'OptCompu2
    '
    Me.OptCompu2.AutoSize = True
    Me.OptCompu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptCompu2.Location = New System.Drawing.Point(11, 59)
    Me.OptCompu2.Name = "OptCompu2"
    Me.OptCompu2.Size = New System.Drawing.Size(139, 24)
    Me.OptCompu2.TabIndex = 1
    Me.OptCompu2.TabStop = True
    Me.OptCompu2.Tag = "2"
    Me.OptCompu2.Text = "Joueur Virtuel"
    Me.OptCompu2.UseVisualStyleBackColor = True
    '
    'OptHuman2
    '
    Me.OptHuman2.AutoSize = True
    Me.OptHuman2.FlatAppearance.BorderColor = System.Drawing.Color.White
    Me.OptHuman2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptHuman2.Location = New System.Drawing.Point(11, 29)
    Me.OptHuman2.Name = "OptHuman2"
    Me.OptHuman2.Size = New System.Drawing.Size(148, 24)
    Me.OptHuman2.TabIndex = 0
    Me.OptHuman2.TabStop = True
    Me.OptHuman2.Tag = "2"
    Me.OptHuman2.Text = "Joueur Humain"
    Me.OptHuman2.UseVisualStyleBackColor = True
    '
    'Categories2
    '
    Me.Categories2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Categories2.Location = New System.Drawing.Point(388, 27)
    Me.Categories2.Name = "Categories2"
    Me.Categories2.Size = New System.Drawing.Size(212, 28)
    Me.Categories2.TabIndex = 13
    Me.Categories2.Tag = "2"
    Me.Categories2.Text = "Choisissez vos catégories..."
    Me.Categories2.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Categories2.UseVisualStyleBackColor = True
    '
    'Nom2
    '
    Me.Nom2.AcceptsReturn = True
    Me.Nom2.BackColor = System.Drawing.Color.Goldenrod
    Me.Nom2.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Nom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nom2.ForeColor = System.Drawing.Color.White
    Me.Nom2.Location = New System.Drawing.Point(249, 28)
    Me.Nom2.Name = "Nom2"
    Me.Nom2.Size = New System.Drawing.Size(132, 26)
    Me.Nom2.TabIndex = 11
    Me.Nom2.TabStop = False
    Me.Nom2.Tag = "2"
    Me.Nom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox6
    '
    Me.TextBox6.AcceptsReturn = True
    Me.TextBox6.BackColor = System.Drawing.Color.MediumBlue
    Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox6.ForeColor = System.Drawing.Color.White
    Me.TextBox6.Location = New System.Drawing.Point(130, 28)
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.ReadOnly = True
    Me.TextBox6.Size = New System.Drawing.Size(115, 26)
    Me.TextBox6.TabIndex = 10
    Me.TextBox6.TabStop = False
    Me.TextBox6.Text = "Nom du joueur"
    Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Faceno2
    '
    Me.Faceno2.LargeChange = 1
    Me.Faceno2.Location = New System.Drawing.Point(103, 28)
    Me.Faceno2.Maximum = 20
    Me.Faceno2.Minimum = 1
    Me.Faceno2.Name = "Faceno2"
    Me.Faceno2.Size = New System.Drawing.Size(19, 90)
    Me.Faceno2.TabIndex = 1
    Me.Faceno2.Tag = "2"
    Me.Faceno2.Value = 1
    '
    'Face2
    '
    Me.Face2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Face2.Image = CType(resources.GetObject("Face2.Image"), System.Drawing.Image)
    Me.Face2.Location = New System.Drawing.Point(12, 28)
    Me.Face2.Name = "Face2"
    Me.Face2.Size = New System.Drawing.Size(90, 90)
    Me.Face2.TabIndex = 0
    Me.Face2.TabStop = False
    Me.Face2.Tag = "2"
    '
    'GroupBox5
    '
    Me.GroupBox5.BackColor = System.Drawing.Color.Silver
    Me.GroupBox5.Controls.Add(Me.LayerPerc3)
    Me.GroupBox5.Controls.Add(Me.TextBox7)
    Me.GroupBox5.Controls.Add(Me.NoLayer3)
    Me.GroupBox5.Controls.Add(Me.Laye3)
    Me.GroupBox5.Controls.Add(Me.PictureBox8)
    Me.GroupBox5.Controls.Add(Me.NoAng3)
    Me.GroupBox5.Controls.Add(Me.Ang3)
    Me.GroupBox5.Controls.Add(Me.PictureBox9)
    Me.GroupBox5.Controls.Add(Me.PictureBox10)
    Me.GroupBox5.Controls.Add(Me.GroupBox6)
    Me.GroupBox5.Controls.Add(Me.Categories3)
    Me.GroupBox5.Controls.Add(Me.Nom3)
    Me.GroupBox5.Controls.Add(Me.TextBox11)
    Me.GroupBox5.Controls.Add(Me.Faceno3)
    Me.GroupBox5.Controls.Add(Me.Face3)
    Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
    Me.GroupBox5.Location = New System.Drawing.Point(12, 280)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(773, 128)
    Me.GroupBox5.TabIndex = 3
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "Joueur 3"
    '
    'LayerPerc3
    '
    Me.LayerPerc3.AutoSize = True
    Me.LayerPerc3.BackColor = System.Drawing.Color.MediumBlue
    Me.LayerPerc3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LayerPerc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LayerPerc3.ForeColor = System.Drawing.Color.White
    Me.LayerPerc3.Location = New System.Drawing.Point(525, 72)
    Me.LayerPerc3.MaximumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc3.MinimumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc3.Name = "LayerPerc3"
    Me.LayerPerc3.Size = New System.Drawing.Size(74, 45)
    Me.LayerPerc3.TabIndex = 24
    Me.LayerPerc3.Tag = "3"
    Me.LayerPerc3.Text = "100%"
    Me.LayerPerc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox7
    '
    Me.TextBox7.AcceptsReturn = True
    Me.TextBox7.BackColor = System.Drawing.Color.Maroon
    Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox7.ForeColor = System.Drawing.Color.White
    Me.TextBox7.Location = New System.Drawing.Point(448, 72)
    Me.TextBox7.Multiline = True
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.ReadOnly = True
    Me.TextBox7.Size = New System.Drawing.Size(76, 45)
    Me.TextBox7.TabIndex = 22
    Me.TextBox7.TabStop = False
    Me.TextBox7.Text = "1 Couche" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vaut :"
    Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'NoLayer3
    '
    Me.NoLayer3.LargeChange = 1
    Me.NoLayer3.Location = New System.Drawing.Point(342, 101)
    Me.NoLayer3.Maximum = 20
    Me.NoLayer3.Minimum = 1
    Me.NoLayer3.Name = "NoLayer3"
    Me.NoLayer3.Size = New System.Drawing.Size(100, 16)
    Me.NoLayer3.TabIndex = 21
    Me.NoLayer3.Tag = "3"
    Me.NoLayer3.Value = 1
    '
    'Laye3
    '
    Me.Laye3.AcceptsReturn = True
    Me.Laye3.BackColor = System.Drawing.Color.Maroon
    Me.Laye3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Laye3.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Laye3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Laye3.ForeColor = System.Drawing.Color.White
    Me.Laye3.Location = New System.Drawing.Point(342, 72)
    Me.Laye3.Name = "Laye3"
    Me.Laye3.ReadOnly = True
    Me.Laye3.Size = New System.Drawing.Size(100, 26)
    Me.Laye3.TabIndex = 20
    Me.Laye3.TabStop = False
    Me.Laye3.Tag = "3"
    Me.Laye3.Text = "10 Couches"
    Me.Laye3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox8
    '
    Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox8.Image = My.Resources.Resources.BrickMini
    Me.PictureBox8.Location = New System.Drawing.Point(287, 72)
    Me.PictureBox8.Name = "PictureBox8"
    Me.PictureBox8.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox8.TabIndex = 19
    Me.PictureBox8.TabStop = False
    '
    'NoAng3
    '
    Me.NoAng3.LargeChange = 1
    Me.NoAng3.Location = New System.Drawing.Point(185, 101)
    Me.NoAng3.Maximum = 20
    Me.NoAng3.Name = "NoAng3"
    Me.NoAng3.Size = New System.Drawing.Size(95, 16)
    Me.NoAng3.TabIndex = 18
    Me.NoAng3.Tag = "3"
    '
    'Ang3
    '
    Me.Ang3.AcceptsReturn = True
    Me.Ang3.BackColor = System.Drawing.Color.Maroon
    Me.Ang3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ang3.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Ang3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ang3.ForeColor = System.Drawing.Color.White
    Me.Ang3.Location = New System.Drawing.Point(185, 73)
    Me.Ang3.Name = "Ang3"
    Me.Ang3.ReadOnly = True
    Me.Ang3.Size = New System.Drawing.Size(95, 26)
    Me.Ang3.TabIndex = 17
    Me.Ang3.TabStop = False
    Me.Ang3.Tag = "3"
    Me.Ang3.Text = "20 Anges"
    Me.Ang3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox9
    '
    Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox9.Image = My.Resources.Resources.AngelWhiteMini
    Me.PictureBox9.Location = New System.Drawing.Point(130, 73)
    Me.PictureBox9.Name = "PictureBox9"
    Me.PictureBox9.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox9.TabIndex = 16
    Me.PictureBox9.TabStop = False
    '
    'PictureBox10
    '
    Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PictureBox10.Location = New System.Drawing.Point(130, 59)
    Me.PictureBox10.Name = "PictureBox10"
    Me.PictureBox10.Size = New System.Drawing.Size(469, 8)
    Me.PictureBox10.TabIndex = 15
    Me.PictureBox10.TabStop = False
    '
    'GroupBox6
    '
    Me.GroupBox6.Controls.Add(Me.OptForce3)
    Me.GroupBox6.Controls.Add(Me.OptCompu3)
    Me.GroupBox6.Controls.Add(Me.OptHuman3)
    Me.GroupBox6.Location = New System.Drawing.Point(607, 0)
    Me.GroupBox6.Name = "GroupBox6"
    Me.GroupBox6.Size = New System.Drawing.Size(165, 128)
    Me.GroupBox6.TabIndex = 14
    Me.GroupBox6.TabStop = False
    '
    'OptForce3
    '
    Me.OptForce3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptForce3.FormattingEnabled = True
    Me.OptForce3.Items.AddRange(New Object() {"Débutant", "Très Facile", "Facile", "Normal", "Difficile", "Expert", "Champion"})
    Me.OptForce3.Location = New System.Drawing.Point(29, 86)
    Me.OptForce3.Name = "OptForce3"
    Me.OptForce3.Size = New System.Drawing.Size(121, 26)
    Me.OptForce3.TabIndex = 2
    Me.OptForce3.Tag = "3"
    Me.OptForce3.Text = "Normal"
    '
    'OptCompu3
    '
    Me.OptCompu3.AutoSize = True
    Me.OptCompu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptCompu3.Location = New System.Drawing.Point(11, 59)
    Me.OptCompu3.Name = "OptCompu3"
    Me.OptCompu3.Size = New System.Drawing.Size(139, 24)
    Me.OptCompu3.TabIndex = 1
    Me.OptCompu3.TabStop = True
    Me.OptCompu3.Tag = "3"
    Me.OptCompu3.Text = "Joueur Virtuel"
    Me.OptCompu3.UseVisualStyleBackColor = True
    '
    'OptHuman3
    '
    Me.OptHuman3.AutoSize = True
    Me.OptHuman3.FlatAppearance.BorderColor = System.Drawing.Color.White
    Me.OptHuman3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptHuman3.Location = New System.Drawing.Point(11, 29)
    Me.OptHuman3.Name = "OptHuman3"
    Me.OptHuman3.Size = New System.Drawing.Size(148, 24)
    Me.OptHuman3.TabIndex = 0
    Me.OptHuman3.TabStop = True
    Me.OptHuman3.Tag = "3"
    Me.OptHuman3.Text = "Joueur Humain"
    Me.OptHuman3.UseVisualStyleBackColor = True
    '
    'Categories3
    '
    Me.Categories3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Categories3.Location = New System.Drawing.Point(388, 27)
    Me.Categories3.Name = "Categories3"
    Me.Categories3.Size = New System.Drawing.Size(212, 28)
    Me.Categories3.TabIndex = 13
    Me.Categories3.Tag = "3"
    Me.Categories3.Text = "Choisissez vos catégories..."
    Me.Categories3.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Categories3.UseVisualStyleBackColor = True
    '
    'Nom3
    '
    Me.Nom3.AcceptsReturn = True
    Me.Nom3.BackColor = System.Drawing.Color.Goldenrod
    Me.Nom3.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Nom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nom3.ForeColor = System.Drawing.Color.White
    Me.Nom3.Location = New System.Drawing.Point(249, 28)
    Me.Nom3.Name = "Nom3"
    Me.Nom3.Size = New System.Drawing.Size(132, 26)
    Me.Nom3.TabIndex = 11
    Me.Nom3.TabStop = False
    Me.Nom3.Tag = "3"
    Me.Nom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox11
    '
    Me.TextBox11.AcceptsReturn = True
    Me.TextBox11.BackColor = System.Drawing.Color.MediumBlue
    Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox11.ForeColor = System.Drawing.Color.White
    Me.TextBox11.Location = New System.Drawing.Point(130, 28)
    Me.TextBox11.Name = "TextBox11"
    Me.TextBox11.ReadOnly = True
    Me.TextBox11.Size = New System.Drawing.Size(115, 26)
    Me.TextBox11.TabIndex = 10
    Me.TextBox11.TabStop = False
    Me.TextBox11.Text = "Nom du joueur"
    Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Faceno3
    '
    Me.Faceno3.LargeChange = 1
    Me.Faceno3.Location = New System.Drawing.Point(103, 28)
    Me.Faceno3.Maximum = 20
    Me.Faceno3.Minimum = 1
    Me.Faceno3.Name = "Faceno3"
    Me.Faceno3.Size = New System.Drawing.Size(19, 90)
    Me.Faceno3.TabIndex = 1
    Me.Faceno3.Tag = "3"
    Me.Faceno3.Value = 1
    '
    'Face3
    '
    Me.Face3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Face3.Image = CType(resources.GetObject("Face3.Image"), System.Drawing.Image)
    Me.Face3.Location = New System.Drawing.Point(12, 28)
    Me.Face3.Name = "Face3"
    Me.Face3.Size = New System.Drawing.Size(90, 90)
    Me.Face3.TabIndex = 0
    Me.Face3.TabStop = False
    Me.Face3.Tag = "3"
    '
    'GroupBox7
    '
    Me.GroupBox7.BackColor = System.Drawing.Color.Silver
    Me.GroupBox7.Controls.Add(Me.LayerPerc4)
    Me.GroupBox7.Controls.Add(Me.TextBox12)
    Me.GroupBox7.Controls.Add(Me.NoLayer4)
    Me.GroupBox7.Controls.Add(Me.Laye4)
    Me.GroupBox7.Controls.Add(Me.PictureBox12)
    Me.GroupBox7.Controls.Add(Me.NoAng4)
    Me.GroupBox7.Controls.Add(Me.Ang4)
    Me.GroupBox7.Controls.Add(Me.PictureBox13)
    Me.GroupBox7.Controls.Add(Me.PictureBox14)
    Me.GroupBox7.Controls.Add(Me.GroupBox8)
    Me.GroupBox7.Controls.Add(Me.Categories4)
    Me.GroupBox7.Controls.Add(Me.Nom4)
    Me.GroupBox7.Controls.Add(Me.TextBox16)
    Me.GroupBox7.Controls.Add(Me.Faceno4)
    Me.GroupBox7.Controls.Add(Me.Face4)
    Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
    Me.GroupBox7.Location = New System.Drawing.Point(12, 414)
    Me.GroupBox7.Name = "GroupBox7"
    Me.GroupBox7.Size = New System.Drawing.Size(773, 128)
    Me.GroupBox7.TabIndex = 4
    Me.GroupBox7.TabStop = False
    Me.GroupBox7.Text = "Joueur 4"
    '
    'LayerPerc4
    '
    Me.LayerPerc4.AutoSize = True
    Me.LayerPerc4.BackColor = System.Drawing.Color.MediumBlue
    Me.LayerPerc4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LayerPerc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LayerPerc4.ForeColor = System.Drawing.Color.White
    Me.LayerPerc4.Location = New System.Drawing.Point(525, 72)
    Me.LayerPerc4.MaximumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc4.MinimumSize = New System.Drawing.Size(74, 45)
    Me.LayerPerc4.Name = "LayerPerc4"
    Me.LayerPerc4.Size = New System.Drawing.Size(74, 45)
    Me.LayerPerc4.TabIndex = 24
    Me.LayerPerc4.Tag = "4"
    Me.LayerPerc4.Text = "100%"
    Me.LayerPerc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox12
    '
    Me.TextBox12.AcceptsReturn = True
    Me.TextBox12.BackColor = System.Drawing.Color.Maroon
    Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox12.ForeColor = System.Drawing.Color.White
    Me.TextBox12.Location = New System.Drawing.Point(448, 72)
    Me.TextBox12.Multiline = True
    Me.TextBox12.Name = "TextBox12"
    Me.TextBox12.ReadOnly = True
    Me.TextBox12.Size = New System.Drawing.Size(76, 45)
    Me.TextBox12.TabIndex = 22
    Me.TextBox12.TabStop = False
    Me.TextBox12.Text = "1 Couche" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vaut :"
    Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'NoLayer4
    '
    Me.NoLayer4.LargeChange = 1
    Me.NoLayer4.Location = New System.Drawing.Point(342, 101)
    Me.NoLayer4.Maximum = 20
    Me.NoLayer4.Minimum = 1
    Me.NoLayer4.Name = "NoLayer4"
    Me.NoLayer4.Size = New System.Drawing.Size(100, 16)
    Me.NoLayer4.TabIndex = 21
    Me.NoLayer4.Tag = "4"
    Me.NoLayer4.Value = 1
    '
    'Laye4
    '
    Me.Laye4.AcceptsReturn = True
    Me.Laye4.BackColor = System.Drawing.Color.Maroon
    Me.Laye4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Laye4.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Laye4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Laye4.ForeColor = System.Drawing.Color.White
    Me.Laye4.Location = New System.Drawing.Point(342, 72)
    Me.Laye4.Name = "Laye4"
    Me.Laye4.ReadOnly = True
    Me.Laye4.Size = New System.Drawing.Size(100, 26)
    Me.Laye4.TabIndex = 20
    Me.Laye4.TabStop = False
    Me.Laye4.Tag = "4"
    Me.Laye4.Text = "10 Couches"
    Me.Laye4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox12
    '
    Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox12.Image = My.Resources.Resources.BrickMini
    Me.PictureBox12.Location = New System.Drawing.Point(287, 72)
    Me.PictureBox12.Name = "PictureBox12"
    Me.PictureBox12.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox12.TabIndex = 19
    Me.PictureBox12.TabStop = False
    '
    'NoAng4
    '
    Me.NoAng4.LargeChange = 1
    Me.NoAng4.Location = New System.Drawing.Point(185, 101)
    Me.NoAng4.Maximum = 20
    Me.NoAng4.Name = "NoAng4"
    Me.NoAng4.Size = New System.Drawing.Size(95, 16)
    Me.NoAng4.TabIndex = 18
    Me.NoAng4.Tag = "4"
    '
    'Ang4
    '
    Me.Ang4.AcceptsReturn = True
    Me.Ang4.BackColor = System.Drawing.Color.Maroon
    Me.Ang4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ang4.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Ang4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ang4.ForeColor = System.Drawing.Color.White
    Me.Ang4.Location = New System.Drawing.Point(185, 73)
    Me.Ang4.Name = "Ang4"
    Me.Ang4.ReadOnly = True
    Me.Ang4.Size = New System.Drawing.Size(95, 26)
    Me.Ang4.TabIndex = 17
    Me.Ang4.TabStop = False
    Me.Ang4.Tag = "4"
    Me.Ang4.Text = "20 Anges"
    Me.Ang4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox13
    '
    Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox13.Image = My.Resources.Resources.AngelWhiteMini
    Me.PictureBox13.Location = New System.Drawing.Point(130, 73)
    Me.PictureBox13.Name = "PictureBox13"
    Me.PictureBox13.Size = New System.Drawing.Size(52, 45)
    Me.PictureBox13.TabIndex = 16
    Me.PictureBox13.TabStop = False
    '
    'PictureBox14
    '
    Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PictureBox14.Location = New System.Drawing.Point(130, 59)
    Me.PictureBox14.Name = "PictureBox14"
    Me.PictureBox14.Size = New System.Drawing.Size(469, 8)
    Me.PictureBox14.TabIndex = 15
    Me.PictureBox14.TabStop = False
    '
    'GroupBox8
    '
    Me.GroupBox8.Controls.Add(Me.OptForce4)
    Me.GroupBox8.Controls.Add(Me.OptCompu4)
    Me.GroupBox8.Controls.Add(Me.OptHuman4)
    Me.GroupBox8.Location = New System.Drawing.Point(607, 0)
    Me.GroupBox8.Name = "GroupBox8"
    Me.GroupBox8.Size = New System.Drawing.Size(165, 128)
    Me.GroupBox8.TabIndex = 14
    Me.GroupBox8.TabStop = False
    '
    'OptForce4
    '
    Me.OptForce4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptForce4.FormattingEnabled = True
    Me.OptForce4.Items.AddRange(New Object() {"Débutant", "Très Facile", "Facile", "Normal", "Difficile", "Expert", "Champion"})
    Me.OptForce4.Location = New System.Drawing.Point(29, 86)
    Me.OptForce4.Name = "OptForce4"
    Me.OptForce4.Size = New System.Drawing.Size(121, 26)
    Me.OptForce4.TabIndex = 2
    Me.OptForce4.Tag = "4"
    Me.OptForce4.Text = "Normal"
    '
    'OptCompu4
    '
    Me.OptCompu4.AutoSize = True
    Me.OptCompu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptCompu4.Location = New System.Drawing.Point(11, 59)
    Me.OptCompu4.Name = "OptCompu4"
    Me.OptCompu4.Size = New System.Drawing.Size(139, 24)
    Me.OptCompu4.TabIndex = 1
    Me.OptCompu4.TabStop = True
    Me.OptCompu4.Tag = "4"
    Me.OptCompu4.Text = "Joueur Virtuel"
    Me.OptCompu4.UseVisualStyleBackColor = True
    '
    'OptHuman4
    '
    Me.OptHuman4.AutoSize = True
    Me.OptHuman4.FlatAppearance.BorderColor = System.Drawing.Color.White
    Me.OptHuman4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptHuman4.Location = New System.Drawing.Point(11, 29)
    Me.OptHuman4.Name = "OptHuman4"
    Me.OptHuman4.Size = New System.Drawing.Size(148, 24)
    Me.OptHuman4.TabIndex = 0
    Me.OptHuman4.TabStop = True
    Me.OptHuman4.Tag = "4"
    Me.OptHuman4.Text = "Joueur Humain"
    Me.OptHuman4.UseVisualStyleBackColor = True
    '
    'Categories4
    '
    Me.Categories4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Categories4.Location = New System.Drawing.Point(388, 27)
    Me.Categories4.Name = "Categories4"
    Me.Categories4.Size = New System.Drawing.Size(212, 28)
    Me.Categories4.TabIndex = 13
    Me.Categories4.Tag = "4"
    Me.Categories4.Text = "Choisissez vos catégories..."
    Me.Categories4.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Categories4.UseVisualStyleBackColor = True
    '
    'Nom4
    '
    Me.Nom4.AcceptsReturn = True
    Me.Nom4.BackColor = System.Drawing.Color.Goldenrod
    Me.Nom4.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Nom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nom4.ForeColor = System.Drawing.Color.White
    Me.Nom4.Location = New System.Drawing.Point(249, 28)
    Me.Nom4.Name = "Nom4"
    Me.Nom4.Size = New System.Drawing.Size(132, 26)
    Me.Nom4.TabIndex = 11
    Me.Nom4.TabStop = False
    Me.Nom4.Tag = "4"
    Me.Nom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox16
    '
    Me.TextBox16.AcceptsReturn = True
    Me.TextBox16.BackColor = System.Drawing.Color.MediumBlue
    Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox16.ForeColor = System.Drawing.Color.White
    Me.TextBox16.Location = New System.Drawing.Point(130, 28)
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.ReadOnly = True
    Me.TextBox16.Size = New System.Drawing.Size(115, 26)
    Me.TextBox16.TabIndex = 10
    Me.TextBox16.TabStop = False
    Me.TextBox16.Text = "Nom du joueur"
    Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Faceno4
    '
    Me.Faceno4.LargeChange = 1
    Me.Faceno4.Location = New System.Drawing.Point(103, 28)
    Me.Faceno4.Maximum = 20
    Me.Faceno4.Minimum = 1
    Me.Faceno4.Name = "Faceno4"
    Me.Faceno4.Size = New System.Drawing.Size(19, 90)
    Me.Faceno4.TabIndex = 1
    Me.Faceno4.Tag = "4"
    Me.Faceno4.Value = 1
    '
    'Face4
    '
    Me.Face4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Face4.Image = CType(resources.GetObject("Face4.Image"), System.Drawing.Image)
    Me.Face4.Location = New System.Drawing.Point(12, 28)
    Me.Face4.Name = "Face4"
    Me.Face4.Size = New System.Drawing.Size(90, 90)
    Me.Face4.TabIndex = 0
    Me.Face4.TabStop = False
    Me.Face4.Tag = "4"
    '
    'Faceno0
    '
    Me.Faceno0.Location = New System.Drawing.Point(800, 546)
    Me.Faceno0.Maximum = 20
    Me.Faceno0.Minimum = 1
    Me.Faceno0.Name = "Faceno0"
    Me.Faceno0.Size = New System.Drawing.Size(1, 1)
    Me.Faceno0.TabIndex = 6
    Me.Faceno0.Tag = "0"
    Me.Faceno0.Value = 1
    Me.Faceno0.Visible = False
    '
    'Nom0
    '
    Me.Nom0.AcceptsReturn = True
    Me.Nom0.BackColor = System.Drawing.Color.Goldenrod
    Me.Nom0.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.Nom0.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Nom0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Nom0.ForeColor = System.Drawing.Color.White
    Me.Nom0.Location = New System.Drawing.Point(805, 546)
    Me.Nom0.Name = "Nom0"
    Me.Nom0.Size = New System.Drawing.Size(1, 5)
    Me.Nom0.TabIndex = 12
    Me.Nom0.TabStop = False
    Me.Nom0.Tag = "0"
    Me.Nom0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Nom0.Visible = False
    '
    'Categories0
    '
    Me.Categories0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Categories0.Location = New System.Drawing.Point(810, 546)
    Me.Categories0.Name = "Categories0"
    Me.Categories0.Size = New System.Drawing.Size(1, 1)
    Me.Categories0.TabIndex = 14
    Me.Categories0.Tag = "0"
    Me.Categories0.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Categories0.UseVisualStyleBackColor = True
    Me.Categories0.Visible = False
    '
    'Ang0
    '
    Me.Ang0.AcceptsReturn = True
    Me.Ang0.BackColor = System.Drawing.Color.Maroon
    Me.Ang0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Ang0.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Ang0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ang0.ForeColor = System.Drawing.Color.White
    Me.Ang0.Location = New System.Drawing.Point(820, 546)
    Me.Ang0.Name = "Ang0"
    Me.Ang0.ReadOnly = True
    Me.Ang0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Ang0.Size = New System.Drawing.Size(1, 12)
    Me.Ang0.TabIndex = 18
    Me.Ang0.TabStop = False
    Me.Ang0.Tag = "0"
    Me.Ang0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Ang0.Visible = False
    '
    'NoAng0
    '
    Me.NoAng0.LargeChange = 1
    Me.NoAng0.Location = New System.Drawing.Point(825, 546)
    Me.NoAng0.Maximum = 20
    Me.NoAng0.Name = "NoAng0"
    Me.NoAng0.Size = New System.Drawing.Size(1, 1)
    Me.NoAng0.TabIndex = 19
    Me.NoAng0.Tag = "0"
    Me.NoAng0.Visible = False
    '
    'Laye0
    '
    Me.Laye0.AcceptsReturn = True
    Me.Laye0.BackColor = System.Drawing.Color.Maroon
    Me.Laye0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Laye0.Cursor = System.Windows.Forms.Cursors.Arrow
    Me.Laye0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Laye0.ForeColor = System.Drawing.Color.White
    Me.Laye0.Location = New System.Drawing.Point(830, 546)
    Me.Laye0.Name = "Laye0"
    Me.Laye0.ReadOnly = True
    Me.Laye0.Size = New System.Drawing.Size(1, 12)
    Me.Laye0.TabIndex = 21
    Me.Laye0.TabStop = False
    Me.Laye0.Tag = "0"
    Me.Laye0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Laye0.Visible = False
    '
    'NoLayer0
    '
    Me.NoLayer0.LargeChange = 1
    Me.NoLayer0.Location = New System.Drawing.Point(835, 546)
    Me.NoLayer0.Maximum = 20
    Me.NoLayer0.Name = "NoLayer0"
    Me.NoLayer0.Size = New System.Drawing.Size(1, 1)
    Me.NoLayer0.TabIndex = 22
    Me.NoLayer0.Tag = "0"
    Me.NoLayer0.Visible = False
    '
    'LayerPerc0
    '
    Me.LayerPerc0.AutoSize = True
    Me.LayerPerc0.BackColor = System.Drawing.Color.MediumBlue
    Me.LayerPerc0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LayerPerc0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LayerPerc0.ForeColor = System.Drawing.Color.White
    Me.LayerPerc0.Location = New System.Drawing.Point(840, 546)
    Me.LayerPerc0.MaximumSize = New System.Drawing.Size(2, 2)
    Me.LayerPerc0.MinimumSize = New System.Drawing.Size(2, 2)
    Me.LayerPerc0.Name = "LayerPerc0"
    Me.LayerPerc0.Size = New System.Drawing.Size(2, 2)
    Me.LayerPerc0.TabIndex = 25
    Me.LayerPerc0.Tag = "0"
    Me.LayerPerc0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.LayerPerc0.Visible = False
    '
    'OptHuman0
    '
    Me.OptHuman0.AutoSize = True
    Me.OptHuman0.FlatAppearance.BorderColor = System.Drawing.Color.White
    Me.OptHuman0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptHuman0.Location = New System.Drawing.Point(845, 540)
    Me.OptHuman0.Name = "OptHuman0"
    Me.OptHuman0.Size = New System.Drawing.Size(14, 13)
    Me.OptHuman0.TabIndex = 26
    Me.OptHuman0.TabStop = True
    Me.OptHuman0.Tag = "0"
    Me.OptHuman0.UseVisualStyleBackColor = True
    Me.OptHuman0.Visible = False
    '
    'OptCompu0
    '
    Me.OptCompu0.AutoSize = True
    Me.OptCompu0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptCompu0.Location = New System.Drawing.Point(859, 540)
    Me.OptCompu0.Name = "OptCompu0"
    Me.OptCompu0.Size = New System.Drawing.Size(14, 13)
    Me.OptCompu0.TabIndex = 27
    Me.OptCompu0.TabStop = True
    Me.OptCompu0.Tag = "0"
    Me.OptCompu0.UseVisualStyleBackColor = True
    Me.OptCompu0.Visible = False
    '
    'OptForce0
    '
    Me.OptForce0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OptForce0.FormattingEnabled = True
    Me.OptForce0.Location = New System.Drawing.Point(880, 540)
    Me.OptForce0.Name = "OptForce0"
    Me.OptForce0.Size = New System.Drawing.Size(1, 13)
    Me.OptForce0.TabIndex = 28
    Me.OptForce0.Tag = "0"
    Me.OptForce0.Text = "Normal"
    Me.OptForce0.Visible = False
    '
    'QuitGame
    '
    Me.QuitGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.QuitGame.ForeColor = System.Drawing.Color.MediumBlue
    Me.QuitGame.Image = My.Resources.Resources.ExitIcon
    Me.QuitGame.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.QuitGame.Location = New System.Drawing.Point(796, 285)
    Me.QuitGame.Name = "QuitGame"
    Me.QuitGame.Size = New System.Drawing.Size(128, 99)
    Me.QuitGame.TabIndex = 31
    Me.QuitGame.Text = "     Quitter       la partie"
    Me.QuitGame.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.QuitGame.UseVisualStyleBackColor = True
    '
    'HelpPlay
    '
    Me.HelpPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HelpPlay.ForeColor = System.Drawing.Color.MediumBlue
    Me.HelpPlay.Image = My.Resources.Resources.QuestionIcon1
    Me.HelpPlay.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.HelpPlay.Location = New System.Drawing.Point(796, 47)
    Me.HelpPlay.Name = "HelpPlay"
    Me.HelpPlay.Size = New System.Drawing.Size(128, 99)
    Me.HelpPlay.TabIndex = 30
    Me.HelpPlay.Text = "Explication des options"
    Me.HelpPlay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.HelpPlay.UseVisualStyleBackColor = True
    '
    'ActiveCards
    '
    Me.ActiveCards.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ActiveCards.ForeColor = System.Drawing.Color.MediumBlue
    Me.ActiveCards.Image = My.Resources.Resources.AllChecked
    Me.ActiveCards.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ActiveCards.Location = New System.Drawing.Point(796, 166)
    Me.ActiveCards.Name = "ActiveCards"
    Me.ActiveCards.Size = New System.Drawing.Size(128, 99)
    Me.ActiveCards.TabIndex = 29
    Me.ActiveCards.Text = "Sélection des cartes"
    Me.ActiveCards.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.ActiveCards.UseVisualStyleBackColor = True
    '
    'Face0
    '
    Me.Face0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Face0.Location = New System.Drawing.Point(795, 546)
    Me.Face0.Name = "Face0"
    Me.Face0.Size = New System.Drawing.Size(1, 1)
    Me.Face0.TabIndex = 5
    Me.Face0.TabStop = False
    Me.Face0.Tag = "0"
    Me.Face0.Visible = False
    '
    'Starting
    '
    Me.Starting.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Starting.ForeColor = System.Drawing.Color.MediumBlue
    Me.Starting.Image = My.Resources.Resources.QueteBouton
    Me.Starting.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Starting.Location = New System.Drawing.Point(796, 404)
    Me.Starting.Name = "Starting"
    Me.Starting.Size = New System.Drawing.Size(128, 99)
    Me.Starting.TabIndex = 1
    Me.Starting.Text = " Poursuivre      la Quête  "
    Me.Starting.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.Starting.UseVisualStyleBackColor = True
    '
    'Joueurs
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(936, 553)
    Me.ControlBox = False
    Me.Controls.Add(Me.QuitGame)
    Me.Controls.Add(Me.HelpPlay)
    Me.Controls.Add(Me.ActiveCards)
    Me.Controls.Add(Me.OptForce0)
    Me.Controls.Add(Me.OptCompu0)
    Me.Controls.Add(Me.OptHuman0)
    Me.Controls.Add(Me.LayerPerc0)
    Me.Controls.Add(Me.NoLayer0)
    Me.Controls.Add(Me.Laye0)
    Me.Controls.Add(Me.NoAng0)
    Me.Controls.Add(Me.Ang0)
    Me.Controls.Add(Me.Categories0)
    Me.Controls.Add(Me.Nom0)
    Me.Controls.Add(Me.Faceno0)
    Me.Controls.Add(Me.Face0)
    Me.Controls.Add(Me.GroupBox7)
    Me.Controls.Add(Me.GroupBox5)
    Me.Controls.Add(Me.GroupBox3)
    Me.Controls.Add(Me.Starting)
    Me.Controls.Add(Me.GroupBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(952, 591)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(952, 591)
    Me.Name = "Joueurs"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "La Quête de l'Armure de Dieu - Identité des Joueurs"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    CType(Me.Face1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox3.ResumeLayout(False)
    Me.GroupBox3.PerformLayout()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    CType(Me.Face2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox5.ResumeLayout(False)
    Me.GroupBox5.PerformLayout()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox6.ResumeLayout(False)
    Me.GroupBox6.PerformLayout()
    CType(Me.Face3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox7.ResumeLayout(False)
    Me.GroupBox7.PerformLayout()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox8.ResumeLayout(False)
    Me.GroupBox8.PerformLayout()
    CType(Me.Face4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Face0, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Face1 As System.Windows.Forms.PictureBox
    Friend WithEvents Faceno1 As System.Windows.Forms.VScrollBar
    Friend WithEvents Nom1 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OptCompu1 As System.Windows.Forms.RadioButton
    Friend WithEvents OptHuman1 As System.Windows.Forms.RadioButton
    Friend WithEvents Categories1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents NoAng1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Ang1 As System.Windows.Forms.TextBox
    Friend WithEvents NoLayer1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Laye1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LayerPerc1 As System.Windows.Forms.Label
    Friend WithEvents Starting As System.Windows.Forms.Button
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LayerPerc2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NoLayer2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Laye2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents NoAng2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Ang2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents OptForce2 As System.Windows.Forms.ComboBox
    Friend WithEvents OptCompu2 As System.Windows.Forms.RadioButton
    Friend WithEvents OptHuman2 As System.Windows.Forms.RadioButton
    Friend WithEvents Categories2 As System.Windows.Forms.Button
    Friend WithEvents Nom2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Faceno2 As System.Windows.Forms.VScrollBar
    Friend WithEvents Face2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LayerPerc3 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents NoLayer3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Laye3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents NoAng3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Ang3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents OptForce3 As System.Windows.Forms.ComboBox
    Friend WithEvents OptCompu3 As System.Windows.Forms.RadioButton
    Friend WithEvents OptHuman3 As System.Windows.Forms.RadioButton
    Friend WithEvents Categories3 As System.Windows.Forms.Button
    Friend WithEvents Nom3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Faceno3 As System.Windows.Forms.VScrollBar
    Friend WithEvents Face3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LayerPerc4 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents NoLayer4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Laye4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents NoAng4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Ang4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents OptForce4 As System.Windows.Forms.ComboBox
    Friend WithEvents OptCompu4 As System.Windows.Forms.RadioButton
    Friend WithEvents OptHuman4 As System.Windows.Forms.RadioButton
    Friend WithEvents Categories4 As System.Windows.Forms.Button
    Friend WithEvents Nom4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Faceno4 As System.Windows.Forms.VScrollBar
    Friend WithEvents Face4 As System.Windows.Forms.PictureBox
    Friend WithEvents Face0 As System.Windows.Forms.PictureBox
    Friend WithEvents Faceno0 As System.Windows.Forms.VScrollBar
    Friend WithEvents Nom0 As System.Windows.Forms.TextBox
    Friend WithEvents Categories0 As System.Windows.Forms.Button
    Friend WithEvents OptForce1 As System.Windows.Forms.ComboBox
    Friend WithEvents Ang0 As System.Windows.Forms.TextBox
    Friend WithEvents NoAng0 As System.Windows.Forms.HScrollBar
    Friend WithEvents Laye0 As System.Windows.Forms.TextBox
    Friend WithEvents NoLayer0 As System.Windows.Forms.HScrollBar
    Friend WithEvents LayerPerc0 As System.Windows.Forms.Label
    Friend WithEvents OptHuman0 As System.Windows.Forms.RadioButton
    Friend WithEvents OptCompu0 As System.Windows.Forms.RadioButton
    Friend WithEvents OptForce0 As System.Windows.Forms.ComboBox
    Friend WithEvents ActiveCards As System.Windows.Forms.Button
    Friend WithEvents HelpPlay As System.Windows.Forms.Button
    Friend WithEvents QuitGame As System.Windows.Forms.Button
End Class
