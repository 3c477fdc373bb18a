Partial Class Categorie
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Categorie))
        Me.NomJoueur = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextQuestion = New System.Windows.Forms.TextBox()
        Me.TotalData = New System.Windows.Forms.TextBox()
        Me.GradientPanel1 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.DescrCateg1 = New System.Windows.Forms.Button()
        Me.CheckCat1 = New System.Windows.Forms.CheckBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel8 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderChild = New System.Windows.Forms.Button()
        Me.DescrCateg8 = New System.Windows.Forms.Button()
        Me.CheckCat8 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel9 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderPoet = New System.Windows.Forms.Button()
        Me.DescrCateg9 = New System.Windows.Forms.Button()
        Me.CheckCat9 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel10 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderProph = New System.Windows.Forms.Button()
        Me.DescrCateg10 = New System.Windows.Forms.Button()
        Me.CheckCat10 = New System.Windows.Forms.CheckBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel11 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderTime = New System.Windows.Forms.Button()
        Me.DescrCateg11 = New System.Windows.Forms.Button()
        Me.CheckCat11 = New System.Windows.Forms.CheckBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel12 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderGeo = New System.Windows.Forms.Button()
        Me.DescrCateg12 = New System.Windows.Forms.Button()
        Me.CheckCat12 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel13 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderCurio = New System.Windows.Forms.Button()
        Me.DescrCateg13 = New System.Windows.Forms.Button()
        Me.CheckCat13 = New System.Windows.Forms.CheckBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel14 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderNumb = New System.Windows.Forms.Button()
        Me.DescrCateg14 = New System.Windows.Forms.Button()
        Me.CheckCat14 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel2 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderGen1 = New System.Windows.Forms.Button()
        Me.DescrCateg2 = New System.Windows.Forms.Button()
        Me.CheckCat2 = New System.Windows.Forms.CheckBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel3 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderGen2 = New System.Windows.Forms.Button()
        Me.DescrCateg3 = New System.Windows.Forms.Button()
        Me.CheckCat3 = New System.Windows.Forms.CheckBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel4 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderQuote = New System.Windows.Forms.Button()
        Me.DescrCateg4 = New System.Windows.Forms.Button()
        Me.CheckCat4 = New System.Windows.Forms.CheckBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel5 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderChar = New System.Windows.Forms.Button()
        Me.DescrCateg5 = New System.Windows.Forms.Button()
        Me.CheckCat5 = New System.Windows.Forms.CheckBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel6 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderBooks = New System.Windows.Forms.Button()
        Me.DescrCateg6 = New System.Windows.Forms.Button()
        Me.CheckCat6 = New System.Windows.Forms.CheckBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.GradientPanel7 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.OrderJesus = New System.Windows.Forms.Button()
        Me.DescrCateg7 = New System.Windows.Forms.Button()
        Me.CheckCat7 = New System.Windows.Forms.CheckBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.DescrCateg0 = New System.Windows.Forms.Button()
        Me.CheckCat0 = New System.Windows.Forms.CheckBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.FaceJoueur = New System.Windows.Forms.PictureBox()
        Me.EraseAll = New System.Windows.Forms.Button()
        Me.SelectAll = New System.Windows.Forms.Button()
        Me.Starting = New System.Windows.Forms.Button()
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel9.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel10.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel12.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel13.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel14.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel2.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel3.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel4.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel5.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel6.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel7.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomJoueur
        '
        Me.NomJoueur.AcceptsReturn = True
        Me.NomJoueur.BackColor = System.Drawing.Color.Goldenrod
        Me.NomJoueur.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.NomJoueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomJoueur.ForeColor = System.Drawing.Color.White
        Me.NomJoueur.Location = New System.Drawing.Point(785, 23)
        Me.NomJoueur.Name = "NomJoueur"
        Me.NomJoueur.ReadOnly = True
        Me.NomJoueur.Size = New System.Drawing.Size(128, 26)
        Me.NomJoueur.TabIndex = 32
        Me.NomJoueur.Tag = "1"
        Me.NomJoueur.Text = "Nom du Joueur"
        Me.NomJoueur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.DarkBlue
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.White
        Me.Text1.Location = New System.Drawing.Point(785, 158)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(128, 26)
        Me.Text1.TabIndex = 33
        Me.Text1.TabStop = False
        Me.Text1.Text = "Banque Totale"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(785, 188)
        Me.Label1.MaximumSize = New System.Drawing.Size(128, 64)
        Me.Label1.MinimumSize = New System.Drawing.Size(128, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 64)
        Me.Label1.TabIndex = 36
        '
        'TextQuestion
        '
        Me.TextQuestion.AcceptsReturn = True
        Me.TextQuestion.BackColor = System.Drawing.Color.MediumBlue
        Me.TextQuestion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextQuestion.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextQuestion.ForeColor = System.Drawing.Color.White
        Me.TextQuestion.Location = New System.Drawing.Point(789, 224)
        Me.TextQuestion.Name = "TextQuestion"
        Me.TextQuestion.ReadOnly = True
        Me.TextQuestion.Size = New System.Drawing.Size(120, 25)
        Me.TextQuestion.TabIndex = 37
        Me.TextQuestion.TabStop = False
        Me.TextQuestion.Text = vbCrLf & "Questions"
        Me.TextQuestion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalData
        '
        Me.TotalData.AcceptsReturn = True
        Me.TotalData.BackColor = System.Drawing.Color.MediumBlue
        Me.TotalData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalData.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TotalData.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalData.ForeColor = System.Drawing.Color.White
        Me.TotalData.Location = New System.Drawing.Point(789, 191)
        Me.TotalData.Name = "TotalData"
        Me.TotalData.ReadOnly = True
        Me.TotalData.Size = New System.Drawing.Size(120, 37)
        Me.TotalData.TabIndex = 38
        Me.TotalData.TabStop = False
        Me.TotalData.Text = "6550"
        Me.TotalData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GradientPanel1
        '
        Me.GradientPanel1.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel1.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel1.Controls.Add(Me.DescrCateg1)
        Me.GradientPanel1.Controls.Add(Me.CheckCat1)
        Me.GradientPanel1.Controls.Add(Me.TextBox4)
        Me.GradientPanel1.Controls.Add(Me.TextBox3)
        Me.GradientPanel1.Controls.Add(Me.PictureBox1)
        Me.GradientPanel1.Controls.Add(Me.PictureBox2)
        Me.GradientPanel1.Location = New System.Drawing.Point(7, 6)
        Me.GradientPanel1.Name = "GradientPanel1"
        Me.GradientPanel1.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel1.TabIndex = 40
        '
        'DescrCateg1
        '
        Me.DescrCateg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg1.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg1.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg1.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg1.Name = "DescrCateg1"
        Me.DescrCateg1.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg1.TabIndex = 39
        Me.DescrCateg1.Tag = "1"
        Me.DescrCateg1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg1.UseVisualStyleBackColor = True
        '
        'CheckCat1
        '
        Me.CheckCat1.AutoSize = True
        Me.CheckCat1.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat1.Name = "CheckCat1"
        Me.CheckCat1.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat1.TabIndex = 36
        Me.CheckCat1.Tag = "1"
        Me.CheckCat1.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox4.Location = New System.Drawing.Point(82, 38)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(145, 26)
        Me.TextBox4.TabIndex = 35
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "(50 questions)"
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox3.Location = New System.Drawing.Point(81, 12)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(226, 26)
        Me.TextBox3.TabIndex = 34
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "Quiz de Base"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatQuizbase
        Me.PictureBox1.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'GradientPanel8
        '
        Me.GradientPanel8.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel8.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel8.Controls.Add(Me.OrderChild)
        Me.GradientPanel8.Controls.Add(Me.DescrCateg8)
        Me.GradientPanel8.Controls.Add(Me.CheckCat8)
        Me.GradientPanel8.Controls.Add(Me.TextBox1)
        Me.GradientPanel8.Controls.Add(Me.TextBox2)
        Me.GradientPanel8.Controls.Add(Me.PictureBox3)
        Me.GradientPanel8.Controls.Add(Me.PictureBox4)
        Me.GradientPanel8.Location = New System.Drawing.Point(394, 6)
        Me.GradientPanel8.Name = "GradientPanel8"
        Me.GradientPanel8.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel8.TabIndex = 47
        '
        'OrderChild
        '
        Me.OrderChild.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderChild.Location = New System.Drawing.Point(323, 4)
        Me.OrderChild.Name = "OrderChild"
        Me.OrderChild.Size = New System.Drawing.Size(27, 69)
        Me.OrderChild.TabIndex = 66
        Me.OrderChild.UseVisualStyleBackColor = True
        '
        'DescrCateg8
        '
        Me.DescrCateg8.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg8.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg8.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg8.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg8.Name = "DescrCateg8"
        Me.DescrCateg8.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg8.TabIndex = 39
        Me.DescrCateg8.Tag = "8"
        Me.DescrCateg8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg8.UseVisualStyleBackColor = True
        '
        'CheckCat8
        '
        Me.CheckCat8.AutoSize = True
        Me.CheckCat8.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat8.Name = "CheckCat8"
        Me.CheckCat8.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat8.TabIndex = 36
        Me.CheckCat8.Tag = "8"
        Me.CheckCat8.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox1.Location = New System.Drawing.Point(82, 38)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(145, 26)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "(500 questions)"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox2.Location = New System.Drawing.Point(81, 12)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(227, 26)
        Me.TextBox2.TabIndex = 34
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Le Coin des Enfants"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatEnfants
        Me.PictureBox3.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox4.TabIndex = 37
        Me.PictureBox4.TabStop = False
        '
        'GradientPanel9
        '
        Me.GradientPanel9.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel9.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel9.Controls.Add(Me.OrderPoet)
        Me.GradientPanel9.Controls.Add(Me.DescrCateg9)
        Me.GradientPanel9.Controls.Add(Me.CheckCat9)
        Me.GradientPanel9.Controls.Add(Me.TextBox5)
        Me.GradientPanel9.Controls.Add(Me.TextBox6)
        Me.GradientPanel9.Controls.Add(Me.PictureBox7)
        Me.GradientPanel9.Controls.Add(Me.PictureBox8)
        Me.GradientPanel9.Location = New System.Drawing.Point(394, 92)
        Me.GradientPanel9.Name = "GradientPanel9"
        Me.GradientPanel9.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel9.TabIndex = 50
        '
        'OrderPoet
        '
        Me.OrderPoet.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderPoet.Location = New System.Drawing.Point(323, 4)
        Me.OrderPoet.Name = "OrderPoet"
        Me.OrderPoet.Size = New System.Drawing.Size(27, 69)
        Me.OrderPoet.TabIndex = 66
        Me.OrderPoet.UseVisualStyleBackColor = True
        '
        'DescrCateg9
        '
        Me.DescrCateg9.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg9.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg9.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg9.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg9.Name = "DescrCateg9"
        Me.DescrCateg9.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg9.TabIndex = 39
        Me.DescrCateg9.Tag = "9"
        Me.DescrCateg9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg9.UseVisualStyleBackColor = True
        '
        'CheckCat9
        '
        Me.CheckCat9.AutoSize = True
        Me.CheckCat9.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat9.Name = "CheckCat9"
        Me.CheckCat9.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat9.TabIndex = 36
        Me.CheckCat9.Tag = "9"
        Me.CheckCat9.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox5.Location = New System.Drawing.Point(82, 38)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(145, 26)
        Me.TextBox5.TabIndex = 35
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "(500 questions)"
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox6.Location = New System.Drawing.Point(81, 12)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(227, 26)
        Me.TextBox6.TabIndex = 34
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Poésie et Sagesse"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatSagesse
        Me.PictureBox7.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox8.TabIndex = 37
        Me.PictureBox8.TabStop = False
        '
        'GradientPanel10
        '
        Me.GradientPanel10.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel10.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel10.Controls.Add(Me.OrderProph)
        Me.GradientPanel10.Controls.Add(Me.DescrCateg10)
        Me.GradientPanel10.Controls.Add(Me.CheckCat10)
        Me.GradientPanel10.Controls.Add(Me.TextBox7)
        Me.GradientPanel10.Controls.Add(Me.TextBox8)
        Me.GradientPanel10.Controls.Add(Me.PictureBox9)
        Me.GradientPanel10.Controls.Add(Me.PictureBox10)
        Me.GradientPanel10.Location = New System.Drawing.Point(394, 178)
        Me.GradientPanel10.Name = "GradientPanel10"
        Me.GradientPanel10.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel10.TabIndex = 51
        '
        'OrderProph
        '
        Me.OrderProph.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderProph.Location = New System.Drawing.Point(323, 4)
        Me.OrderProph.Name = "OrderProph"
        Me.OrderProph.Size = New System.Drawing.Size(27, 69)
        Me.OrderProph.TabIndex = 66
        Me.OrderProph.UseVisualStyleBackColor = True
        '
        'DescrCateg10
        '
        Me.DescrCateg10.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg10.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg10.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg10.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg10.Name = "DescrCateg10"
        Me.DescrCateg10.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg10.TabIndex = 39
        Me.DescrCateg10.Tag = "10"
        Me.DescrCateg10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg10.UseVisualStyleBackColor = True
        '
        'CheckCat10
        '
        Me.CheckCat10.AutoSize = True
        Me.CheckCat10.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat10.Name = "CheckCat10"
        Me.CheckCat10.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat10.TabIndex = 36
        Me.CheckCat10.Tag = "10"
        Me.CheckCat10.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox7.Location = New System.Drawing.Point(82, 38)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(145, 26)
        Me.TextBox7.TabIndex = 35
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "(500 questions)"
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox8.Location = New System.Drawing.Point(81, 12)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(227, 26)
        Me.TextBox8.TabIndex = 34
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "Prophéties Bibliques"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatProphete
        Me.PictureBox9.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox10.TabIndex = 37
        Me.PictureBox10.TabStop = False
        '
        'GradientPanel11
        '
        Me.GradientPanel11.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel11.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel11.Controls.Add(Me.OrderTime)
        Me.GradientPanel11.Controls.Add(Me.DescrCateg11)
        Me.GradientPanel11.Controls.Add(Me.CheckCat11)
        Me.GradientPanel11.Controls.Add(Me.TextBox9)
        Me.GradientPanel11.Controls.Add(Me.TextBox10)
        Me.GradientPanel11.Controls.Add(Me.PictureBox11)
        Me.GradientPanel11.Controls.Add(Me.PictureBox12)
        Me.GradientPanel11.Location = New System.Drawing.Point(394, 264)
        Me.GradientPanel11.Name = "GradientPanel11"
        Me.GradientPanel11.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel11.TabIndex = 52
        '
        'OrderTime
        '
        Me.OrderTime.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderTime.Location = New System.Drawing.Point(323, 4)
        Me.OrderTime.Name = "OrderTime"
        Me.OrderTime.Size = New System.Drawing.Size(27, 69)
        Me.OrderTime.TabIndex = 66
        Me.OrderTime.UseVisualStyleBackColor = True
        '
        'DescrCateg11
        '
        Me.DescrCateg11.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg11.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg11.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg11.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg11.Name = "DescrCateg11"
        Me.DescrCateg11.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg11.TabIndex = 38
        Me.DescrCateg11.Tag = "11"
        Me.DescrCateg11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg11.UseVisualStyleBackColor = True
        '
        'CheckCat11
        '
        Me.CheckCat11.AutoSize = True
        Me.CheckCat11.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat11.Name = "CheckCat11"
        Me.CheckCat11.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat11.TabIndex = 36
        Me.CheckCat11.Tag = "11"
        Me.CheckCat11.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox9.Location = New System.Drawing.Point(82, 38)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(145, 26)
        Me.TextBox9.TabIndex = 35
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "(500 questions)"
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox10.Location = New System.Drawing.Point(81, 12)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(227, 26)
        Me.TextBox10.TabIndex = 34
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "Chronologie de la Bible"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatChrono
        Me.PictureBox11.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox12.TabIndex = 37
        Me.PictureBox12.TabStop = False
        '
        'GradientPanel12
        '
        Me.GradientPanel12.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel12.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel12.Controls.Add(Me.OrderGeo)
        Me.GradientPanel12.Controls.Add(Me.DescrCateg12)
        Me.GradientPanel12.Controls.Add(Me.CheckCat12)
        Me.GradientPanel12.Controls.Add(Me.TextBox11)
        Me.GradientPanel12.Controls.Add(Me.TextBox12)
        Me.GradientPanel12.Controls.Add(Me.PictureBox13)
        Me.GradientPanel12.Controls.Add(Me.PictureBox14)
        Me.GradientPanel12.Location = New System.Drawing.Point(394, 350)
        Me.GradientPanel12.Name = "GradientPanel12"
        Me.GradientPanel12.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel12.TabIndex = 53
        '
        'OrderGeo
        '
        Me.OrderGeo.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderGeo.Location = New System.Drawing.Point(323, 4)
        Me.OrderGeo.Name = "OrderGeo"
        Me.OrderGeo.Size = New System.Drawing.Size(27, 69)
        Me.OrderGeo.TabIndex = 66
        Me.OrderGeo.UseVisualStyleBackColor = True
        '
        'DescrCateg12
        '
        Me.DescrCateg12.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg12.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg12.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg12.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg12.Name = "DescrCateg12"
        Me.DescrCateg12.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg12.TabIndex = 39
        Me.DescrCateg12.Tag = "12"
        Me.DescrCateg12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg12.UseVisualStyleBackColor = True
        '
        'CheckCat12
        '
        Me.CheckCat12.AutoSize = True
        Me.CheckCat12.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat12.Name = "CheckCat12"
        Me.CheckCat12.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat12.TabIndex = 36
        Me.CheckCat12.Tag = "12"
        Me.CheckCat12.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.AcceptsReturn = True
        Me.TextBox11.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox11.Location = New System.Drawing.Point(82, 38)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(145, 26)
        Me.TextBox11.TabIndex = 35
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "(500 questions)"
        '
        'TextBox12
        '
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox12.Location = New System.Drawing.Point(81, 12)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(227, 26)
        Me.TextBox12.TabIndex = 34
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "Géographie de la Bible"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatGeo
        Me.PictureBox13.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox14.TabIndex = 37
        Me.PictureBox14.TabStop = False
        '
        'GradientPanel13
        '
        Me.GradientPanel13.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel13.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel13.Controls.Add(Me.OrderCurio)
        Me.GradientPanel13.Controls.Add(Me.DescrCateg13)
        Me.GradientPanel13.Controls.Add(Me.CheckCat13)
        Me.GradientPanel13.Controls.Add(Me.TextBox13)
        Me.GradientPanel13.Controls.Add(Me.TextBox14)
        Me.GradientPanel13.Controls.Add(Me.PictureBox15)
        Me.GradientPanel13.Controls.Add(Me.PictureBox16)
        Me.GradientPanel13.Location = New System.Drawing.Point(394, 436)
        Me.GradientPanel13.Name = "GradientPanel13"
        Me.GradientPanel13.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel13.TabIndex = 54
        '
        'OrderCurio
        '
        Me.OrderCurio.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderCurio.Location = New System.Drawing.Point(323, 4)
        Me.OrderCurio.Name = "OrderCurio"
        Me.OrderCurio.Size = New System.Drawing.Size(27, 69)
        Me.OrderCurio.TabIndex = 66
        Me.OrderCurio.UseVisualStyleBackColor = True
        '
        'DescrCateg13
        '
        Me.DescrCateg13.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg13.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg13.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg13.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg13.Name = "DescrCateg13"
        Me.DescrCateg13.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg13.TabIndex = 39
        Me.DescrCateg13.Tag = "13"
        Me.DescrCateg13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg13.UseVisualStyleBackColor = True
        '
        'CheckCat13
        '
        Me.CheckCat13.AutoSize = True
        Me.CheckCat13.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat13.Name = "CheckCat13"
        Me.CheckCat13.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat13.TabIndex = 36
        Me.CheckCat13.Tag = "13"
        Me.CheckCat13.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.AcceptsReturn = True
        Me.TextBox13.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox13.Location = New System.Drawing.Point(82, 38)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(145, 26)
        Me.TextBox13.TabIndex = 35
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "(500 questions)"
        '
        'TextBox14
        '
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox14.Location = New System.Drawing.Point(81, 12)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(227, 26)
        Me.TextBox14.TabIndex = 34
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "Curiosités Bibliques"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatCurieux
        Me.PictureBox15.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox15.TabIndex = 0
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox16.TabIndex = 37
        Me.PictureBox16.TabStop = False
        '
        'GradientPanel14
        '
        Me.GradientPanel14.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel14.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel14.Controls.Add(Me.OrderNumb)
        Me.GradientPanel14.Controls.Add(Me.DescrCateg14)
        Me.GradientPanel14.Controls.Add(Me.CheckCat14)
        Me.GradientPanel14.Controls.Add(Me.TextBox15)
        Me.GradientPanel14.Controls.Add(Me.TextBox16)
        Me.GradientPanel14.Controls.Add(Me.PictureBox17)
        Me.GradientPanel14.Controls.Add(Me.PictureBox18)
        Me.GradientPanel14.Location = New System.Drawing.Point(394, 522)
        Me.GradientPanel14.Name = "GradientPanel14"
        Me.GradientPanel14.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel14.TabIndex = 55
        '
        'OrderNumb
        '
        Me.OrderNumb.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderNumb.Location = New System.Drawing.Point(323, 4)
        Me.OrderNumb.Name = "OrderNumb"
        Me.OrderNumb.Size = New System.Drawing.Size(27, 69)
        Me.OrderNumb.TabIndex = 66
        Me.OrderNumb.UseVisualStyleBackColor = True
        '
        'DescrCateg14
        '
        Me.DescrCateg14.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg14.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg14.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg14.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg14.Name = "DescrCateg14"
        Me.DescrCateg14.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg14.TabIndex = 39
        Me.DescrCateg14.Tag = "14"
        Me.DescrCateg14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg14.UseVisualStyleBackColor = True
        '
        'CheckCat14
        '
        Me.CheckCat14.AutoSize = True
        Me.CheckCat14.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat14.Name = "CheckCat14"
        Me.CheckCat14.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat14.TabIndex = 36
        Me.CheckCat14.Tag = "14"
        Me.CheckCat14.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox15.Location = New System.Drawing.Point(82, 38)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(145, 26)
        Me.TextBox15.TabIndex = 35
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "(500 questions)"
        '
        'TextBox16
        '
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox16.Location = New System.Drawing.Point(81, 12)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(229, 26)
        Me.TextBox16.TabIndex = 34
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "Nombres et Statistiques"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatNombres
        Me.PictureBox17.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox18.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox18.TabIndex = 37
        Me.PictureBox18.TabStop = False
        '
        'GradientPanel2
        '
        Me.GradientPanel2.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel2.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel2.Controls.Add(Me.OrderGen1)
        Me.GradientPanel2.Controls.Add(Me.DescrCateg2)
        Me.GradientPanel2.Controls.Add(Me.CheckCat2)
        Me.GradientPanel2.Controls.Add(Me.TextBox17)
        Me.GradientPanel2.Controls.Add(Me.TextBox18)
        Me.GradientPanel2.Controls.Add(Me.PictureBox19)
        Me.GradientPanel2.Controls.Add(Me.PictureBox20)
        Me.GradientPanel2.Location = New System.Drawing.Point(7, 92)
        Me.GradientPanel2.Name = "GradientPanel2"
        Me.GradientPanel2.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel2.TabIndex = 56
        '
        'OrderGen1
        '
        Me.OrderGen1.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderGen1.Location = New System.Drawing.Point(323, 4)
        Me.OrderGen1.Name = "OrderGen1"
        Me.OrderGen1.Size = New System.Drawing.Size(27, 69)
        Me.OrderGen1.TabIndex = 64
        Me.OrderGen1.UseVisualStyleBackColor = True
        '
        'DescrCateg2
        '
        Me.DescrCateg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg2.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg2.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg2.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg2.Name = "DescrCateg2"
        Me.DescrCateg2.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg2.TabIndex = 39
        Me.DescrCateg2.Tag = "2"
        Me.DescrCateg2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg2.UseVisualStyleBackColor = True
        '
        'CheckCat2
        '
        Me.CheckCat2.AutoSize = True
        Me.CheckCat2.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat2.Name = "CheckCat2"
        Me.CheckCat2.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat2.TabIndex = 36
        Me.CheckCat2.Tag = "2"
        Me.CheckCat2.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox17.Location = New System.Drawing.Point(82, 38)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(145, 26)
        Me.TextBox17.TabIndex = 35
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "(500 questions)"
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox18.Location = New System.Drawing.Point(81, 12)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(226, 26)
        Me.TextBox18.TabIndex = 34
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "Quiz Général Volume 1"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatGeneral1
        Me.PictureBox19.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox20.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox20.TabIndex = 37
        Me.PictureBox20.TabStop = False
        '
        'GradientPanel3
        '
        Me.GradientPanel3.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel3.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel3.Controls.Add(Me.OrderGen2)
        Me.GradientPanel3.Controls.Add(Me.DescrCateg3)
        Me.GradientPanel3.Controls.Add(Me.CheckCat3)
        Me.GradientPanel3.Controls.Add(Me.TextBox19)
        Me.GradientPanel3.Controls.Add(Me.TextBox20)
        Me.GradientPanel3.Controls.Add(Me.PictureBox21)
        Me.GradientPanel3.Controls.Add(Me.PictureBox22)
        Me.GradientPanel3.Location = New System.Drawing.Point(7, 178)
        Me.GradientPanel3.Name = "GradientPanel3"
        Me.GradientPanel3.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel3.TabIndex = 57
        '
        'OrderGen2
        '
        Me.OrderGen2.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderGen2.Location = New System.Drawing.Point(323, 4)
        Me.OrderGen2.Name = "OrderGen2"
        Me.OrderGen2.Size = New System.Drawing.Size(27, 69)
        Me.OrderGen2.TabIndex = 65
        Me.OrderGen2.UseVisualStyleBackColor = True
        '
        'DescrCateg3
        '
        Me.DescrCateg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg3.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg3.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg3.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg3.Name = "DescrCateg3"
        Me.DescrCateg3.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg3.TabIndex = 39
        Me.DescrCateg3.Tag = "3"
        Me.DescrCateg3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg3.UseVisualStyleBackColor = True
        '
        'CheckCat3
        '
        Me.CheckCat3.AutoSize = True
        Me.CheckCat3.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat3.Name = "CheckCat3"
        Me.CheckCat3.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat3.TabIndex = 36
        Me.CheckCat3.Tag = "3"
        Me.CheckCat3.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox19.Location = New System.Drawing.Point(82, 38)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(145, 26)
        Me.TextBox19.TabIndex = 35
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "(500 questions)"
        '
        'TextBox20
        '
        Me.TextBox20.AcceptsReturn = True
        Me.TextBox20.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox20.Location = New System.Drawing.Point(81, 12)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(227, 26)
        Me.TextBox20.TabIndex = 34
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "Quiz Général Volume 2"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatGeneral2
        Me.PictureBox21.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox22.TabIndex = 37
        Me.PictureBox22.TabStop = False
        '
        'GradientPanel4
        '
        Me.GradientPanel4.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel4.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel4.Controls.Add(Me.OrderQuote)
        Me.GradientPanel4.Controls.Add(Me.DescrCateg4)
        Me.GradientPanel4.Controls.Add(Me.CheckCat4)
        Me.GradientPanel4.Controls.Add(Me.TextBox21)
        Me.GradientPanel4.Controls.Add(Me.TextBox22)
        Me.GradientPanel4.Controls.Add(Me.PictureBox23)
        Me.GradientPanel4.Controls.Add(Me.PictureBox24)
        Me.GradientPanel4.Location = New System.Drawing.Point(7, 264)
        Me.GradientPanel4.Name = "GradientPanel4"
        Me.GradientPanel4.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel4.TabIndex = 58
        '
        'OrderQuote
        '
        Me.OrderQuote.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderQuote.Location = New System.Drawing.Point(323, 4)
        Me.OrderQuote.Name = "OrderQuote"
        Me.OrderQuote.Size = New System.Drawing.Size(27, 69)
        Me.OrderQuote.TabIndex = 66
        Me.OrderQuote.UseVisualStyleBackColor = True
        '
        'DescrCateg4
        '
        Me.DescrCateg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg4.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg4.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg4.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg4.Name = "DescrCateg4"
        Me.DescrCateg4.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg4.TabIndex = 39
        Me.DescrCateg4.Tag = "4"
        Me.DescrCateg4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg4.UseVisualStyleBackColor = True
        '
        'CheckCat4
        '
        Me.CheckCat4.AutoSize = True
        Me.CheckCat4.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat4.Name = "CheckCat4"
        Me.CheckCat4.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat4.TabIndex = 36
        Me.CheckCat4.Tag = "4"
        Me.CheckCat4.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.AcceptsReturn = True
        Me.TextBox21.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox21.Location = New System.Drawing.Point(82, 38)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(145, 26)
        Me.TextBox21.TabIndex = 35
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "(500 questions)"
        '
        'TextBox22
        '
        Me.TextBox22.AcceptsReturn = True
        Me.TextBox22.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox22.Location = New System.Drawing.Point(81, 12)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(227, 26)
        Me.TextBox22.TabIndex = 34
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "Citations Célèbres"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatCitation
        Me.PictureBox23.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox24.TabIndex = 37
        Me.PictureBox24.TabStop = False
        '
        'GradientPanel5
        '
        Me.GradientPanel5.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel5.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel5.Controls.Add(Me.OrderChar)
        Me.GradientPanel5.Controls.Add(Me.DescrCateg5)
        Me.GradientPanel5.Controls.Add(Me.CheckCat5)
        Me.GradientPanel5.Controls.Add(Me.TextBox23)
        Me.GradientPanel5.Controls.Add(Me.TextBox24)
        Me.GradientPanel5.Controls.Add(Me.PictureBox25)
        Me.GradientPanel5.Controls.Add(Me.PictureBox26)
        Me.GradientPanel5.Location = New System.Drawing.Point(7, 350)
        Me.GradientPanel5.Name = "GradientPanel5"
        Me.GradientPanel5.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel5.TabIndex = 59
        '
        'OrderChar
        '
        Me.OrderChar.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderChar.Location = New System.Drawing.Point(323, 4)
        Me.OrderChar.Name = "OrderChar"
        Me.OrderChar.Size = New System.Drawing.Size(27, 69)
        Me.OrderChar.TabIndex = 66
        Me.OrderChar.UseVisualStyleBackColor = True
        '
        'DescrCateg5
        '
        Me.DescrCateg5.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg5.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg5.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg5.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg5.Name = "DescrCateg5"
        Me.DescrCateg5.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg5.TabIndex = 39
        Me.DescrCateg5.Tag = "5"
        Me.DescrCateg5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg5.UseVisualStyleBackColor = True
        '
        'CheckCat5
        '
        Me.CheckCat5.AutoSize = True
        Me.CheckCat5.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat5.Name = "CheckCat5"
        Me.CheckCat5.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat5.TabIndex = 36
        Me.CheckCat5.Tag = "5"
        Me.CheckCat5.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.AcceptsReturn = True
        Me.TextBox23.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox23.Location = New System.Drawing.Point(82, 38)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(145, 26)
        Me.TextBox23.TabIndex = 35
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "(500 questions)"
        '
        'TextBox24
        '
        Me.TextBox24.AcceptsReturn = True
        Me.TextBox24.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox24.Location = New System.Drawing.Point(81, 12)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(227, 26)
        Me.TextBox24.TabIndex = 34
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "Personnages Bibliques"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatPerso
        Me.PictureBox25.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox26.TabIndex = 37
        Me.PictureBox26.TabStop = False
        '
        'GradientPanel6
        '
        Me.GradientPanel6.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel6.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel6.Controls.Add(Me.OrderBooks)
        Me.GradientPanel6.Controls.Add(Me.DescrCateg6)
        Me.GradientPanel6.Controls.Add(Me.CheckCat6)
        Me.GradientPanel6.Controls.Add(Me.TextBox25)
        Me.GradientPanel6.Controls.Add(Me.TextBox26)
        Me.GradientPanel6.Controls.Add(Me.PictureBox27)
        Me.GradientPanel6.Controls.Add(Me.PictureBox28)
        Me.GradientPanel6.Location = New System.Drawing.Point(7, 436)
        Me.GradientPanel6.Name = "GradientPanel6"
        Me.GradientPanel6.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel6.TabIndex = 60
        '
        'OrderBooks
        '
        Me.OrderBooks.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderBooks.Location = New System.Drawing.Point(323, 4)
        Me.OrderBooks.Name = "OrderBooks"
        Me.OrderBooks.Size = New System.Drawing.Size(27, 69)
        Me.OrderBooks.TabIndex = 66
        Me.OrderBooks.UseVisualStyleBackColor = True
        '
        'DescrCateg6
        '
        Me.DescrCateg6.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg6.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg6.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg6.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg6.Name = "DescrCateg6"
        Me.DescrCateg6.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg6.TabIndex = 39
        Me.DescrCateg6.Tag = "6"
        Me.DescrCateg6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg6.UseVisualStyleBackColor = True
        '
        'CheckCat6
        '
        Me.CheckCat6.AutoSize = True
        Me.CheckCat6.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat6.Name = "CheckCat6"
        Me.CheckCat6.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat6.TabIndex = 36
        Me.CheckCat6.Tag = "6"
        Me.CheckCat6.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.AcceptsReturn = True
        Me.TextBox25.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox25.Location = New System.Drawing.Point(82, 38)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(145, 26)
        Me.TextBox25.TabIndex = 35
        Me.TextBox25.TabStop = False
        Me.TextBox25.Text = "(500 questions)"
        '
        'TextBox26
        '
        Me.TextBox26.AcceptsReturn = True
        Me.TextBox26.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox26.Location = New System.Drawing.Point(81, 12)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(227, 26)
        Me.TextBox26.TabIndex = 34
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "Livres de la Bible"
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatLivres
        Me.PictureBox27.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox27.TabIndex = 0
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox28.TabIndex = 37
        Me.PictureBox28.TabStop = False
        '
        'GradientPanel7
        '
        Me.GradientPanel7.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel7.Border3DStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.GradientPanel7.Controls.Add(Me.OrderJesus)
        Me.GradientPanel7.Controls.Add(Me.DescrCateg7)
        Me.GradientPanel7.Controls.Add(Me.CheckCat7)
        Me.GradientPanel7.Controls.Add(Me.TextBox27)
        Me.GradientPanel7.Controls.Add(Me.TextBox28)
        Me.GradientPanel7.Controls.Add(Me.PictureBox29)
        Me.GradientPanel7.Controls.Add(Me.PictureBox30)
        Me.GradientPanel7.Location = New System.Drawing.Point(7, 522)
        Me.GradientPanel7.Name = "GradientPanel7"
        Me.GradientPanel7.Size = New System.Drawing.Size(358, 82)
        Me.GradientPanel7.TabIndex = 61
        '
        'OrderJesus
        '
        Me.OrderJesus.Image = Global.ArmureDeluxe.My.Resources.Resources.Order
        Me.OrderJesus.Location = New System.Drawing.Point(323, 4)
        Me.OrderJesus.Name = "OrderJesus"
        Me.OrderJesus.Size = New System.Drawing.Size(27, 69)
        Me.OrderJesus.TabIndex = 66
        Me.OrderJesus.UseVisualStyleBackColor = True
        '
        'DescrCateg7
        '
        Me.DescrCateg7.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg7.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg7.Image = Global.ArmureDeluxe.My.Resources.Resources.QMark
        Me.DescrCateg7.Location = New System.Drawing.Point(256, 41)
        Me.DescrCateg7.Name = "DescrCateg7"
        Me.DescrCateg7.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg7.TabIndex = 39
        Me.DescrCateg7.Tag = "7"
        Me.DescrCateg7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg7.UseVisualStyleBackColor = True
        '
        'CheckCat7
        '
        Me.CheckCat7.AutoSize = True
        Me.CheckCat7.Location = New System.Drawing.Point(329, 31)
        Me.CheckCat7.Name = "CheckCat7"
        Me.CheckCat7.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat7.TabIndex = 36
        Me.CheckCat7.Tag = "7"
        Me.CheckCat7.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.AcceptsReturn = True
        Me.TextBox27.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox27.Location = New System.Drawing.Point(82, 38)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(145, 26)
        Me.TextBox27.TabIndex = 35
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = "(500 questions)"
        '
        'TextBox28
        '
        Me.TextBox28.AcceptsReturn = True
        Me.TextBox28.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox28.Location = New System.Drawing.Point(81, 12)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(227, 26)
        Me.TextBox28.TabIndex = 34
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "La Vie de Jésus"
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.ArmureDeluxe.My.Resources.Resources.MCatJesus
        Me.PictureBox29.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox29.TabIndex = 0
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Location = New System.Drawing.Point(313, 4)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(6, 70)
        Me.PictureBox30.TabIndex = 37
        Me.PictureBox30.TabStop = False
        '
        'DescrCateg0
        '
        Me.DescrCateg0.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg0.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg0.Location = New System.Drawing.Point(920, 606)
        Me.DescrCateg0.Name = "DescrCateg0"
        Me.DescrCateg0.Size = New System.Drawing.Size(1, 1)
        Me.DescrCateg0.TabIndex = 62
        Me.DescrCateg0.Tag = "0"
        Me.DescrCateg0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg0.UseVisualStyleBackColor = True
        Me.DescrCateg0.Visible = False
        '
        'CheckCat0
        '
        Me.CheckCat0.AutoSize = True
        Me.CheckCat0.Location = New System.Drawing.Point(894, 596)
        Me.CheckCat0.Name = "CheckCat0"
        Me.CheckCat0.Size = New System.Drawing.Size(15, 14)
        Me.CheckCat0.TabIndex = 63
        Me.CheckCat0.Tag = "0"
        Me.CheckCat0.UseVisualStyleBackColor = True
        Me.CheckCat0.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.MediumBlue
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(762, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 599)
        Me.PictureBox6.TabIndex = 49
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.MediumBlue
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(375, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 599)
        Me.PictureBox5.TabIndex = 48
        Me.PictureBox5.TabStop = False
        '
        'FaceJoueur
        '
        Me.FaceJoueur.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaceJoueur.Image = CType(resources.GetObject("FaceJoueur.Image"), System.Drawing.Image)
        Me.FaceJoueur.Location = New System.Drawing.Point(805, 54)
        Me.FaceJoueur.Name = "FaceJoueur"
        Me.FaceJoueur.Size = New System.Drawing.Size(90, 90)
        Me.FaceJoueur.TabIndex = 34
        Me.FaceJoueur.TabStop = False
        Me.FaceJoueur.Tag = "1"
        '
        'EraseAll
        '
        Me.EraseAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EraseAll.ForeColor = System.Drawing.Color.MediumBlue
        Me.EraseAll.Image = Global.ArmureDeluxe.My.Resources.Resources.Uncheck
        Me.EraseAll.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EraseAll.Location = New System.Drawing.Point(785, 380)
        Me.EraseAll.Name = "EraseAll"
        Me.EraseAll.Size = New System.Drawing.Size(128, 99)
        Me.EraseAll.TabIndex = 31
        Me.EraseAll.Text = "    Effacer     les Choix"
        Me.EraseAll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EraseAll.UseVisualStyleBackColor = True
        '
        'SelectAll
        '
        Me.SelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAll.ForeColor = System.Drawing.Color.MediumBlue
        Me.SelectAll.Image = Global.ArmureDeluxe.My.Resources.Resources.Check
        Me.SelectAll.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SelectAll.Location = New System.Drawing.Point(785, 269)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(128, 99)
        Me.SelectAll.TabIndex = 30
        Me.SelectAll.Text = "Toutes Catégories"
        Me.SelectAll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'Starting
        '
        Me.Starting.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Starting.ForeColor = System.Drawing.Color.MediumBlue
        Me.Starting.Image = Global.ArmureDeluxe.My.Resources.Resources.QueteBouton
        Me.Starting.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Starting.Location = New System.Drawing.Point(785, 491)
        Me.Starting.Name = "Starting"
        Me.Starting.Size = New System.Drawing.Size(128, 99)
        Me.Starting.TabIndex = 2
        Me.Starting.Text = " Poursuivre      la Quête  "
        Me.Starting.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Starting.UseVisualStyleBackColor = True
        '
        'Categorie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 611)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckCat0)
        Me.Controls.Add(Me.DescrCateg0)
        Me.Controls.Add(Me.GradientPanel7)
        Me.Controls.Add(Me.GradientPanel6)
        Me.Controls.Add(Me.GradientPanel5)
        Me.Controls.Add(Me.GradientPanel4)
        Me.Controls.Add(Me.GradientPanel3)
        Me.Controls.Add(Me.GradientPanel2)
        Me.Controls.Add(Me.GradientPanel14)
        Me.Controls.Add(Me.GradientPanel13)
        Me.Controls.Add(Me.GradientPanel12)
        Me.Controls.Add(Me.GradientPanel11)
        Me.Controls.Add(Me.GradientPanel10)
        Me.Controls.Add(Me.GradientPanel9)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.GradientPanel8)
        Me.Controls.Add(Me.GradientPanel1)
        Me.Controls.Add(Me.TotalData)
        Me.Controls.Add(Me.TextQuestion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FaceJoueur)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.NomJoueur)
        Me.Controls.Add(Me.EraseAll)
        Me.Controls.Add(Me.SelectAll)
        Me.Controls.Add(Me.Starting)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(941, 649)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(941, 649)
        Me.Name = "Categorie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Categorie"
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel1.ResumeLayout(False)
        Me.GradientPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel8.ResumeLayout(False)
        Me.GradientPanel8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel9.ResumeLayout(False)
        Me.GradientPanel9.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel10.ResumeLayout(False)
        Me.GradientPanel10.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel11.ResumeLayout(False)
        Me.GradientPanel11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel12.ResumeLayout(False)
        Me.GradientPanel12.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel13.ResumeLayout(False)
        Me.GradientPanel13.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel14.ResumeLayout(False)
        Me.GradientPanel14.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel2.ResumeLayout(False)
        Me.GradientPanel2.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel3.ResumeLayout(False)
        Me.GradientPanel3.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel4.ResumeLayout(False)
        Me.GradientPanel4.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel5.ResumeLayout(False)
        Me.GradientPanel5.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel6.ResumeLayout(False)
        Me.GradientPanel6.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel7.ResumeLayout(False)
        Me.GradientPanel7.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
