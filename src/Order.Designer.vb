<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Order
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
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.SortiePlus = New System.Windows.Forms.Button
        Me.GradientPanel1 = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.GradientPanel2 = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.DescrCateg14 = New System.Windows.Forms.Button
        Me.DescrCateg13 = New System.Windows.Forms.Button
        Me.DescrCateg12 = New System.Windows.Forms.Button
        Me.DescrCateg11 = New System.Windows.Forms.Button
        Me.DescrCateg10 = New System.Windows.Forms.Button
        Me.DescrCateg9 = New System.Windows.Forms.Button
        Me.DescrCateg8 = New System.Windows.Forms.Button
        Me.DescrCateg7 = New System.Windows.Forms.Button
        Me.DescrCateg6 = New System.Windows.Forms.Button
        Me.DescrCateg5 = New System.Windows.Forms.Button
        Me.DescrCateg4 = New System.Windows.Forms.Button
        Me.DescrCateg3 = New System.Windows.Forms.Button
        Me.DescrCateg2 = New System.Windows.Forms.Button
        Me.DescrCateg1 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel1.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GradientPanel2.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Maroon
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(12, 497)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(288, 30)
        Me.TextBox11.TabIndex = 42
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "www.quiz-biblique.example"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox10.Location = New System.Drawing.Point(13, 475)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(288, 23)
        Me.TextBox10.TabIndex = 43
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "Pour obtenir ces produits, visitez notre site :"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Maroon
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(316, 497)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(297, 30)
        Me.TextBox9.TabIndex = 44
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "info@quiz-biblique.example"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox8.Location = New System.Drawing.Point(316, 475)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(297, 23)
        Me.TextBox8.TabIndex = 45
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "Pour nous contacter, voici notre adresse :"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SortiePlus
        '
        Me.SortiePlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortiePlus.ForeColor = System.Drawing.Color.MediumBlue
        Me.SortiePlus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SortiePlus.Location = New System.Drawing.Point(628, 474)
        Me.SortiePlus.Name = "SortiePlus"
        Me.SortiePlus.Size = New System.Drawing.Size(72, 55)
        Me.SortiePlus.TabIndex = 46
        Me.SortiePlus.Text = "OK"
        Me.SortiePlus.UseVisualStyleBackColor = True
        '
        'GradientPanel1
        '
        Me.GradientPanel1.BackColor = System.Drawing.Color.Gainsboro
        Me.GradientPanel1.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel1.Controls.Add(Me.TextBox16)
        Me.GradientPanel1.Controls.Add(Me.TextBox14)
        Me.GradientPanel1.Controls.Add(Me.TextBox12)
        Me.GradientPanel1.Controls.Add(Me.TextBox4)
        Me.GradientPanel1.Controls.Add(Me.TextBox3)
        Me.GradientPanel1.Controls.Add(Me.TextBox6)
        Me.GradientPanel1.Controls.Add(Me.TextBox2)
        Me.GradientPanel1.Controls.Add(Me.PictureBox16)
        Me.GradientPanel1.Controls.Add(Me.TextBox28)
        Me.GradientPanel1.Controls.Add(Me.TextBox26)
        Me.GradientPanel1.Controls.Add(Me.TextBox24)
        Me.GradientPanel1.Controls.Add(Me.TextBox20)
        Me.GradientPanel1.Controls.Add(Me.TextBox18)
        Me.GradientPanel1.Controls.Add(Me.PictureBox13)
        Me.GradientPanel1.Controls.Add(Me.PictureBox12)
        Me.GradientPanel1.Controls.Add(Me.PictureBox11)
        Me.GradientPanel1.Controls.Add(Me.PictureBox10)
        Me.GradientPanel1.Controls.Add(Me.PictureBox9)
        Me.GradientPanel1.Controls.Add(Me.PictureBox8)
        Me.GradientPanel1.Controls.Add(Me.PictureBox7)
        Me.GradientPanel1.Controls.Add(Me.PictureBox6)
        Me.GradientPanel1.Controls.Add(Me.PictureBox5)
        Me.GradientPanel1.Controls.Add(Me.PictureBox4)
        Me.GradientPanel1.Controls.Add(Me.PictureBox3)
        Me.GradientPanel1.Controls.Add(Me.TextBox22)
        Me.GradientPanel1.Controls.Add(Me.GradientPanel2)
        Me.GradientPanel1.Controls.Add(Me.PictureBox2)
        Me.GradientPanel1.Controls.Add(Me.PictureBox1)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg14)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg13)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg12)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg11)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg10)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg9)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg8)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg7)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg6)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg5)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg4)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg3)
        Me.GradientPanel1.Controls.Add(Me.DescrCateg2)
        Me.GradientPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GradientPanel1.Name = "GradientPanel1"
        Me.GradientPanel1.Size = New System.Drawing.Size(688, 298)
        Me.GradientPanel1.TabIndex = 47
        '
        'TextBox16
        '
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox16.Location = New System.Drawing.Point(392, 257)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(229, 26)
        Me.TextBox16.TabIndex = 80
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "Nombres et Statistiques"
        '
        'TextBox14
        '
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox14.Location = New System.Drawing.Point(392, 218)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(227, 26)
        Me.TextBox14.TabIndex = 79
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "Curiosités Bibliques"
        '
        'TextBox12
        '
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox12.Location = New System.Drawing.Point(392, 179)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(227, 26)
        Me.TextBox12.TabIndex = 78
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "Géographie de la Bible"
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox4.Location = New System.Drawing.Point(392, 140)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(227, 26)
        Me.TextBox4.TabIndex = 77
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "Chronologie de la Bible"
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox3.Location = New System.Drawing.Point(392, 101)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(227, 26)
        Me.TextBox3.TabIndex = 76
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "Prophéties Bibliques"
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox6.Location = New System.Drawing.Point(392, 62)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(227, 26)
        Me.TextBox6.TabIndex = 75
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Poésie et Sagesse"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox2.Location = New System.Drawing.Point(392, 23)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(227, 26)
        Me.TextBox2.TabIndex = 74
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Le Coin des Enfants"
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Location = New System.Drawing.Point(338, 7)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(6, 279)
        Me.PictureBox16.TabIndex = 73
        Me.PictureBox16.TabStop = False
        '
        'TextBox28
        '
        Me.TextBox28.AcceptsReturn = True
        Me.TextBox28.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox28.Location = New System.Drawing.Point(46, 257)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(227, 26)
        Me.TextBox28.TabIndex = 72
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "La Vie de Jésus"
        '
        'TextBox26
        '
        Me.TextBox26.AcceptsReturn = True
        Me.TextBox26.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox26.Location = New System.Drawing.Point(46, 218)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(227, 26)
        Me.TextBox26.TabIndex = 71
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "Livres de la Bible"
        '
        'TextBox24
        '
        Me.TextBox24.AcceptsReturn = True
        Me.TextBox24.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox24.Location = New System.Drawing.Point(46, 179)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(227, 26)
        Me.TextBox24.TabIndex = 70
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "Personnages Bibliques"
        '
        'TextBox20
        '
        Me.TextBox20.AcceptsReturn = True
        Me.TextBox20.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox20.Location = New System.Drawing.Point(46, 101)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(227, 26)
        Me.TextBox20.TabIndex = 69
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "Quiz Général Volume 2"
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox18.Location = New System.Drawing.Point(46, 62)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(226, 26)
        Me.TextBox18.TabIndex = 68
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "Quiz Général Volume 1"
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources.Mini_CatNombres
        Me.PictureBox13.Location = New System.Drawing.Point(354, 253)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox13.TabIndex = 67
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Image = My.Resources.Resources.Mini_CatCurieux
        Me.PictureBox12.Location = New System.Drawing.Point(354, 214)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox12.TabIndex = 66
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Image = My.Resources.Resources.Mini_CatGeo
        Me.PictureBox11.Location = New System.Drawing.Point(354, 175)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox11.TabIndex = 65
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = My.Resources.Resources.Mini_CatProphete
        Me.PictureBox10.Location = New System.Drawing.Point(354, 97)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox10.TabIndex = 64
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = My.Resources.Resources.Mini_CatSagesse
        Me.PictureBox9.Location = New System.Drawing.Point(354, 58)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox9.TabIndex = 63
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = My.Resources.Resources.MIni_CatEnfants
        Me.PictureBox8.Location = New System.Drawing.Point(354, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox8.TabIndex = 62
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = My.Resources.Resources.Mini_CatJesus
        Me.PictureBox7.Location = New System.Drawing.Point(8, 253)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox7.TabIndex = 61
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.Mini_CatLivres
        Me.PictureBox6.Location = New System.Drawing.Point(8, 214)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox6.TabIndex = 60
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = My.Resources.Resources.Mini_CatPerso
        Me.PictureBox5.Location = New System.Drawing.Point(8, 175)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox5.TabIndex = 59
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = My.Resources.Resources.Mini_CatGeneral2
        Me.PictureBox4.Location = New System.Drawing.Point(8, 97)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox4.TabIndex = 58
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resources.Mini_CatGeneral1
        Me.PictureBox3.Location = New System.Drawing.Point(8, 58)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox3.TabIndex = 57
        Me.PictureBox3.TabStop = False
        '
        'TextBox22
        '
        Me.TextBox22.AcceptsReturn = True
        Me.TextBox22.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox22.Location = New System.Drawing.Point(46, 140)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(227, 26)
        Me.TextBox22.TabIndex = 56
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "Citations Célèbres"
        '
        'GradientPanel2
        '
        Me.GradientPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GradientPanel2.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.GradientPanel2.Controls.Add(Me.PictureBox15)
        Me.GradientPanel2.Controls.Add(Me.PictureBox14)
        Me.GradientPanel2.Controls.Add(Me.TextBox1)
        Me.GradientPanel2.Location = New System.Drawing.Point(7, 7)
        Me.GradientPanel2.Name = "GradientPanel2"
        Me.GradientPanel2.Size = New System.Drawing.Size(322, 43)
        Me.GradientPanel2.TabIndex = 55
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Image = My.Resources.Resources.Mini_CatQuestMarks
        Me.PictureBox15.Location = New System.Drawing.Point(281, 3)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox15.TabIndex = 64
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Image = My.Resources.Resources.Mini_CatQuestMarks
        Me.PictureBox14.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox14.TabIndex = 63
        Me.PictureBox14.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox1.Location = New System.Drawing.Point(42, 1)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(233, 36)
        Me.TextBox1.TabIndex = 44
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "13 Modules Supplémentaires de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500 Questions Sont Disponibles !"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Mini_CatChrono
        Me.PictureBox2.Location = New System.Drawing.Point(354, 136)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox2.TabIndex = 54
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Mini_CatCitation
        Me.PictureBox1.Location = New System.Drawing.Point(8, 136)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'DescrCateg14
        '
        Me.DescrCateg14.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg14.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg14.Image = My.Resources.Resources.QMark
        Me.DescrCateg14.Location = New System.Drawing.Point(625, 253)
        Me.DescrCateg14.Name = "DescrCateg14"
        Me.DescrCateg14.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg14.TabIndex = 52
        Me.DescrCateg14.Tag = "14"
        Me.DescrCateg14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg14.UseVisualStyleBackColor = True
        '
        'DescrCateg13
        '
        Me.DescrCateg13.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg13.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg13.Image = My.Resources.Resources.QMark
        Me.DescrCateg13.Location = New System.Drawing.Point(625, 214)
        Me.DescrCateg13.Name = "DescrCateg13"
        Me.DescrCateg13.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg13.TabIndex = 51
        Me.DescrCateg13.Tag = "13"
        Me.DescrCateg13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg13.UseVisualStyleBackColor = True
        '
        'DescrCateg12
        '
        Me.DescrCateg12.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg12.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg12.Image = My.Resources.Resources.QMark
        Me.DescrCateg12.Location = New System.Drawing.Point(625, 175)
        Me.DescrCateg12.Name = "DescrCateg12"
        Me.DescrCateg12.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg12.TabIndex = 50
        Me.DescrCateg12.Tag = "12"
        Me.DescrCateg12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg12.UseVisualStyleBackColor = True
        '
        'DescrCateg11
        '
        Me.DescrCateg11.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg11.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg11.Image = My.Resources.Resources.QMark
        Me.DescrCateg11.Location = New System.Drawing.Point(625, 136)
        Me.DescrCateg11.Name = "DescrCateg11"
        Me.DescrCateg11.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg11.TabIndex = 49
        Me.DescrCateg11.Tag = "11"
        Me.DescrCateg11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg11.UseVisualStyleBackColor = True
        '
        'DescrCateg10
        '
        Me.DescrCateg10.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg10.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg10.Image = My.Resources.Resources.QMark
        Me.DescrCateg10.Location = New System.Drawing.Point(625, 97)
        Me.DescrCateg10.Name = "DescrCateg10"
        Me.DescrCateg10.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg10.TabIndex = 48
        Me.DescrCateg10.Tag = "10"
        Me.DescrCateg10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg10.UseVisualStyleBackColor = True
        '
        'DescrCateg9
        '
        Me.DescrCateg9.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg9.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg9.Image = My.Resources.Resources.QMark
        Me.DescrCateg9.Location = New System.Drawing.Point(625, 58)
        Me.DescrCateg9.Name = "DescrCateg9"
        Me.DescrCateg9.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg9.TabIndex = 47
        Me.DescrCateg9.Tag = "9"
        Me.DescrCateg9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg9.UseVisualStyleBackColor = True
        '
        'DescrCateg8
        '
        Me.DescrCateg8.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg8.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg8.Image = My.Resources.Resources.QMark
        Me.DescrCateg8.Location = New System.Drawing.Point(625, 19)
        Me.DescrCateg8.Name = "DescrCateg8"
        Me.DescrCateg8.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg8.TabIndex = 46
        Me.DescrCateg8.Tag = "8"
        Me.DescrCateg8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg8.UseVisualStyleBackColor = True
        '
        'DescrCateg7
        '
        Me.DescrCateg7.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg7.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg7.Image = My.Resources.Resources.QMark
        Me.DescrCateg7.Location = New System.Drawing.Point(278, 253)
        Me.DescrCateg7.Name = "DescrCateg7"
        Me.DescrCateg7.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg7.TabIndex = 45
        Me.DescrCateg7.Tag = "7"
        Me.DescrCateg7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg7.UseVisualStyleBackColor = True
        '
        'DescrCateg6
        '
        Me.DescrCateg6.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg6.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg6.Image = My.Resources.Resources.QMark
        Me.DescrCateg6.Location = New System.Drawing.Point(278, 214)
        Me.DescrCateg6.Name = "DescrCateg6"
        Me.DescrCateg6.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg6.TabIndex = 44
        Me.DescrCateg6.Tag = "6"
        Me.DescrCateg6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg6.UseVisualStyleBackColor = True
        '
        'DescrCateg5
        '
        Me.DescrCateg5.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg5.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg5.Image = My.Resources.Resources.QMark
        Me.DescrCateg5.Location = New System.Drawing.Point(278, 175)
        Me.DescrCateg5.Name = "DescrCateg5"
        Me.DescrCateg5.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg5.TabIndex = 43
        Me.DescrCateg5.Tag = "5"
        Me.DescrCateg5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg5.UseVisualStyleBackColor = True
        '
        'DescrCateg4
        '
        Me.DescrCateg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg4.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg4.Image = My.Resources.Resources.QMark
        Me.DescrCateg4.Location = New System.Drawing.Point(278, 136)
        Me.DescrCateg4.Name = "DescrCateg4"
        Me.DescrCateg4.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg4.TabIndex = 42
        Me.DescrCateg4.Tag = "4"
        Me.DescrCateg4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg4.UseVisualStyleBackColor = True
        '
        'DescrCateg3
        '
        Me.DescrCateg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg3.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg3.Image = My.Resources.Resources.QMark
        Me.DescrCateg3.Location = New System.Drawing.Point(279, 97)
        Me.DescrCateg3.Name = "DescrCateg3"
        Me.DescrCateg3.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg3.TabIndex = 41
        Me.DescrCateg3.Tag = "3"
        Me.DescrCateg3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg3.UseVisualStyleBackColor = True
        '
        'DescrCateg2
        '
        Me.DescrCateg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg2.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg2.Image = My.Resources.Resources.QMark
        Me.DescrCateg2.Location = New System.Drawing.Point(278, 58)
        Me.DescrCateg2.Name = "DescrCateg2"
        Me.DescrCateg2.Size = New System.Drawing.Size(51, 33)
        Me.DescrCateg2.TabIndex = 40
        Me.DescrCateg2.Tag = "2"
        Me.DescrCateg2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg2.UseVisualStyleBackColor = True
        '
        'DescrCateg1
        '
        Me.DescrCateg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescrCateg1.ForeColor = System.Drawing.Color.MediumBlue
        Me.DescrCateg1.Location = New System.Drawing.Point(3, 3)
        Me.DescrCateg1.Name = "DescrCateg1"
        Me.DescrCateg1.Size = New System.Drawing.Size(1, 1)
        Me.DescrCateg1.TabIndex = 48
        Me.DescrCateg1.Tag = "1"
        Me.DescrCateg1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DescrCateg1.UseVisualStyleBackColor = True
        Me.DescrCateg1.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox5.Location = New System.Drawing.Point(13, 323)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(687, 23)
        Me.TextBox5.TabIndex = 49
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "Ou mieux encore, commandez la Version Deluxe de «La Quête de l'Armure de Dieu», q" & _
            "ui comprend :"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Image = My.Resources.Resources.Bann_fi2
        Me.PictureBox17.Location = New System.Drawing.Point(322, 386)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(351, 35)
        Me.PictureBox17.TabIndex = 51
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Image = My.Resources.Resources.Bann_don
        Me.PictureBox18.Location = New System.Drawing.Point(322, 427)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(351, 35)
        Me.PictureBox18.TabIndex = 52
        Me.PictureBox18.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(13, 347)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(687, 28)
        Me.TextBox13.TabIndex = 53
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "Toutes les 14 Catégories (6550 Questions!) + 30 Nouvelles Cartes !"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.DarkBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(45, 391)
        Me.Label1.MinimumSize = New System.Drawing.Size(267, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 26)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "  Les 15 Cartes de la Série  "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(45, 432)
        Me.Label2.MinimumSize = New System.Drawing.Size(267, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 26)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "  Les 15 Cartes de la Série  "
        '
        'Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(712, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.DescrCateg1)
        Me.Controls.Add(Me.GradientPanel1)
        Me.Controls.Add(Me.SortiePlus)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Order"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Order"
        CType(Me.GradientPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel1.ResumeLayout(False)
        Me.GradientPanel1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradientPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GradientPanel2.ResumeLayout(False)
        Me.GradientPanel2.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents SortiePlus As System.Windows.Forms.Button
    Friend WithEvents GradientPanel1 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents DescrCateg2 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg14 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg13 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg12 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg11 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg10 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg9 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg8 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg7 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg6 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg5 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg4 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg3 As System.Windows.Forms.Button
    Friend WithEvents DescrCateg1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GradientPanel2 As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
