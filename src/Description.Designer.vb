<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Description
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Description))
        Me.GradientPanel1 = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.Descrip = New System.Windows.Forms.TextBox
        Me.PicCateg = New System.Windows.Forms.PictureBox
        Me.PicTag = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GradientPanel2 = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.Resul4 = New System.Windows.Forms.TextBox
        Me.Resul3 = New System.Windows.Forms.TextBox
        Me.Resul2 = New System.Windows.Forms.TextBox
        Me.Resul1 = New System.Windows.Forms.TextBox
        Me.RepCadre4 = New System.Windows.Forms.TextBox
        Me.RepCadre3 = New System.Windows.Forms.TextBox
        Me.RepCadre2 = New System.Windows.Forms.TextBox
        Me.RepCadre1 = New System.Windows.Forms.TextBox
        Me.LabelNo4 = New System.Windows.Forms.Label
        Me.LabelNo2 = New System.Windows.Forms.Label
        Me.LabelNo3 = New System.Windows.Forms.Label
        Me.Answer4 = New System.Windows.Forms.RadioButton
        Me.Answer3 = New System.Windows.Forms.RadioButton
        Me.Answer2 = New System.Windows.Forms.RadioButton
        Me.AnswText4 = New System.Windows.Forms.TextBox
        Me.AnswText3 = New System.Windows.Forms.TextBox
        Me.AnswText2 = New System.Windows.Forms.TextBox
        Me.AnswText1 = New System.Windows.Forms.TextBox
        Me.LabelNo1 = New System.Windows.Forms.Label
        Me.Answer1 = New System.Windows.Forms.RadioButton
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Question = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GradientPanel3 = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Refer = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Answer0 = New System.Windows.Forms.RadioButton
        Me.LabelNo0 = New System.Windows.Forms.Label
        Me.AnswText0 = New System.Windows.Forms.TextBox
        Me.RepCadre0 = New System.Windows.Forms.TextBox
        Me.Resul0 = New System.Windows.Forms.TextBox
        Me.Examp = New System.Windows.Forms.Button
        Me.Sortie = New System.Windows.Forms.Button
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel1.SuspendLayout()
        CType(Me.PicCateg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel2.SuspendLayout()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GradientPanel1
        '
        Me.GradientPanel1.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel1.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel1.BorderSingle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.GradientPanel1.Controls.Add(Me.Descrip)
        Me.GradientPanel1.Controls.Add(Me.PicCateg)
        Me.GradientPanel1.Controls.Add(Me.PicTag)
        Me.GradientPanel1.Controls.Add(Me.PictureBox1)
        Me.GradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GradientPanel1.Name = "GradientPanel1"
        Me.GradientPanel1.Size = New System.Drawing.Size(473, 208)
        Me.GradientPanel1.TabIndex = 1
        '
        'Descrip
        '
        Me.Descrip.BackColor = System.Drawing.Color.DarkCyan
        Me.Descrip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Descrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descrip.ForeColor = System.Drawing.Color.White
        Me.Descrip.Location = New System.Drawing.Point(176, 42)
        Me.Descrip.Multiline = True
        Me.Descrip.Name = "Descrip"
        Me.Descrip.ReadOnly = True
        Me.Descrip.Size = New System.Drawing.Size(250, 126)
        Me.Descrip.TabIndex = 2
        Me.Descrip.TabStop = False
        Me.Descrip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicCateg
        '
        Me.PicCateg.Location = New System.Drawing.Point(10, 75)
        Me.PicCateg.Name = "PicCateg"
        Me.PicCateg.Size = New System.Drawing.Size(121, 121)
        Me.PicCateg.TabIndex = 1
        Me.PicCateg.TabStop = False
        '
        'PicTag
        '
        Me.PicTag.Location = New System.Drawing.Point(10, 9)
        Me.PicTag.Name = "PicTag"
        Me.PicTag.Size = New System.Drawing.Size(121, 58)
        Me.PicTag.TabIndex = 0
        Me.PicTag.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.DescrCadre
        Me.PictureBox1.Location = New System.Drawing.Point(141, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(317, 187)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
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
        Me.GradientPanel2.Controls.Add(Me.Question)
        Me.GradientPanel2.Controls.Add(Me.TextBox2)
        Me.GradientPanel2.Controls.Add(Me.TextBox1)
        Me.GradientPanel2.Location = New System.Drawing.Point(12, 230)
        Me.GradientPanel2.Name = "GradientPanel2"
        Me.GradientPanel2.Size = New System.Drawing.Size(613, 308)
        Me.GradientPanel2.TabIndex = 32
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
        Me.AnswText4.Size = New System.Drawing.Size(488, 44)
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
        Me.AnswText3.Size = New System.Drawing.Size(488, 44)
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
        Me.AnswText2.Size = New System.Drawing.Size(488, 44)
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
        Me.AnswText1.Size = New System.Drawing.Size(488, 44)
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
        Me.TextBox5.Size = New System.Drawing.Size(500, 50)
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
        Me.TextBox4.Size = New System.Drawing.Size(500, 50)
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
        Me.TextBox3.Size = New System.Drawing.Size(500, 50)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Question
        '
        Me.Question.BackColor = System.Drawing.Color.MediumBlue
        Me.Question.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question.ForeColor = System.Drawing.Color.White
        Me.Question.Location = New System.Drawing.Point(17, 11)
        Me.Question.Multiline = True
        Me.Question.Name = "Question"
        Me.Question.ReadOnly = True
        Me.Question.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Question.Size = New System.Drawing.Size(582, 64)
        Me.Question.TabIndex = 5
        Me.Question.TabStop = False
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
        Me.TextBox2.Size = New System.Drawing.Size(500, 50)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(594, 70)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        '
        'GradientPanel3
        '
        Me.GradientPanel3.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel3.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel3.BorderSingle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.GradientPanel3.Controls.Add(Me.PictureBox2)
        Me.GradientPanel3.Controls.Add(Me.Label1)
        Me.GradientPanel3.Controls.Add(Me.Refer)
        Me.GradientPanel3.Controls.Add(Me.TextBox6)
        Me.GradientPanel3.Location = New System.Drawing.Point(12, 547)
        Me.GradientPanel3.Name = "GradientPanel3"
        Me.GradientPanel3.Size = New System.Drawing.Size(613, 44)
        Me.GradientPanel3.TabIndex = 33
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Refer2
        Me.PictureBox2.Location = New System.Drawing.Point(8, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 33)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DarkCyan
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(62, 7)
        Me.Label1.MaximumSize = New System.Drawing.Size(111, 28)
        Me.Label1.MinimumSize = New System.Drawing.Size(111, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 28)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = " Référence "
        '
        'Refer
        '
        Me.Refer.BackColor = System.Drawing.Color.MediumBlue
        Me.Refer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Refer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Refer.ForeColor = System.Drawing.Color.White
        Me.Refer.Location = New System.Drawing.Point(188, 9)
        Me.Refer.Multiline = True
        Me.Refer.Name = "Refer"
        Me.Refer.ReadOnly = True
        Me.Refer.Size = New System.Drawing.Size(406, 25)
        Me.Refer.TabIndex = 16
        Me.Refer.TabStop = False
        Me.Refer.Tag = "4"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.MediumBlue
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(179, 6)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(423, 30)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Answer0
        '
        Me.Answer0.AutoSize = True
        Me.Answer0.Location = New System.Drawing.Point(632, 595)
        Me.Answer0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.Answer0.Name = "Answer0"
        Me.Answer0.Size = New System.Drawing.Size(1, 1)
        Me.Answer0.TabIndex = 34
        Me.Answer0.TabStop = True
        Me.Answer0.Tag = ""
        Me.Answer0.UseVisualStyleBackColor = True
        Me.Answer0.Visible = False
        '
        'LabelNo0
        '
        Me.LabelNo0.AutoSize = True
        Me.LabelNo0.BackColor = System.Drawing.Color.DarkCyan
        Me.LabelNo0.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNo0.ForeColor = System.Drawing.Color.White
        Me.LabelNo0.Location = New System.Drawing.Point(624, 596)
        Me.LabelNo0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.LabelNo0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.LabelNo0.Name = "LabelNo0"
        Me.LabelNo0.Size = New System.Drawing.Size(1, 1)
        Me.LabelNo0.TabIndex = 35
        Me.LabelNo0.Tag = ""
        Me.LabelNo0.Visible = False
        '
        'AnswText0
        '
        Me.AnswText0.BackColor = System.Drawing.Color.MediumBlue
        Me.AnswText0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnswText0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswText0.ForeColor = System.Drawing.Color.White
        Me.AnswText0.Location = New System.Drawing.Point(611, 595)
        Me.AnswText0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.AnswText0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.AnswText0.Multiline = True
        Me.AnswText0.Name = "AnswText0"
        Me.AnswText0.ReadOnly = True
        Me.AnswText0.Size = New System.Drawing.Size(1, 1)
        Me.AnswText0.TabIndex = 36
        Me.AnswText0.TabStop = False
        Me.AnswText0.Tag = ""
        Me.AnswText0.Visible = False
        '
        'RepCadre0
        '
        Me.RepCadre0.BackColor = System.Drawing.Color.DarkCyan
        Me.RepCadre0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RepCadre0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCadre0.ForeColor = System.Drawing.Color.White
        Me.RepCadre0.Location = New System.Drawing.Point(599, 595)
        Me.RepCadre0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.RepCadre0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RepCadre0.Multiline = True
        Me.RepCadre0.Name = "RepCadre0"
        Me.RepCadre0.ReadOnly = True
        Me.RepCadre0.Size = New System.Drawing.Size(1, 1)
        Me.RepCadre0.TabIndex = 37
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
        Me.Resul0.Location = New System.Drawing.Point(583, 595)
        Me.Resul0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.Resul0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Resul0.Multiline = True
        Me.Resul0.Name = "Resul0"
        Me.Resul0.ReadOnly = True
        Me.Resul0.Size = New System.Drawing.Size(1, 1)
        Me.Resul0.TabIndex = 38
        Me.Resul0.TabStop = False
        Me.Resul0.Tag = ""
        Me.Resul0.Visible = False
        '
        'Examp
        '
        Me.Examp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Examp.ForeColor = System.Drawing.Color.MediumBlue
        Me.Examp.Image = My.Resources.Resources.QuestionIcon1
        Me.Examp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Examp.Location = New System.Drawing.Point(498, 12)
        Me.Examp.Name = "Examp"
        Me.Examp.Size = New System.Drawing.Size(128, 99)
        Me.Examp.TabIndex = 31
        Me.Examp.Text = "  Exemple   de Question"
        Me.Examp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Examp.UseVisualStyleBackColor = True
        '
        'Sortie
        '
        Me.Sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortie.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sortie.Image = My.Resources.Resources.QueteBouton
        Me.Sortie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Sortie.Location = New System.Drawing.Point(498, 122)
        Me.Sortie.Name = "Sortie"
        Me.Sortie.Size = New System.Drawing.Size(128, 99)
        Me.Sortie.TabIndex = 3
        Me.Sortie.Text = " Poursuivre      la Quête  "
        Me.Sortie.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Sortie.UseVisualStyleBackColor = True
        '
        'Description
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Resul0)
        Me.Controls.Add(Me.RepCadre0)
        Me.Controls.Add(Me.AnswText0)
        Me.Controls.Add(Me.LabelNo0)
        Me.Controls.Add(Me.Answer0)
        Me.Controls.Add(Me.GradientPanel3)
        Me.Controls.Add(Me.GradientPanel2)
        Me.Controls.Add(Me.Examp)
        Me.Controls.Add(Me.Sortie)
        Me.Controls.Add(Me.GradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(653, 638)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(653, 638)
        Me.Name = "Description"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Description"
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel1.ResumeLayout(False)
        Me.GradientPanel1.PerformLayout()
        CType(Me.PicCateg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel2.ResumeLayout(False)
        Me.GradientPanel2.PerformLayout()
        CType(Me.GradientPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel3.ResumeLayout(False)
        Me.GradientPanel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicCateg As System.Windows.Forms.PictureBox
    Friend WithEvents PicTag As System.Windows.Forms.PictureBox
    Friend WithEvents GradientPanel1 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents Sortie As System.Windows.Forms.Button
    Friend WithEvents Examp As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Descrip As System.Windows.Forms.TextBox
    Friend WithEvents GradientPanel2 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents Question As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GradientPanel3 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents AnswText4 As System.Windows.Forms.TextBox
    Friend WithEvents AnswText3 As System.Windows.Forms.TextBox
    Friend WithEvents AnswText2 As System.Windows.Forms.TextBox
    Friend WithEvents AnswText1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNo1 As System.Windows.Forms.Label
    Friend WithEvents Answer1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Refer As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Answer4 As System.Windows.Forms.RadioButton
    Friend WithEvents Answer3 As System.Windows.Forms.RadioButton
    Friend WithEvents Answer2 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNo4 As System.Windows.Forms.Label
    Friend WithEvents LabelNo2 As System.Windows.Forms.Label
    Friend WithEvents LabelNo3 As System.Windows.Forms.Label
    Friend WithEvents Answer0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNo0 As System.Windows.Forms.Label
    Friend WithEvents AnswText0 As System.Windows.Forms.TextBox
    Friend WithEvents Resul4 As System.Windows.Forms.TextBox
    Friend WithEvents Resul3 As System.Windows.Forms.TextBox
    Friend WithEvents Resul2 As System.Windows.Forms.TextBox
    Friend WithEvents Resul1 As System.Windows.Forms.TextBox
    Friend WithEvents RepCadre4 As System.Windows.Forms.TextBox
    Friend WithEvents RepCadre3 As System.Windows.Forms.TextBox
    Friend WithEvents RepCadre2 As System.Windows.Forms.TextBox
    Friend WithEvents RepCadre1 As System.Windows.Forms.TextBox
    Friend WithEvents RepCadre0 As System.Windows.Forms.TextBox
    Friend WithEvents Resul0 As System.Windows.Forms.TextBox
End Class
