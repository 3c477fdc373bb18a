Partial Class Question
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Question))
        Me.GradientPanel2 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.Resul4 = New System.Windows.Forms.TextBox()
        Me.Resul3 = New System.Windows.Forms.TextBox()
        Me.Resul2 = New System.Windows.Forms.TextBox()
        Me.Resul1 = New System.Windows.Forms.TextBox()
        Me.RepCadre4 = New System.Windows.Forms.TextBox()
        Me.RepCadre3 = New System.Windows.Forms.TextBox()
        Me.RepCadre2 = New System.Windows.Forms.TextBox()
        Me.RepCadre1 = New System.Windows.Forms.TextBox()
        Me.LabelNo4 = New System.Windows.Forms.Label()
        Me.LabelNo2 = New System.Windows.Forms.Label()
        Me.LabelNo3 = New System.Windows.Forms.Label()
        Me.Answer4 = New System.Windows.Forms.RadioButton()
        Me.Answer3 = New System.Windows.Forms.RadioButton()
        Me.Answer2 = New System.Windows.Forms.RadioButton()
        Me.AnswText4 = New System.Windows.Forms.TextBox()
        Me.AnswText3 = New System.Windows.Forms.TextBox()
        Me.AnswText2 = New System.Windows.Forms.TextBox()
        Me.AnswText1 = New System.Windows.Forms.TextBox()
        Me.LabelNo1 = New System.Windows.Forms.Label()
        Me.Answer1 = New System.Windows.Forms.RadioButton()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.QuesText = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.GradientPanel3 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.LetOrdi = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Refer = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Answer0 = New System.Windows.Forms.RadioButton()
        Me.AnswText0 = New System.Windows.Forms.TextBox()
        Me.LabelNo0 = New System.Windows.Forms.Label()
        Me.RepCadre0 = New System.Windows.Forms.TextBox()
        Me.Resul0 = New System.Windows.Forms.TextBox()
        Me.GradientPanel1 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.GradientPanel7 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GradientPanel6 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.Meter6 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.Meter5 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.Meter4 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.Meter3 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.Meter2 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.Meter1 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.TiShoes = New System.Windows.Forms.PictureBox()
        Me.TiShield = New System.Windows.Forms.PictureBox()
        Me.TiSword = New System.Windows.Forms.PictureBox()
        Me.TiBelt = New System.Windows.Forms.PictureBox()
        Me.TiBreast = New System.Windows.Forms.PictureBox()
        Me.TiHelmet = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GradientPanel5 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MeterOverall = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.GradientPanel4 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.NomJoueur = New System.Windows.Forms.Label()
        Me.FaceJoueur = New System.Windows.Forms.PictureBox()
        Me.Meter0 = New Syncfusion.Windows.Forms.Tools.ProgressBarAdv()
        Me.GradientPanel8 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.WrongAns = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RightAns = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WrongShoe = New System.Windows.Forms.PictureBox()
        Me.RightShoe = New System.Windows.Forms.PictureBox()
        Me.WrongShie = New System.Windows.Forms.PictureBox()
        Me.RightShie = New System.Windows.Forms.PictureBox()
        Me.WrongSwor = New System.Windows.Forms.PictureBox()
        Me.RightSwor = New System.Windows.Forms.PictureBox()
        Me.WrongBelt = New System.Windows.Forms.PictureBox()
        Me.RightBelt = New System.Windows.Forms.PictureBox()
        Me.WrongBrea = New System.Windows.Forms.PictureBox()
        Me.RightBrea = New System.Windows.Forms.PictureBox()
        Me.WrongHelm = New System.Windows.Forms.PictureBox()
        Me.RightHelm = New System.Windows.Forms.PictureBox()
        Me.TiShoes2 = New System.Windows.Forms.PictureBox()
        Me.TiShield2 = New System.Windows.Forms.PictureBox()
        Me.TiSword2 = New System.Windows.Forms.PictureBox()
        Me.TiBelt2 = New System.Windows.Forms.PictureBox()
        Me.TiBreast2 = New System.Windows.Forms.PictureBox()
        Me.Emoticon = New System.Windows.Forms.PictureBox()
        Me.TiHelmet2 = New System.Windows.Forms.PictureBox()
        Me.CarteMin = New System.Windows.Forms.PictureBox()
        Me.GradientPanel9 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.PicCateg = New System.Windows.Forms.PictureBox()
        Me.PicBann = New System.Windows.Forms.PictureBox()
        Me.GradientPanel10 = New Syncfusion.Windows.Forms.Tools.GradientPanel()
        Me.HelpAngel = New System.Windows.Forms.Button()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Sortie = New System.Windows.Forms.Button()
        Me.TagHS = New System.Windows.Forms.Label()
        Me.TagHS2 = New System.Windows.Forms.Label()
        Me.TagBR = New System.Windows.Forms.Label()
        Me.TagBR2 = New System.Windows.Forms.Label()
        Me.TagBT = New System.Windows.Forms.Label()
        Me.TagBT2 = New System.Windows.Forms.Label()
        Me.TagSS = New System.Windows.Forms.Label()
        Me.TagSS2 = New System.Windows.Forms.Label()
        Me.TagSF = New System.Windows.Forms.Label()
        Me.TagSF2 = New System.Windows.Forms.Label()
        Me.TagSP = New System.Windows.Forms.Label()
        Me.TagSP2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel2.SuspendLayout()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel1.SuspendLayout()
        CType(Me.GradientPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel6.SuspendLayout()
        CType(Me.Meter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiShoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiSword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiBreast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiHelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel5.SuspendLayout()
        CType(Me.MeterOverall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel4.SuspendLayout()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meter0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel8.SuspendLayout()
        CType(Me.WrongShoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightShoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongShie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightShie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongSwor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightSwor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightBelt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongBrea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightBrea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WrongHelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightHelm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiShoes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiShield2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiSword2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiBelt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiBreast2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emoticon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiHelmet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarteMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel9.SuspendLayout()
        CType(Me.PicCateg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBann, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel10.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GradientPanel2
        '
        Me.GradientPanel2.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel2.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel2.BorderSingle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.GradientPanel2.Controls.Add(Me.Resul4)
        Me.GradientPanel2.Controls.Add(Me.Resul3)
        Me.GradientPanel2.Controls.Add(Me.Resul2)
        Me.GradientPanel2.Controls.Add(Me.Resul1)
        Me.GradientPanel2.Controls.Add(Me.RepCadre4)
        Me.GradientPanel2.Controls.Add(Me.RepCadre3)
        Me.GradientPanel2.Controls.Add(Me.RepCadre2)
        Me.GradientPanel2.Controls.Add(Me.RepCadre1)
        Me.GradientPanel2.Controls.Add(Me.LabelNo4)
        Me.GradientPanel2.Controls.Add(Me.LabelNo2)
        Me.GradientPanel2.Controls.Add(Me.LabelNo3)
        Me.GradientPanel2.Controls.Add(Me.Answer4)
        Me.GradientPanel2.Controls.Add(Me.Answer3)
        Me.GradientPanel2.Controls.Add(Me.Answer2)
        Me.GradientPanel2.Controls.Add(Me.AnswText4)
        Me.GradientPanel2.Controls.Add(Me.AnswText3)
        Me.GradientPanel2.Controls.Add(Me.AnswText2)
        Me.GradientPanel2.Controls.Add(Me.AnswText1)
        Me.GradientPanel2.Controls.Add(Me.LabelNo1)
        Me.GradientPanel2.Controls.Add(Me.Answer1)
        Me.GradientPanel2.Controls.Add(Me.TextBox5)
        Me.GradientPanel2.Controls.Add(Me.TextBox4)
        Me.GradientPanel2.Controls.Add(Me.TextBox3)
        Me.GradientPanel2.Controls.Add(Me.QuesText)
        Me.GradientPanel2.Controls.Add(Me.TextBox2)
        Me.GradientPanel2.Controls.Add(Me.TextBox6)
        Me.GradientPanel2.Location = New System.Drawing.Point(177, 176)
        Me.GradientPanel2.Name = "GradientPanel2"
        Me.GradientPanel2.Size = New System.Drawing.Size(554, 308)
        Me.GradientPanel2.TabIndex = 33
        '
        'Resul4
        '
        Me.Resul4.BackColor = System.Drawing.Color.DarkCyan
        Me.Resul4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Resul4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resul4.ForeColor = System.Drawing.Color.White
        Me.Resul4.Location = New System.Drawing.Point(10, 248)
        Me.Resul4.Multiline = True
        Me.Resul4.Name = "Resul4"
        Me.Resul4.ReadOnly = True
        Me.Resul4.Size = New System.Drawing.Size(85, 46)
        Me.Resul4.TabIndex = 30
        Me.Resul4.TabStop = False
        Me.Resul4.Tag = "4"
        Me.Resul4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resul3
        '
        Me.Resul3.BackColor = System.Drawing.Color.DarkCyan
        Me.Resul3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Resul3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resul3.ForeColor = System.Drawing.Color.White
        Me.Resul3.Location = New System.Drawing.Point(10, 194)
        Me.Resul3.Multiline = True
        Me.Resul3.Name = "Resul3"
        Me.Resul3.ReadOnly = True
        Me.Resul3.Size = New System.Drawing.Size(85, 46)
        Me.Resul3.TabIndex = 29
        Me.Resul3.TabStop = False
        Me.Resul3.Tag = "3"
        Me.Resul3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resul2
        '
        Me.Resul2.BackColor = System.Drawing.Color.DarkCyan
        Me.Resul2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Resul2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resul2.ForeColor = System.Drawing.Color.White
        Me.Resul2.Location = New System.Drawing.Point(10, 140)
        Me.Resul2.Multiline = True
        Me.Resul2.Name = "Resul2"
        Me.Resul2.ReadOnly = True
        Me.Resul2.Size = New System.Drawing.Size(85, 46)
        Me.Resul2.TabIndex = 28
        Me.Resul2.TabStop = False
        Me.Resul2.Tag = "2"
        Me.Resul2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resul1
        '
        Me.Resul1.BackColor = System.Drawing.Color.DarkCyan
        Me.Resul1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Resul1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resul1.ForeColor = System.Drawing.Color.White
        Me.Resul1.Location = New System.Drawing.Point(10, 86)
        Me.Resul1.Multiline = True
        Me.Resul1.Name = "Resul1"
        Me.Resul1.ReadOnly = True
        Me.Resul1.Size = New System.Drawing.Size(85, 46)
        Me.Resul1.TabIndex = 27
        Me.Resul1.TabStop = False
        Me.Resul1.Tag = "1"
        Me.Resul1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RepCadre4
        '
        Me.RepCadre4.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre4.ForeColor = System.Drawing.Color.White
        Me.RepCadre4.Location = New System.Drawing.Point(8, 246)
        Me.RepCadre4.Multiline = True
        Me.RepCadre4.Name = "RepCadre4"
        Me.RepCadre4.ReadOnly = True
        Me.RepCadre4.Size = New System.Drawing.Size(89, 50)
        Me.RepCadre4.TabIndex = 26
        Me.RepCadre4.TabStop = False
        Me.RepCadre4.Tag = "4"
        Me.RepCadre4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RepCadre3
        '
        Me.RepCadre3.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre3.ForeColor = System.Drawing.Color.White
        Me.RepCadre3.Location = New System.Drawing.Point(8, 192)
        Me.RepCadre3.Multiline = True
        Me.RepCadre3.Name = "RepCadre3"
        Me.RepCadre3.ReadOnly = True
        Me.RepCadre3.Size = New System.Drawing.Size(89, 50)
        Me.RepCadre3.TabIndex = 25
        Me.RepCadre3.TabStop = False
        Me.RepCadre3.Tag = "3"
        Me.RepCadre3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RepCadre2
        '
        Me.RepCadre2.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre2.ForeColor = System.Drawing.Color.White
        Me.RepCadre2.Location = New System.Drawing.Point(8, 138)
        Me.RepCadre2.Multiline = True
        Me.RepCadre2.Name = "RepCadre2"
        Me.RepCadre2.ReadOnly = True
        Me.RepCadre2.Size = New System.Drawing.Size(89, 50)
        Me.RepCadre2.TabIndex = 24
        Me.RepCadre2.TabStop = False
        Me.RepCadre2.Tag = "2"
        Me.RepCadre2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RepCadre1
        '
        Me.RepCadre1.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre1.ForeColor = System.Drawing.Color.White
        Me.RepCadre1.Location = New System.Drawing.Point(8, 84)
        Me.RepCadre1.Multiline = True
        Me.RepCadre1.Name = "RepCadre1"
        Me.RepCadre1.ReadOnly = True
        Me.RepCadre1.Size = New System.Drawing.Size(89, 50)
        Me.RepCadre1.TabIndex = 23
        Me.RepCadre1.TabStop = False
        Me.RepCadre1.Tag = "1"
        Me.RepCadre1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelNo4
        '
        Me.LabelNo4.AutoSize = True
        Me.LabelNo4.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo4.ForeColor = System.Drawing.Color.White
        Me.LabelNo4.Location = New System.Drawing.Point(49, 246)
        Me.LabelNo4.MaximumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo4.MinimumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo4.Name = "LabelNo4"
        Me.LabelNo4.Size = New System.Drawing.Size(48, 48)
        Me.LabelNo4.TabIndex = 22
        Me.LabelNo4.Tag = "4"
        Me.LabelNo4.Text = " d"
        '
        'LabelNo2
        '
        Me.LabelNo2.AutoSize = True
        Me.LabelNo2.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo2.ForeColor = System.Drawing.Color.White
        Me.LabelNo2.Location = New System.Drawing.Point(49, 138)
        Me.LabelNo2.MaximumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo2.MinimumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo2.Name = "LabelNo2"
        Me.LabelNo2.Size = New System.Drawing.Size(48, 48)
        Me.LabelNo2.TabIndex = 21
        Me.LabelNo2.Tag = "2"
        Me.LabelNo2.Text = " b"
        '
        'LabelNo3
        '
        Me.LabelNo3.AutoSize = True
        Me.LabelNo3.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo3.ForeColor = System.Drawing.Color.White
        Me.LabelNo3.Location = New System.Drawing.Point(48, 193)
        Me.LabelNo3.MaximumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo3.MinimumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo3.Name = "LabelNo3"
        Me.LabelNo3.Size = New System.Drawing.Size(48, 48)
        Me.LabelNo3.TabIndex = 19
        Me.LabelNo3.Tag = "3"
        Me.LabelNo3.Text = " c "
        '
        'Answer4
        '
        Me.Answer4.AutoSize = True
        Me.Answer4.Location = New System.Drawing.Point(21, 263)
        Me.Answer4.Name = "Answer4"
        Me.Answer4.Size = New System.Drawing.Size(14, 13)
        Me.Answer4.TabIndex = 17
        Me.Answer4.TabStop = True
        Me.Answer4.Tag = "4"
        Me.Answer4.UseVisualStyleBackColor = True
        '
        'Answer3
        '
        Me.Answer3.AutoSize = True
        Me.Answer3.Location = New System.Drawing.Point(21, 209)
        Me.Answer3.Name = "Answer3"
        Me.Answer3.Size = New System.Drawing.Size(14, 13)
        Me.Answer3.TabIndex = 16
        Me.Answer3.TabStop = True
        Me.Answer3.Tag = "3"
        Me.Answer3.UseVisualStyleBackColor = True
        '
        'Answer2
        '
        Me.Answer2.AutoSize = True
        Me.Answer2.Location = New System.Drawing.Point(21, 155)
        Me.Answer2.Name = "Answer2"
        Me.Answer2.Size = New System.Drawing.Size(14, 13)
        Me.Answer2.TabIndex = 15
        Me.Answer2.TabStop = True
        Me.Answer2.Tag = "2"
        Me.Answer2.UseVisualStyleBackColor = True
        '
        'AnswText4
        '
        Me.AnswText4.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText4.ForeColor = System.Drawing.Color.White
        Me.AnswText4.Location = New System.Drawing.Point(111, 249)
        Me.AnswText4.Multiline = True
        Me.AnswText4.Name = "AnswText4"
        Me.AnswText4.ReadOnly = True
        Me.AnswText4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AnswText4.Size = New System.Drawing.Size(429, 44)
        Me.AnswText4.TabIndex = 14
        Me.AnswText4.TabStop = False
        Me.AnswText4.Tag = "4"
        '
        'AnswText3
        '
        Me.AnswText3.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText3.ForeColor = System.Drawing.Color.White
        Me.AnswText3.Location = New System.Drawing.Point(111, 195)
        Me.AnswText3.Multiline = True
        Me.AnswText3.Name = "AnswText3"
        Me.AnswText3.ReadOnly = True
        Me.AnswText3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AnswText3.Size = New System.Drawing.Size(429, 44)
        Me.AnswText3.TabIndex = 13
        Me.AnswText3.TabStop = False
        Me.AnswText3.Tag = "3"
        '
        'AnswText2
        '
        Me.AnswText2.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText2.ForeColor = System.Drawing.Color.White
        Me.AnswText2.Location = New System.Drawing.Point(111, 141)
        Me.AnswText2.Multiline = True
        Me.AnswText2.Name = "AnswText2"
        Me.AnswText2.ReadOnly = True
        Me.AnswText2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AnswText2.Size = New System.Drawing.Size(429, 44)
        Me.AnswText2.TabIndex = 12
        Me.AnswText2.TabStop = False
        Me.AnswText2.Tag = "2"
        '
        'AnswText1
        '
        Me.AnswText1.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText1.ForeColor = System.Drawing.Color.White
        Me.AnswText1.Location = New System.Drawing.Point(111, 87)
        Me.AnswText1.Multiline = True
        Me.AnswText1.Name = "AnswText1"
        Me.AnswText1.ReadOnly = True
        Me.AnswText1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AnswText1.Size = New System.Drawing.Size(429, 44)
        Me.AnswText1.TabIndex = 11
        Me.AnswText1.TabStop = False
        Me.AnswText1.Tag = "1"
        '
        'LabelNo1
        '
        Me.LabelNo1.AutoSize = True
        Me.LabelNo1.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo1.ForeColor = System.Drawing.Color.White
        Me.LabelNo1.Location = New System.Drawing.Point(48, 85)
        Me.LabelNo1.MaximumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo1.MinimumSize = New System.Drawing.Size(48, 48)
        Me.LabelNo1.Name = "LabelNo1"
        Me.LabelNo1.Size = New System.Drawing.Size(48, 48)
        Me.LabelNo1.TabIndex = 10
        Me.LabelNo1.Tag = "1"
        Me.LabelNo1.Text = " a "
        '
        'Answer1
        '
        Me.Answer1.AutoSize = True
        Me.Answer1.Location = New System.Drawing.Point(21, 101)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.Size = New System.Drawing.Size(14, 13)
        Me.Answer1.TabIndex = 9
        Me.Answer1.TabStop = True
        Me.Answer1.Tag = "1"
        Me.Answer1.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(102, 246)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(441, 50)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(102, 192)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(441, 50)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(102, 138)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(441, 50)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QuesText
        '
        Me.QuesText.BackColor = System.Drawing.Color.MediumBlue
        Me.QuesText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuesText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuesText.ForeColor = System.Drawing.Color.White
        Me.QuesText.Location = New System.Drawing.Point(17, 11)
        Me.QuesText.Multiline = True
        Me.QuesText.Name = "QuesText"
        Me.QuesText.ReadOnly = True
        Me.QuesText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QuesText.Size = New System.Drawing.Size(523, 64)
        Me.QuesText.TabIndex = 5
        Me.QuesText.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(102, 84)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(441, 50)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(8, 8)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(535, 70)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.TabStop = False
        '
        'GradientPanel3
        '
        Me.GradientPanel3.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel3.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel3.BorderSingle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.GradientPanel3.Controls.Add(Me.LetOrdi)
        Me.GradientPanel3.Controls.Add(Me.TextBox12)
        Me.GradientPanel3.Controls.Add(Me.TextBox11)
        Me.GradientPanel3.Controls.Add(Me.PictureBox2)
        Me.GradientPanel3.Controls.Add(Me.Refer)
        Me.GradientPanel3.Controls.Add(Me.TextBox7)
        Me.GradientPanel3.Location = New System.Drawing.Point(177, 492)
        Me.GradientPanel3.Name = "GradientPanel3"
        Me.GradientPanel3.Size = New System.Drawing.Size(554, 65)
        Me.GradientPanel3.TabIndex = 34
        '
        'LetOrdi
        '
        Me.LetOrdi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetOrdi.ForeColor = System.Drawing.Color.MediumBlue
        Me.LetOrdi.Location = New System.Drawing.Point(8, 6)
        Me.LetOrdi.Name = "LetOrdi"
        Me.LetOrdi.Size = New System.Drawing.Size(535, 50)
        Me.LetOrdi.TabIndex = 21
        Me.LetOrdi.Text = "Cliquez ici pour laisser Jean répondre à cette question..."
        Me.LetOrdi.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.DarkCyan
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(89, 10)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox12.MaximumSize = New System.Drawing.Size(92, 42)
        Me.TextBox12.MinimumSize = New System.Drawing.Size(92, 42)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(92, 42)
        Me.TextBox12.TabIndex = 20
        Me.TextBox12.TabStop = False
        Me.TextBox12.Tag = "4"
        Me.TextBox12.Text = "Référence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Biblique"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.DarkCyan
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(86, 6)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(98, 50)
        Me.TextBox11.TabIndex = 19
        Me.TextBox11.TabStop = False
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Refer3
        Me.PictureBox2.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 50)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'Refer
        '
        Me.Refer.BackColor = System.Drawing.Color.MediumBlue
        Me.Refer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Refer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Refer.ForeColor = System.Drawing.Color.White
        Me.Refer.Location = New System.Drawing.Point(199, 9)
        Me.Refer.Multiline = True
        Me.Refer.Name = "Refer"
        Me.Refer.ReadOnly = True
        Me.Refer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Refer.Size = New System.Drawing.Size(341, 44)
        Me.Refer.TabIndex = 16
        Me.Refer.TabStop = False
        Me.Refer.Tag = "4"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(190, 6)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(353, 50)
        Me.TextBox7.TabIndex = 5
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Answer0
        '
        Me.Answer0.AutoSize = True
        Me.Answer0.Location = New System.Drawing.Point(7, 6)
        Me.Answer0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.Answer0.Name = "Answer0"
        Me.Answer0.Size = New System.Drawing.Size(1, 1)
        Me.Answer0.TabIndex = 35
        Me.Answer0.TabStop = True
        Me.Answer0.Tag = ""
        Me.Answer0.UseVisualStyleBackColor = True
        Me.Answer0.Visible = False
        '
        'AnswText0
        '
        Me.AnswText0.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText0.ForeColor = System.Drawing.Color.White
        Me.AnswText0.Location = New System.Drawing.Point(26, 5)
        Me.AnswText0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.AnswText0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.AnswText0.Multiline = True
        Me.AnswText0.Name = "AnswText0"
        Me.AnswText0.ReadOnly = True
        Me.AnswText0.Size = New System.Drawing.Size(1, 1)
        Me.AnswText0.TabIndex = 37
        Me.AnswText0.TabStop = False
        Me.AnswText0.Tag = ""
        Me.AnswText0.Visible = False
        '
        'LabelNo0
        '
        Me.LabelNo0.AutoSize = True
        Me.LabelNo0.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo0.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo0.ForeColor = System.Drawing.Color.White
        Me.LabelNo0.Location = New System.Drawing.Point(15, 3)
        Me.LabelNo0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.LabelNo0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.LabelNo0.Name = "LabelNo0"
        Me.LabelNo0.Size = New System.Drawing.Size(1, 1)
        Me.LabelNo0.TabIndex = 38
        Me.LabelNo0.Tag = ""
        Me.LabelNo0.Visible = False
        '
        'RepCadre0
        '
        Me.RepCadre0.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RepCadre0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre0.ForeColor = System.Drawing.Color.White
        Me.RepCadre0.Location = New System.Drawing.Point(37, 4)
        Me.RepCadre0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.RepCadre0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RepCadre0.Multiline = True
        Me.RepCadre0.Name = "RepCadre0"
        Me.RepCadre0.ReadOnly = True
        Me.RepCadre0.Size = New System.Drawing.Size(1, 1)
        Me.RepCadre0.TabIndex = 39
        Me.RepCadre0.TabStop = False
        Me.RepCadre0.Tag = ""
        Me.RepCadre0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RepCadre0.Visible = False
        '
        'Resul0
        '
        Me.Resul0.BackColor = System.Drawing.Color.DarkCyan
        Me.Resul0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Resul0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resul0.ForeColor = System.Drawing.Color.White
        Me.Resul0.Location = New System.Drawing.Point(48, 3)
        Me.Resul0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.Resul0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Resul0.Multiline = True
        Me.Resul0.Name = "Resul0"
        Me.Resul0.ReadOnly = True
        Me.Resul0.Size = New System.Drawing.Size(1, 1)
        Me.Resul0.TabIndex = 40
        Me.Resul0.TabStop = False
        Me.Resul0.Tag = ""
        Me.Resul0.Visible = False
        '
        'GradientPanel1
        '
        Me.GradientPanel1.BackColor = System.Drawing.Color.Silver
        Me.GradientPanel1.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel1.Controls.Add(Me.GradientPanel7)
        Me.GradientPanel1.Controls.Add(Me.GradientPanel6)
        Me.GradientPanel1.Controls.Add(Me.GradientPanel5)
        Me.GradientPanel1.Controls.Add(Me.GradientPanel4)
        Me.GradientPanel1.Controls.Add(Me.FaceJoueur)
        Me.GradientPanel1.Location = New System.Drawing.Point(12, 11)
        Me.GradientPanel1.Name = "GradientPanel1"
        Me.GradientPanel1.Size = New System.Drawing.Size(154, 546)
        Me.GradientPanel1.TabIndex = 41
        '
        'GradientPanel7
        '
        Me.GradientPanel7.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel7.Controls.Add(Me.Text1)
        Me.GradientPanel7.Controls.Add(Me.Label5)
        Me.GradientPanel7.Controls.Add(Me.PictureBox8)
        Me.GradientPanel7.Controls.Add(Me.Label4)
        Me.GradientPanel7.Location = New System.Drawing.Point(8, 458)
        Me.GradientPanel7.Name = "GradientPanel7"
        Me.GradientPanel7.Size = New System.Drawing.Size(134, 77)
        Me.GradientPanel7.TabIndex = 12
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.DarkCyan
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.White
        Me.Text1.Location = New System.Drawing.Point(82, 29)
        Me.Text1.MaximumSize = New System.Drawing.Size(32, 31)
        Me.Text1.MinimumSize = New System.Drawing.Size(32, 31)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(32, 31)
        Me.Text1.TabIndex = 46
        Me.Text1.TabStop = False
        Me.Text1.Text = "20"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.DarkCyan
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(71, 24)
        Me.Label5.MaximumSize = New System.Drawing.Size(53, 43)
        Me.Label5.MinimumSize = New System.Drawing.Size(53, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 43)
        Me.Label5.TabIndex = 45
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.AngelGrayMini
        Me.PictureBox8.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(60, 43)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 44
        Me.PictureBox8.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(10, 1)
        Me.Label4.MaximumSize = New System.Drawing.Size(110, 20)
        Me.Label4.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Anges"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GradientPanel6
        '
        Me.GradientPanel6.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel6.Controls.Add(Me.Meter6)
        Me.GradientPanel6.Controls.Add(Me.Meter5)
        Me.GradientPanel6.Controls.Add(Me.Meter4)
        Me.GradientPanel6.Controls.Add(Me.Meter3)
        Me.GradientPanel6.Controls.Add(Me.Meter2)
        Me.GradientPanel6.Controls.Add(Me.Meter1)
        Me.GradientPanel6.Controls.Add(Me.TiShoes)
        Me.GradientPanel6.Controls.Add(Me.TiShield)
        Me.GradientPanel6.Controls.Add(Me.TiSword)
        Me.GradientPanel6.Controls.Add(Me.TiBelt)
        Me.GradientPanel6.Controls.Add(Me.TiBreast)
        Me.GradientPanel6.Controls.Add(Me.TiHelmet)
        Me.GradientPanel6.Controls.Add(Me.Label3)
        Me.GradientPanel6.Location = New System.Drawing.Point(8, 150)
        Me.GradientPanel6.Name = "GradientPanel6"
        Me.GradientPanel6.Size = New System.Drawing.Size(134, 222)
        Me.GradientPanel6.TabIndex = 11
        '
        'Meter6
        '
        Me.Meter6.BackColor = System.Drawing.Color.Silver
        Me.Meter6.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter6.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter6.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter6.BackSegments = False
        Me.Meter6.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter6.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter6.CustomText = Nothing
        Me.Meter6.CustomWaitingRender = False
        Me.Meter6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter6.FontColor = System.Drawing.Color.White
        Me.Meter6.ForegroundImage = Nothing
        Me.Meter6.ForeSegments = False
        Me.Meter6.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter6.GradientStartColor = System.Drawing.Color.Red
        Me.Meter6.Location = New System.Drawing.Point(30, 187)
        Me.Meter6.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter6.Name = "Meter6"
        Me.Meter6.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter6.SegmentWidth = 12
        Me.Meter6.Size = New System.Drawing.Size(95, 25)
        Me.Meter6.TabIndex = 13
        Me.Meter6.Tag = "6"
        Me.Meter6.ThemesEnabled = False
        Me.Meter6.TubeEndColor = System.Drawing.Color.Black
        Me.Meter6.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter6.WaitingGradientWidth = 400
        '
        'Meter5
        '
        Me.Meter5.BackColor = System.Drawing.Color.Silver
        Me.Meter5.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter5.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter5.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter5.BackSegments = False
        Me.Meter5.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter5.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter5.CustomText = Nothing
        Me.Meter5.CustomWaitingRender = False
        Me.Meter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter5.FontColor = System.Drawing.Color.White
        Me.Meter5.ForegroundImage = Nothing
        Me.Meter5.ForeSegments = False
        Me.Meter5.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter5.GradientStartColor = System.Drawing.Color.Red
        Me.Meter5.Location = New System.Drawing.Point(30, 155)
        Me.Meter5.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter5.Name = "Meter5"
        Me.Meter5.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter5.SegmentWidth = 12
        Me.Meter5.Size = New System.Drawing.Size(95, 25)
        Me.Meter5.TabIndex = 12
        Me.Meter5.Tag = "5"
        Me.Meter5.ThemesEnabled = False
        Me.Meter5.TubeEndColor = System.Drawing.Color.Black
        Me.Meter5.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter5.WaitingGradientWidth = 400
        '
        'Meter4
        '
        Me.Meter4.BackColor = System.Drawing.Color.Silver
        Me.Meter4.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter4.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter4.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter4.BackSegments = False
        Me.Meter4.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter4.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter4.CustomText = Nothing
        Me.Meter4.CustomWaitingRender = False
        Me.Meter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter4.FontColor = System.Drawing.Color.White
        Me.Meter4.ForegroundImage = Nothing
        Me.Meter4.ForeSegments = False
        Me.Meter4.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter4.GradientStartColor = System.Drawing.Color.Red
        Me.Meter4.Location = New System.Drawing.Point(30, 123)
        Me.Meter4.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter4.Name = "Meter4"
        Me.Meter4.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter4.SegmentWidth = 12
        Me.Meter4.Size = New System.Drawing.Size(95, 25)
        Me.Meter4.TabIndex = 11
        Me.Meter4.Tag = "4"
        Me.Meter4.ThemesEnabled = False
        Me.Meter4.TubeEndColor = System.Drawing.Color.Black
        Me.Meter4.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter4.WaitingGradientWidth = 400
        '
        'Meter3
        '
        Me.Meter3.BackColor = System.Drawing.Color.Silver
        Me.Meter3.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter3.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter3.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter3.BackSegments = False
        Me.Meter3.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter3.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter3.CustomText = Nothing
        Me.Meter3.CustomWaitingRender = False
        Me.Meter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter3.FontColor = System.Drawing.Color.White
        Me.Meter3.ForegroundImage = Nothing
        Me.Meter3.ForeSegments = False
        Me.Meter3.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter3.GradientStartColor = System.Drawing.Color.Red
        Me.Meter3.Location = New System.Drawing.Point(30, 91)
        Me.Meter3.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter3.Name = "Meter3"
        Me.Meter3.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter3.SegmentWidth = 12
        Me.Meter3.Size = New System.Drawing.Size(95, 25)
        Me.Meter3.TabIndex = 10
        Me.Meter3.Tag = "3"
        Me.Meter3.ThemesEnabled = False
        Me.Meter3.TubeEndColor = System.Drawing.Color.Black
        Me.Meter3.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter3.WaitingGradientWidth = 400
        '
        'Meter2
        '
        Me.Meter2.BackColor = System.Drawing.Color.Silver
        Me.Meter2.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter2.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter2.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter2.BackSegments = False
        Me.Meter2.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter2.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter2.CustomText = Nothing
        Me.Meter2.CustomWaitingRender = False
        Me.Meter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter2.FontColor = System.Drawing.Color.White
        Me.Meter2.ForegroundImage = Nothing
        Me.Meter2.ForeSegments = False
        Me.Meter2.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter2.GradientStartColor = System.Drawing.Color.Red
        Me.Meter2.Location = New System.Drawing.Point(30, 59)
        Me.Meter2.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter2.Name = "Meter2"
        Me.Meter2.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter2.SegmentWidth = 12
        Me.Meter2.Size = New System.Drawing.Size(95, 25)
        Me.Meter2.TabIndex = 9
        Me.Meter2.Tag = "2"
        Me.Meter2.Text = "ProgressBarAdv1"
        Me.Meter2.ThemesEnabled = False
        Me.Meter2.TubeEndColor = System.Drawing.Color.Black
        Me.Meter2.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter2.WaitingGradientWidth = 400
        '
        'Meter1
        '
        Me.Meter1.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter1.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter1.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter1.BackSegments = False
        Me.Meter1.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter1.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter1.CustomText = Nothing
        Me.Meter1.CustomWaitingRender = False
        Me.Meter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter1.FontColor = System.Drawing.Color.White
        Me.Meter1.ForegroundImage = Nothing
        Me.Meter1.ForeSegments = False
        Me.Meter1.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter1.GradientStartColor = System.Drawing.Color.Red
        Me.Meter1.Location = New System.Drawing.Point(30, 27)
        Me.Meter1.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter1.Name = "Meter1"
        Me.Meter1.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter1.SegmentWidth = 12
        Me.Meter1.Size = New System.Drawing.Size(95, 25)
        Me.Meter1.TabIndex = 7
        Me.Meter1.Tag = "1"
        Me.Meter1.ThemesEnabled = False
        Me.Meter1.TubeEndColor = System.Drawing.Color.Black
        Me.Meter1.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter1.WaitingGradientWidth = 400
        '
        'TiShoes
        '
        Me.TiShoes.Image = My.Resources.Resources.Mi_Chaussure
        Me.TiShoes.Location = New System.Drawing.Point(4, 187)
        Me.TiShoes.Name = "TiShoes"
        Me.TiShoes.Size = New System.Drawing.Size(25, 25)
        Me.TiShoes.TabIndex = 6
        Me.TiShoes.TabStop = False
        '
        'TiShield
        '
        Me.TiShield.Image = My.Resources.Resources.Mi_Bouclier
        Me.TiShield.Location = New System.Drawing.Point(4, 155)
        Me.TiShield.Name = "TiShield"
        Me.TiShield.Size = New System.Drawing.Size(25, 25)
        Me.TiShield.TabIndex = 5
        Me.TiShield.TabStop = False
        '
        'TiSword
        '
        Me.TiSword.Image = My.Resources.Resources.Mi_Epee
        Me.TiSword.Location = New System.Drawing.Point(4, 123)
        Me.TiSword.Name = "TiSword"
        Me.TiSword.Size = New System.Drawing.Size(25, 25)
        Me.TiSword.TabIndex = 4
        Me.TiSword.TabStop = False
        '
        'TiBelt
        '
        Me.TiBelt.Image = My.Resources.Resources.Mi_Ceinture
        Me.TiBelt.Location = New System.Drawing.Point(3, 91)
        Me.TiBelt.Name = "TiBelt"
        Me.TiBelt.Size = New System.Drawing.Size(25, 25)
        Me.TiBelt.TabIndex = 3
        Me.TiBelt.TabStop = False
        '
        'TiBreast
        '
        Me.TiBreast.Image = My.Resources.Resources.Mi_Cuirasse
        Me.TiBreast.Location = New System.Drawing.Point(3, 59)
        Me.TiBreast.Name = "TiBreast"
        Me.TiBreast.Size = New System.Drawing.Size(25, 25)
        Me.TiBreast.TabIndex = 2
        Me.TiBreast.TabStop = False
        '
        'TiHelmet
        '
        Me.TiHelmet.Image = My.Resources.Resources.Mi_Casque
        Me.TiHelmet.Location = New System.Drawing.Point(3, 27)
        Me.TiHelmet.Name = "TiHelmet"
        Me.TiHelmet.Size = New System.Drawing.Size(25, 25)
        Me.TiHelmet.TabIndex = 1
        Me.TiHelmet.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(5, 3)
        Me.Label3.MaximumSize = New System.Drawing.Size(120, 21)
        Me.Label3.MinimumSize = New System.Drawing.Size(120, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Armure"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GradientPanel5
        '
        Me.GradientPanel5.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel5.Controls.Add(Me.Label2)
        Me.GradientPanel5.Controls.Add(Me.MeterOverall)
        Me.GradientPanel5.Location = New System.Drawing.Point(8, 379)
        Me.GradientPanel5.Name = "GradientPanel5"
        Me.GradientPanel5.Size = New System.Drawing.Size(134, 72)
        Me.GradientPanel5.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(10, 1)
        Me.Label2.MaximumSize = New System.Drawing.Size(110, 19)
        Me.Label2.MinimumSize = New System.Drawing.Size(110, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Score Global"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.MeterOverall.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeterOverall.FontColor = System.Drawing.Color.White
        Me.MeterOverall.ForegroundImage = Nothing
        Me.MeterOverall.ForeSegments = False
        Me.MeterOverall.GradientEndColor = System.Drawing.Color.Lime
        Me.MeterOverall.GradientStartColor = System.Drawing.Color.Red
        Me.MeterOverall.Location = New System.Drawing.Point(4, 21)
        Me.MeterOverall.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.MeterOverall.Name = "MeterOverall"
        Me.MeterOverall.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.MeterOverall.SegmentWidth = 12
        Me.MeterOverall.Size = New System.Drawing.Size(121, 44)
        Me.MeterOverall.TabIndex = 2
        Me.MeterOverall.Text = "ProgressBarAdv1"
        Me.MeterOverall.ThemesEnabled = False
        Me.MeterOverall.TubeEndColor = System.Drawing.Color.Black
        Me.MeterOverall.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.MeterOverall.WaitingGradientWidth = 400
        '
        'GradientPanel4
        '
        Me.GradientPanel4.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel4.Controls.Add(Me.NomJoueur)
        Me.GradientPanel4.Location = New System.Drawing.Point(8, 112)
        Me.GradientPanel4.Name = "GradientPanel4"
        Me.GradientPanel4.Size = New System.Drawing.Size(134, 31)
        Me.GradientPanel4.TabIndex = 9
        '
        'NomJoueur
        '
        Me.NomJoueur.AutoSize = True
        Me.NomJoueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomJoueur.ForeColor = System.Drawing.Color.MediumBlue
        Me.NomJoueur.Location = New System.Drawing.Point(2, 3)
        Me.NomJoueur.MaximumSize = New System.Drawing.Size(126, 21)
        Me.NomJoueur.MinimumSize = New System.Drawing.Size(126, 21)
        Me.NomJoueur.Name = "NomJoueur"
        Me.NomJoueur.Size = New System.Drawing.Size(126, 21)
        Me.NomJoueur.TabIndex = 0
        Me.NomJoueur.Text = "Nom du Joueur"
        Me.NomJoueur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FaceJoueur
        '
        Me.FaceJoueur.BackColor = System.Drawing.Color.White
        Me.FaceJoueur.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaceJoueur.Location = New System.Drawing.Point(31, 12)
        Me.FaceJoueur.Name = "FaceJoueur"
        Me.FaceJoueur.Size = New System.Drawing.Size(88, 88)
        Me.FaceJoueur.TabIndex = 8
        Me.FaceJoueur.TabStop = False
        '
        'Meter0
        '
        Me.Meter0.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter0.BackGradientStartColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Meter0.BackMultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter0.BackSegments = False
        Me.Meter0.BackTubeEndColor = System.Drawing.Color.White
        Me.Meter0.BackTubeStartColor = System.Drawing.Color.LightGray
        Me.Meter0.CustomText = Nothing
        Me.Meter0.CustomWaitingRender = False
        Me.Meter0.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter0.FontColor = System.Drawing.Color.White
        Me.Meter0.ForegroundImage = Nothing
        Me.Meter0.ForeSegments = False
        Me.Meter0.GradientEndColor = System.Drawing.Color.Lime
        Me.Meter0.GradientStartColor = System.Drawing.Color.Red
        Me.Meter0.Location = New System.Drawing.Point(59, 3)
        Me.Meter0.MultipleColors = New System.Drawing.Color() {System.Drawing.Color.Empty}
        Me.Meter0.Name = "Meter0"
        Me.Meter0.ProgressStyle = CType(3, Syncfusion.Windows.Forms.Tools.ProgressBarStyles)
        Me.Meter0.SegmentWidth = 12
        Me.Meter0.Size = New System.Drawing.Size(1, 1)
        Me.Meter0.TabIndex = 42
        Me.Meter0.Tag = "1"
        Me.Meter0.Text = "ProgressBarAdv1"
        Me.Meter0.ThemesEnabled = False
        Me.Meter0.TubeEndColor = System.Drawing.Color.Black
        Me.Meter0.TubeStartColor = System.Drawing.Color.LightSeaGreen
        Me.Meter0.Visible = False
        Me.Meter0.WaitingGradientWidth = 400
        '
        'GradientPanel8
        '
        Me.GradientPanel8.BackColor = System.Drawing.Color.Silver
        Me.GradientPanel8.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel8.Controls.Add(Me.WrongAns)
        Me.GradientPanel8.Controls.Add(Me.Label7)
        Me.GradientPanel8.Controls.Add(Me.RightAns)
        Me.GradientPanel8.Controls.Add(Me.Label6)
        Me.GradientPanel8.Controls.Add(Me.WrongShoe)
        Me.GradientPanel8.Controls.Add(Me.RightShoe)
        Me.GradientPanel8.Controls.Add(Me.WrongShie)
        Me.GradientPanel8.Controls.Add(Me.RightShie)
        Me.GradientPanel8.Controls.Add(Me.WrongSwor)
        Me.GradientPanel8.Controls.Add(Me.RightSwor)
        Me.GradientPanel8.Controls.Add(Me.WrongBelt)
        Me.GradientPanel8.Controls.Add(Me.RightBelt)
        Me.GradientPanel8.Controls.Add(Me.WrongBrea)
        Me.GradientPanel8.Controls.Add(Me.RightBrea)
        Me.GradientPanel8.Controls.Add(Me.WrongHelm)
        Me.GradientPanel8.Controls.Add(Me.RightHelm)
        Me.GradientPanel8.Controls.Add(Me.TiShoes2)
        Me.GradientPanel8.Controls.Add(Me.TiShield2)
        Me.GradientPanel8.Controls.Add(Me.TiSword2)
        Me.GradientPanel8.Controls.Add(Me.TiBelt2)
        Me.GradientPanel8.Controls.Add(Me.TiBreast2)
        Me.GradientPanel8.Controls.Add(Me.Emoticon)
        Me.GradientPanel8.Controls.Add(Me.TiHelmet2)
        Me.GradientPanel8.Controls.Add(Me.CarteMin)
        Me.GradientPanel8.Location = New System.Drawing.Point(177, 12)
        Me.GradientPanel8.Name = "GradientPanel8"
        Me.GradientPanel8.Size = New System.Drawing.Size(554, 156)
        Me.GradientPanel8.TabIndex = 43
        '
        'WrongAns
        '
        Me.WrongAns.BackColor = System.Drawing.Color.Firebrick
        Me.WrongAns.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WrongAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrongAns.ForeColor = System.Drawing.Color.White
        Me.WrongAns.Location = New System.Drawing.Point(128, 103)
        Me.WrongAns.MaximumSize = New System.Drawing.Size(67, 37)
        Me.WrongAns.MinimumSize = New System.Drawing.Size(67, 37)
        Me.WrongAns.Multiline = True
        Me.WrongAns.Name = "WrongAns"
        Me.WrongAns.ReadOnly = True
        Me.WrongAns.Size = New System.Drawing.Size(67, 37)
        Me.WrongAns.TabIndex = 49
        Me.WrongAns.TabStop = False
        Me.WrongAns.Text = "Mauvaise" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Réponse"
        Me.WrongAns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Firebrick
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(125, 101)
        Me.Label7.MaximumSize = New System.Drawing.Size(73, 43)
        Me.Label7.MinimumSize = New System.Drawing.Size(73, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 43)
        Me.Label7.TabIndex = 48
        '
        'RightAns
        '
        Me.RightAns.BackColor = System.Drawing.Color.DarkCyan
        Me.RightAns.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RightAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightAns.ForeColor = System.Drawing.Color.White
        Me.RightAns.Location = New System.Drawing.Point(131, 54)
        Me.RightAns.MaximumSize = New System.Drawing.Size(62, 37)
        Me.RightAns.MinimumSize = New System.Drawing.Size(62, 37)
        Me.RightAns.Multiline = True
        Me.RightAns.Name = "RightAns"
        Me.RightAns.ReadOnly = True
        Me.RightAns.Size = New System.Drawing.Size(62, 37)
        Me.RightAns.TabIndex = 47
        Me.RightAns.TabStop = False
        Me.RightAns.Text = "Bonne" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Réponse"
        Me.RightAns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.DarkCyan
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(125, 52)
        Me.Label6.MaximumSize = New System.Drawing.Size(73, 43)
        Me.Label6.MinimumSize = New System.Drawing.Size(73, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 43)
        Me.Label6.TabIndex = 46
        '
        'WrongShoe
        '
        Me.WrongShoe.Location = New System.Drawing.Point(495, 110)
        Me.WrongShoe.Name = "WrongShoe"
        Me.WrongShoe.Size = New System.Drawing.Size(38, 25)
        Me.WrongShoe.TabIndex = 22
        Me.WrongShoe.TabStop = False
        '
        'RightShoe
        '
        Me.RightShoe.Location = New System.Drawing.Point(495, 61)
        Me.RightShoe.Name = "RightShoe"
        Me.RightShoe.Size = New System.Drawing.Size(38, 25)
        Me.RightShoe.TabIndex = 21
        Me.RightShoe.TabStop = False
        '
        'WrongShie
        '
        Me.WrongShie.Location = New System.Drawing.Point(439, 110)
        Me.WrongShie.Name = "WrongShie"
        Me.WrongShie.Size = New System.Drawing.Size(38, 25)
        Me.WrongShie.TabIndex = 20
        Me.WrongShie.TabStop = False
        '
        'RightShie
        '
        Me.RightShie.Location = New System.Drawing.Point(439, 61)
        Me.RightShie.Name = "RightShie"
        Me.RightShie.Size = New System.Drawing.Size(38, 25)
        Me.RightShie.TabIndex = 19
        Me.RightShie.TabStop = False
        '
        'WrongSwor
        '
        Me.WrongSwor.Location = New System.Drawing.Point(383, 110)
        Me.WrongSwor.Name = "WrongSwor"
        Me.WrongSwor.Size = New System.Drawing.Size(38, 25)
        Me.WrongSwor.TabIndex = 18
        Me.WrongSwor.TabStop = False
        '
        'RightSwor
        '
        Me.RightSwor.Location = New System.Drawing.Point(383, 61)
        Me.RightSwor.Name = "RightSwor"
        Me.RightSwor.Size = New System.Drawing.Size(38, 25)
        Me.RightSwor.TabIndex = 17
        Me.RightSwor.TabStop = False
        '
        'WrongBelt
        '
        Me.WrongBelt.Location = New System.Drawing.Point(327, 110)
        Me.WrongBelt.Name = "WrongBelt"
        Me.WrongBelt.Size = New System.Drawing.Size(38, 25)
        Me.WrongBelt.TabIndex = 16
        Me.WrongBelt.TabStop = False
        '
        'RightBelt
        '
        Me.RightBelt.Location = New System.Drawing.Point(327, 61)
        Me.RightBelt.Name = "RightBelt"
        Me.RightBelt.Size = New System.Drawing.Size(38, 25)
        Me.RightBelt.TabIndex = 15
        Me.RightBelt.TabStop = False
        '
        'WrongBrea
        '
        Me.WrongBrea.Location = New System.Drawing.Point(271, 110)
        Me.WrongBrea.Name = "WrongBrea"
        Me.WrongBrea.Size = New System.Drawing.Size(38, 25)
        Me.WrongBrea.TabIndex = 14
        Me.WrongBrea.TabStop = False
        '
        'RightBrea
        '
        Me.RightBrea.Location = New System.Drawing.Point(271, 61)
        Me.RightBrea.Name = "RightBrea"
        Me.RightBrea.Size = New System.Drawing.Size(38, 25)
        Me.RightBrea.TabIndex = 13
        Me.RightBrea.TabStop = False
        '
        'WrongHelm
        '
        Me.WrongHelm.Location = New System.Drawing.Point(215, 110)
        Me.WrongHelm.Name = "WrongHelm"
        Me.WrongHelm.Size = New System.Drawing.Size(38, 25)
        Me.WrongHelm.TabIndex = 12
        Me.WrongHelm.TabStop = False
        '
        'RightHelm
        '
        Me.RightHelm.Location = New System.Drawing.Point(215, 61)
        Me.RightHelm.Name = "RightHelm"
        Me.RightHelm.Size = New System.Drawing.Size(38, 25)
        Me.RightHelm.TabIndex = 11
        Me.RightHelm.TabStop = False
        '
        'TiShoes2
        '
        Me.TiShoes2.Image = My.Resources.Resources.Chaussur
        Me.TiShoes2.Location = New System.Drawing.Point(495, 9)
        Me.TiShoes2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiShoes2.Name = "TiShoes2"
        Me.TiShoes2.Size = New System.Drawing.Size(38, 38)
        Me.TiShoes2.TabIndex = 10
        Me.TiShoes2.TabStop = False
        '
        'TiShield2
        '
        Me.TiShield2.Image = My.Resources.Resources.Bouclier
        Me.TiShield2.Location = New System.Drawing.Point(439, 9)
        Me.TiShield2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiShield2.Name = "TiShield2"
        Me.TiShield2.Size = New System.Drawing.Size(38, 38)
        Me.TiShield2.TabIndex = 9
        Me.TiShield2.TabStop = False
        '
        'TiSword2
        '
        Me.TiSword2.Image = My.Resources.Resources.Epee
        Me.TiSword2.Location = New System.Drawing.Point(383, 9)
        Me.TiSword2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiSword2.Name = "TiSword2"
        Me.TiSword2.Size = New System.Drawing.Size(38, 38)
        Me.TiSword2.TabIndex = 8
        Me.TiSword2.TabStop = False
        '
        'TiBelt2
        '
        Me.TiBelt2.Image = My.Resources.Resources.Ceinture
        Me.TiBelt2.Location = New System.Drawing.Point(327, 9)
        Me.TiBelt2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiBelt2.Name = "TiBelt2"
        Me.TiBelt2.Size = New System.Drawing.Size(38, 38)
        Me.TiBelt2.TabIndex = 7
        Me.TiBelt2.TabStop = False
        '
        'TiBreast2
        '
        Me.TiBreast2.Image = My.Resources.Resources.Cuirasse
        Me.TiBreast2.Location = New System.Drawing.Point(271, 9)
        Me.TiBreast2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiBreast2.Name = "TiBreast2"
        Me.TiBreast2.Size = New System.Drawing.Size(38, 38)
        Me.TiBreast2.TabIndex = 6
        Me.TiBreast2.TabStop = False
        '
        'Emoticon
        '
        Me.Emoticon.Location = New System.Drawing.Point(145, 14)
        Me.Emoticon.Name = "Emoticon"
        Me.Emoticon.Size = New System.Drawing.Size(32, 32)
        Me.Emoticon.TabIndex = 5
        Me.Emoticon.TabStop = False
        '
        'TiHelmet2
        '
        Me.TiHelmet2.Image = My.Resources.Resources.Casque
        Me.TiHelmet2.Location = New System.Drawing.Point(215, 9)
        Me.TiHelmet2.Margin = New System.Windows.Forms.Padding(0)
        Me.TiHelmet2.Name = "TiHelmet2"
        Me.TiHelmet2.Size = New System.Drawing.Size(38, 38)
        Me.TiHelmet2.TabIndex = 4
        Me.TiHelmet2.TabStop = False
        '
        'CarteMin
        '
        Me.CarteMin.Location = New System.Drawing.Point(10, 9)
        Me.CarteMin.Name = "CarteMin"
        Me.CarteMin.Size = New System.Drawing.Size(102, 135)
        Me.CarteMin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CarteMin.TabIndex = 3
        Me.CarteMin.TabStop = False
        '
        'GradientPanel9
        '
        Me.GradientPanel9.BackColor = System.Drawing.Color.Silver
        Me.GradientPanel9.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel9.Controls.Add(Me.PicCateg)
        Me.GradientPanel9.Controls.Add(Me.PicBann)
        Me.GradientPanel9.Location = New System.Drawing.Point(742, 93)
        Me.GradientPanel9.Name = "GradientPanel9"
        Me.GradientPanel9.Size = New System.Drawing.Size(139, 205)
        Me.GradientPanel9.TabIndex = 44
        '
        'PicCateg
        '
        Me.PicCateg.Image = CType(resources.GetObject("PicCateg.Image"), System.Drawing.Image)
        Me.PicCateg.Location = New System.Drawing.Point(7, 73)
        Me.PicCateg.Name = "PicCateg"
        Me.PicCateg.Size = New System.Drawing.Size(121, 121)
        Me.PicCateg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCateg.TabIndex = 2
        Me.PicCateg.TabStop = False
        '
        'PicBann
        '
        Me.PicBann.Image = CType(resources.GetObject("PicBann.Image"), System.Drawing.Image)
        Me.PicBann.Location = New System.Drawing.Point(7, 7)
        Me.PicBann.Name = "PicBann"
        Me.PicBann.Size = New System.Drawing.Size(121, 58)
        Me.PicBann.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBann.TabIndex = 1
        Me.PicBann.TabStop = False
        '
        'GradientPanel10
        '
        Me.GradientPanel10.BackColor = System.Drawing.Color.Silver
        Me.GradientPanel10.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel10.Controls.Add(Me.HelpAngel)
        Me.GradientPanel10.Controls.Add(Me.PictureBox21)
        Me.GradientPanel10.Location = New System.Drawing.Point(742, 306)
        Me.GradientPanel10.Name = "GradientPanel10"
        Me.GradientPanel10.Size = New System.Drawing.Size(139, 145)
        Me.GradientPanel10.TabIndex = 45
        '
        'HelpAngel
        '
        Me.HelpAngel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpAngel.ForeColor = System.Drawing.Color.MediumBlue
        Me.HelpAngel.Location = New System.Drawing.Point(7, 96)
        Me.HelpAngel.Name = "HelpAngel"
        Me.HelpAngel.Size = New System.Drawing.Size(121, 39)
        Me.HelpAngel.TabIndex = 1
        Me.HelpAngel.Text = "À l'Aide !"
        Me.HelpAngel.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.AngelGray
        Me.PictureBox21.Location = New System.Drawing.Point(29, 11)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(78, 76)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.DarkCyan
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(741, 12)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(141, 75)
        Me.TextBox13.TabIndex = 46
        Me.TextBox13.TabStop = False
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.DarkCyan
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(751, 19)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox14.MaximumSize = New System.Drawing.Size(121, 58)
        Me.TextBox14.MinimumSize = New System.Drawing.Size(121, 58)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(121, 58)
        Me.TextBox14.TabIndex = 47
        Me.TextBox14.TabStop = False
        Me.TextBox14.Tag = "4"
        Me.TextBox14.Text = "Voici votre" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "question..."
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sortie
        '
        Me.Sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie.Image = My.Resources.Resources.QueteBouton
        Me.Sortie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie.Location = New System.Drawing.Point(742, 459)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(139, 99)
        Me.Sortie.TabIndex = 2
        Me.Sortie.Text = "  Poursuivre      la Quête  "
        Me.Sortie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'TagHS
        '
        Me.TagHS.AutoSize = True
        Me.TagHS.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagHS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagHS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagHS.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagHS.Location = New System.Drawing.Point(47, 210)
        Me.TagHS.MaximumSize = New System.Drawing.Size(122, 21)
        Me.TagHS.MinimumSize = New System.Drawing.Size(122, 21)
        Me.TagHS.Name = "TagHS"
        Me.TagHS.Size = New System.Drawing.Size(122, 21)
        Me.TagHS.TabIndex = 48
        Me.TagHS.Text = "Casque du Salut"
        Me.TagHS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagHS.Visible = False
        '
        'TagHS2
        '
        Me.TagHS2.AutoSize = True
        Me.TagHS2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagHS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagHS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagHS2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagHS2.Location = New System.Drawing.Point(421, 54)
        Me.TagHS2.MaximumSize = New System.Drawing.Size(122, 21)
        Me.TagHS2.MinimumSize = New System.Drawing.Size(122, 21)
        Me.TagHS2.Name = "TagHS2"
        Me.TagHS2.Size = New System.Drawing.Size(122, 21)
        Me.TagHS2.TabIndex = 49
        Me.TagHS2.Text = "Casque du Salut"
        Me.TagHS2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagHS2.Visible = False
        '
        'TagBR
        '
        Me.TagBR.AutoSize = True
        Me.TagBR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagBR.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagBR.Location = New System.Drawing.Point(47, 242)
        Me.TagBR.MaximumSize = New System.Drawing.Size(160, 21)
        Me.TagBR.MinimumSize = New System.Drawing.Size(160, 21)
        Me.TagBR.Name = "TagBR"
        Me.TagBR.Size = New System.Drawing.Size(160, 21)
        Me.TagBR.TabIndex = 50
        Me.TagBR.Text = "Cuirasse de la Justice"
        Me.TagBR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagBR.Visible = False
        '
        'TagBR2
        '
        Me.TagBR2.AutoSize = True
        Me.TagBR2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagBR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagBR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagBR2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagBR2.Location = New System.Drawing.Point(477, 54)
        Me.TagBR2.MaximumSize = New System.Drawing.Size(160, 21)
        Me.TagBR2.MinimumSize = New System.Drawing.Size(160, 21)
        Me.TagBR2.Name = "TagBR2"
        Me.TagBR2.Size = New System.Drawing.Size(160, 21)
        Me.TagBR2.TabIndex = 51
        Me.TagBR2.Text = "Cuirasse de la Justice"
        Me.TagBR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagBR2.Visible = False
        '
        'TagBT
        '
        Me.TagBT.AutoSize = True
        Me.TagBT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagBT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagBT.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagBT.Location = New System.Drawing.Point(47, 274)
        Me.TagBT.MaximumSize = New System.Drawing.Size(148, 21)
        Me.TagBT.MinimumSize = New System.Drawing.Size(148, 21)
        Me.TagBT.Name = "TagBT"
        Me.TagBT.Size = New System.Drawing.Size(148, 21)
        Me.TagBT.TabIndex = 52
        Me.TagBT.Text = "Ceinture de la Vérité"
        Me.TagBT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagBT.Visible = False
        '
        'TagBT2
        '
        Me.TagBT2.AutoSize = True
        Me.TagBT2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagBT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagBT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagBT2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagBT2.Location = New System.Drawing.Point(533, 54)
        Me.TagBT2.MaximumSize = New System.Drawing.Size(148, 21)
        Me.TagBT2.MinimumSize = New System.Drawing.Size(148, 21)
        Me.TagBT2.Name = "TagBT2"
        Me.TagBT2.Size = New System.Drawing.Size(148, 21)
        Me.TagBT2.TabIndex = 53
        Me.TagBT2.Text = "Ceinture de la Vérité"
        Me.TagBT2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagBT2.Visible = False
        '
        'TagSS
        '
        Me.TagSS.AutoSize = True
        Me.TagSS.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSS.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSS.Location = New System.Drawing.Point(47, 306)
        Me.TagSS.MaximumSize = New System.Drawing.Size(121, 21)
        Me.TagSS.MinimumSize = New System.Drawing.Size(121, 21)
        Me.TagSS.Name = "TagSS"
        Me.TagSS.Size = New System.Drawing.Size(121, 21)
        Me.TagSS.TabIndex = 54
        Me.TagSS.Text = "Épée de l'Esprit"
        Me.TagSS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSS.Visible = False
        '
        'TagSS2
        '
        Me.TagSS2.AutoSize = True
        Me.TagSS2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSS2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSS2.Location = New System.Drawing.Point(589, 54)
        Me.TagSS2.MaximumSize = New System.Drawing.Size(121, 21)
        Me.TagSS2.MinimumSize = New System.Drawing.Size(121, 21)
        Me.TagSS2.Name = "TagSS2"
        Me.TagSS2.Size = New System.Drawing.Size(121, 21)
        Me.TagSS2.TabIndex = 55
        Me.TagSS2.Text = "Épée de l'Esprit"
        Me.TagSS2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSS2.Visible = False
        '
        'TagSF
        '
        Me.TagSF.AutoSize = True
        Me.TagSF.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSF.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSF.Location = New System.Drawing.Point(47, 338)
        Me.TagSF.MaximumSize = New System.Drawing.Size(130, 21)
        Me.TagSF.MinimumSize = New System.Drawing.Size(130, 21)
        Me.TagSF.Name = "TagSF"
        Me.TagSF.Size = New System.Drawing.Size(130, 21)
        Me.TagSF.TabIndex = 56
        Me.TagSF.Text = "Bouclier de la Foi"
        Me.TagSF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSF.Visible = False
        '
        'TagSF2
        '
        Me.TagSF2.AutoSize = True
        Me.TagSF2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSF2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSF2.Location = New System.Drawing.Point(645, 54)
        Me.TagSF2.MaximumSize = New System.Drawing.Size(130, 21)
        Me.TagSF2.MinimumSize = New System.Drawing.Size(130, 21)
        Me.TagSF2.Name = "TagSF2"
        Me.TagSF2.Size = New System.Drawing.Size(130, 21)
        Me.TagSF2.TabIndex = 57
        Me.TagSF2.Text = "Bouclier de la Foi"
        Me.TagSF2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSF2.Visible = False
        '
        'TagSP
        '
        Me.TagSP.AutoSize = True
        Me.TagSP.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSP.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSP.Location = New System.Drawing.Point(47, 370)
        Me.TagSP.MaximumSize = New System.Drawing.Size(164, 21)
        Me.TagSP.MinimumSize = New System.Drawing.Size(164, 21)
        Me.TagSP.Name = "TagSP"
        Me.TagSP.Size = New System.Drawing.Size(164, 21)
        Me.TagSP.TabIndex = 58
        Me.TagSP.Text = "Chaussures de la Paix"
        Me.TagSP.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSP.Visible = False
        '
        'TagSP2
        '
        Me.TagSP2.AutoSize = True
        Me.TagSP2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TagSP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TagSP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TagSP2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TagSP2.Location = New System.Drawing.Point(701, 54)
        Me.TagSP2.MaximumSize = New System.Drawing.Size(164, 21)
        Me.TagSP2.MinimumSize = New System.Drawing.Size(164, 21)
        Me.TagSP2.Name = "TagSP2"
        Me.TagSP2.Size = New System.Drawing.Size(164, 21)
        Me.TagSP2.TabIndex = 59
        Me.TagSP2.Text = "Chaussures de la Paix"
        Me.TagSP2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TagSP2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'Question
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.TagSP2)
        Me.Controls.Add(Me.TagSP)
        Me.Controls.Add(Me.TagSF2)
        Me.Controls.Add(Me.TagSF)
        Me.Controls.Add(Me.TagSS2)
        Me.Controls.Add(Me.TagSS)
        Me.Controls.Add(Me.TagBT2)
        Me.Controls.Add(Me.TagBT)
        Me.Controls.Add(Me.TagBR2)
        Me.Controls.Add(Me.TagBR)
        Me.Controls.Add(Me.TagHS2)
        Me.Controls.Add(Me.TagHS)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.GradientPanel10)
        Me.Controls.Add(Me.GradientPanel9)
        Me.Controls.Add(Me.GradientPanel8)
        Me.Controls.Add(Me.Meter0)
        Me.Controls.Add(Me.GradientPanel1)
        Me.Controls.Add(Me.Resul0)
        Me.Controls.Add(Me.RepCadre0)
        Me.Controls.Add(Me.LabelNo0)
        Me.Controls.Add(Me.AnswText0)
        Me.Controls.Add(Me.Answer0)
        Me.Controls.Add(Me.GradientPanel3)
        Me.Controls.Add(Me.GradientPanel2)
        Me.Controls.Add(Me.Sortie)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(908, 606)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(908, 606)
        Me.Name = "Question"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "La Quête de l'Armure de Dieu - Votre Question"
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel2.ResumeLayout(False)
        Me.GradientPanel2.PerformLayout()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel3.ResumeLayout(False)
        Me.GradientPanel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel1.ResumeLayout(False)
        CType(Me.GradientPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel7.ResumeLayout(False)
        Me.GradientPanel7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel6.ResumeLayout(False)
        Me.GradientPanel6.PerformLayout()
        CType(Me.Meter6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiShoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiSword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiBreast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiHelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel5.ResumeLayout(False)
        Me.GradientPanel5.PerformLayout()
        CType(Me.MeterOverall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel4.ResumeLayout(False)
        Me.GradientPanel4.PerformLayout()
        CType(Me.FaceJoueur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meter0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel8.ResumeLayout(False)
        Me.GradientPanel8.PerformLayout()
        CType(Me.WrongShoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightShoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongShie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightShie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongSwor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightSwor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightBelt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongBrea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightBrea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WrongHelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightHelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiShoes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiShield2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiSword2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiBelt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiBreast2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emoticon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiHelmet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarteMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel9.ResumeLayout(False)
        CType(Me.PicCateg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBann, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel10.ResumeLayout(False)
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
