<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArmureActiv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArmureActiv))
        Me.FChrLife = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.ActCard0 = New System.Windows.Forms.CheckBox
        Me.PicSet0 = New System.Windows.Forms.PictureBox
        Me.LabelIntro = New System.Windows.Forms.Label
        Me.ActCard15 = New System.Windows.Forms.CheckBox
        Me.ActCard14 = New System.Windows.Forms.CheckBox
        Me.ActCard13 = New System.Windows.Forms.CheckBox
        Me.ActCard12 = New System.Windows.Forms.CheckBox
        Me.ActCard10 = New System.Windows.Forms.CheckBox
        Me.ActCard9 = New System.Windows.Forms.CheckBox
        Me.ActCard8 = New System.Windows.Forms.CheckBox
        Me.ActCard7 = New System.Windows.Forms.CheckBox
        Me.PicSet15 = New System.Windows.Forms.PictureBox
        Me.PicSet14 = New System.Windows.Forms.PictureBox
        Me.PicSet13 = New System.Windows.Forms.PictureBox
        Me.PicSet12 = New System.Windows.Forms.PictureBox
        Me.PicSet10 = New System.Windows.Forms.PictureBox
        Me.PicSet9 = New System.Windows.Forms.PictureBox
        Me.PicSet8 = New System.Windows.Forms.PictureBox
        Me.PicSet7 = New System.Windows.Forms.PictureBox
        Me.ActCard11 = New System.Windows.Forms.CheckBox
        Me.ActCard6 = New System.Windows.Forms.CheckBox
        Me.PicSet11 = New System.Windows.Forms.PictureBox
        Me.PicSet6 = New System.Windows.Forms.PictureBox
        Me.ActCard5 = New System.Windows.Forms.CheckBox
        Me.ActCard4 = New System.Windows.Forms.CheckBox
        Me.ActCard3 = New System.Windows.Forms.CheckBox
        Me.ActCard2 = New System.Windows.Forms.CheckBox
        Me.ActCard1 = New System.Windows.Forms.CheckBox
        Me.BannSet = New System.Windows.Forms.PictureBox
        Me.FLife2 = New System.Windows.Forms.Label
        Me.FLife1 = New System.Windows.Forms.Label
        Me.PicSet5 = New System.Windows.Forms.PictureBox
        Me.PicSet4 = New System.Windows.Forms.PictureBox
        Me.PicSet3 = New System.Windows.Forms.PictureBox
        Me.PicSet2 = New System.Windows.Forms.PictureBox
        Me.PicSet1 = New System.Windows.Forms.PictureBox
        Me.FFixing = New Syncfusion.Windows.Forms.Tools.GradientPanel
        Me.CardCat9 = New System.Windows.Forms.RadioButton
        Me.CardCat8 = New System.Windows.Forms.RadioButton
        Me.CardCat6 = New System.Windows.Forms.RadioButton
        Me.CardCat5 = New System.Windows.Forms.RadioButton
        Me.CardCat4 = New System.Windows.Forms.RadioButton
        Me.CardCat3 = New System.Windows.Forms.RadioButton
        Me.CardCat2 = New System.Windows.Forms.RadioButton
        Me.CardCat1 = New System.Windows.Forms.RadioButton
        Me.Explic2 = New System.Windows.Forms.TextBox
        Me.Explic1 = New System.Windows.Forms.TextBox
        Me.CardCat7 = New System.Windows.Forms.RadioButton
        Me.PicFix = New System.Windows.Forms.PictureBox
        Me.FermerActiv = New System.Windows.Forms.Button
        Me.ActiveAll = New System.Windows.Forms.Button
        Me.RecupConfig = New System.Windows.Forms.Button
        Me.SauveConfig = New System.Windows.Forms.Button
        Me.DeluxeOnly1 = New System.Windows.Forms.Label
        Me.DeluxeOnly2 = New System.Windows.Forms.Label
        Me.DeluxeOnly3 = New System.Windows.Forms.Label
        CType(Me.FChrLife, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FChrLife.SuspendLayout()
        CType(Me.PicSet0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FFixing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FFixing.SuspendLayout()
        CType(Me.PicFix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FChrLife
        '
        Me.FChrLife.BackColor = System.Drawing.Color.Silver
        Me.FChrLife.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FChrLife.Controls.Add(Me.DeluxeOnly3)
        Me.FChrLife.Controls.Add(Me.DeluxeOnly2)
        Me.FChrLife.Controls.Add(Me.DeluxeOnly1)
        Me.FChrLife.Controls.Add(Me.ActCard0)
        Me.FChrLife.Controls.Add(Me.PicSet0)
        Me.FChrLife.Controls.Add(Me.LabelIntro)
        Me.FChrLife.Controls.Add(Me.ActCard15)
        Me.FChrLife.Controls.Add(Me.ActCard14)
        Me.FChrLife.Controls.Add(Me.ActCard13)
        Me.FChrLife.Controls.Add(Me.ActCard12)
        Me.FChrLife.Controls.Add(Me.ActCard10)
        Me.FChrLife.Controls.Add(Me.ActCard9)
        Me.FChrLife.Controls.Add(Me.ActCard8)
        Me.FChrLife.Controls.Add(Me.ActCard7)
        Me.FChrLife.Controls.Add(Me.PicSet15)
        Me.FChrLife.Controls.Add(Me.PicSet14)
        Me.FChrLife.Controls.Add(Me.PicSet13)
        Me.FChrLife.Controls.Add(Me.PicSet12)
        Me.FChrLife.Controls.Add(Me.PicSet10)
        Me.FChrLife.Controls.Add(Me.PicSet9)
        Me.FChrLife.Controls.Add(Me.PicSet8)
        Me.FChrLife.Controls.Add(Me.PicSet7)
        Me.FChrLife.Controls.Add(Me.ActCard11)
        Me.FChrLife.Controls.Add(Me.ActCard6)
        Me.FChrLife.Controls.Add(Me.PicSet11)
        Me.FChrLife.Controls.Add(Me.PicSet6)
        Me.FChrLife.Controls.Add(Me.ActCard5)
        Me.FChrLife.Controls.Add(Me.ActCard4)
        Me.FChrLife.Controls.Add(Me.ActCard3)
        Me.FChrLife.Controls.Add(Me.ActCard2)
        Me.FChrLife.Controls.Add(Me.ActCard1)
        Me.FChrLife.Controls.Add(Me.BannSet)
        Me.FChrLife.Controls.Add(Me.FLife2)
        Me.FChrLife.Controls.Add(Me.FLife1)
        Me.FChrLife.Controls.Add(Me.PicSet5)
        Me.FChrLife.Controls.Add(Me.PicSet4)
        Me.FChrLife.Controls.Add(Me.PicSet3)
        Me.FChrLife.Controls.Add(Me.PicSet2)
        Me.FChrLife.Controls.Add(Me.PicSet1)
        Me.FChrLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FChrLife.Location = New System.Drawing.Point(213, 7)
        Me.FChrLife.Name = "FChrLife"
        Me.FChrLife.Size = New System.Drawing.Size(594, 542)
        Me.FChrLife.TabIndex = 20
        '
        'ActCard0
        '
        Me.ActCard0.AutoSize = True
        Me.ActCard0.ForeColor = System.Drawing.Color.Black
        Me.ActCard0.Location = New System.Drawing.Point(1, 1)
        Me.ActCard0.MaximumSize = New System.Drawing.Size(1, 1)
        Me.ActCard0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ActCard0.Name = "ActCard0"
        Me.ActCard0.Size = New System.Drawing.Size(1, 1)
        Me.ActCard0.TabIndex = 47
        Me.ActCard0.TabStop = False
        Me.ActCard0.Tag = "1"
        Me.ActCard0.UseVisualStyleBackColor = True
        Me.ActCard0.Visible = False
        '
        'PicSet0
        '
        Me.PicSet0.Location = New System.Drawing.Point(3, 3)
        Me.PicSet0.Name = "PicSet0"
        Me.PicSet0.Size = New System.Drawing.Size(1, 1)
        Me.PicSet0.TabIndex = 46
        Me.PicSet0.TabStop = False
        Me.PicSet0.Tag = "1"
        '
        'LabelIntro
        '
        Me.LabelIntro.AutoSize = True
        Me.LabelIntro.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIntro.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelIntro.Location = New System.Drawing.Point(37, 233)
        Me.LabelIntro.MaximumSize = New System.Drawing.Size(520, 41)
        Me.LabelIntro.MinimumSize = New System.Drawing.Size(520, 41)
        Me.LabelIntro.Name = "LabelIntro"
        Me.LabelIntro.Size = New System.Drawing.Size(520, 41)
        Me.LabelIntro.TabIndex = 45
        Me.LabelIntro.Text = "Veuillez choisir une catégorie."
        Me.LabelIntro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActCard15
        '
        Me.ActCard15.AutoSize = True
        Me.ActCard15.Checked = True
        Me.ActCard15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard15.ForeColor = System.Drawing.Color.Black
        Me.ActCard15.Location = New System.Drawing.Point(522, 515)
        Me.ActCard15.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard15.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard15.Name = "ActCard15"
        Me.ActCard15.Size = New System.Drawing.Size(16, 16)
        Me.ActCard15.TabIndex = 44
        Me.ActCard15.TabStop = False
        Me.ActCard15.Tag = "15"
        Me.ActCard15.UseVisualStyleBackColor = True
        '
        'ActCard14
        '
        Me.ActCard14.AutoSize = True
        Me.ActCard14.Checked = True
        Me.ActCard14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard14.ForeColor = System.Drawing.Color.Black
        Me.ActCard14.Location = New System.Drawing.Point(405, 515)
        Me.ActCard14.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard14.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard14.Name = "ActCard14"
        Me.ActCard14.Size = New System.Drawing.Size(16, 16)
        Me.ActCard14.TabIndex = 43
        Me.ActCard14.TabStop = False
        Me.ActCard14.Tag = "14"
        Me.ActCard14.UseVisualStyleBackColor = True
        '
        'ActCard13
        '
        Me.ActCard13.AutoSize = True
        Me.ActCard13.Checked = True
        Me.ActCard13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard13.ForeColor = System.Drawing.Color.Black
        Me.ActCard13.Location = New System.Drawing.Point(288, 515)
        Me.ActCard13.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard13.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard13.Name = "ActCard13"
        Me.ActCard13.Size = New System.Drawing.Size(16, 16)
        Me.ActCard13.TabIndex = 42
        Me.ActCard13.TabStop = False
        Me.ActCard13.Tag = "13"
        Me.ActCard13.UseVisualStyleBackColor = True
        '
        'ActCard12
        '
        Me.ActCard12.AutoSize = True
        Me.ActCard12.Checked = True
        Me.ActCard12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard12.ForeColor = System.Drawing.Color.Black
        Me.ActCard12.Location = New System.Drawing.Point(171, 515)
        Me.ActCard12.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard12.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard12.Name = "ActCard12"
        Me.ActCard12.Size = New System.Drawing.Size(16, 16)
        Me.ActCard12.TabIndex = 41
        Me.ActCard12.TabStop = False
        Me.ActCard12.Tag = "12"
        Me.ActCard12.UseVisualStyleBackColor = True
        '
        'ActCard10
        '
        Me.ActCard10.AutoSize = True
        Me.ActCard10.Checked = True
        Me.ActCard10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard10.ForeColor = System.Drawing.Color.Black
        Me.ActCard10.Location = New System.Drawing.Point(522, 352)
        Me.ActCard10.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard10.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard10.Name = "ActCard10"
        Me.ActCard10.Size = New System.Drawing.Size(16, 16)
        Me.ActCard10.TabIndex = 40
        Me.ActCard10.TabStop = False
        Me.ActCard10.Tag = "10"
        Me.ActCard10.UseVisualStyleBackColor = True
        '
        'ActCard9
        '
        Me.ActCard9.AutoSize = True
        Me.ActCard9.Checked = True
        Me.ActCard9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard9.ForeColor = System.Drawing.Color.Black
        Me.ActCard9.Location = New System.Drawing.Point(405, 352)
        Me.ActCard9.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard9.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard9.Name = "ActCard9"
        Me.ActCard9.Size = New System.Drawing.Size(16, 16)
        Me.ActCard9.TabIndex = 39
        Me.ActCard9.TabStop = False
        Me.ActCard9.Tag = "9"
        Me.ActCard9.UseVisualStyleBackColor = True
        '
        'ActCard8
        '
        Me.ActCard8.AutoSize = True
        Me.ActCard8.Checked = True
        Me.ActCard8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard8.ForeColor = System.Drawing.Color.Black
        Me.ActCard8.Location = New System.Drawing.Point(288, 352)
        Me.ActCard8.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard8.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard8.Name = "ActCard8"
        Me.ActCard8.Size = New System.Drawing.Size(16, 16)
        Me.ActCard8.TabIndex = 38
        Me.ActCard8.TabStop = False
        Me.ActCard8.Tag = "8"
        Me.ActCard8.UseVisualStyleBackColor = True
        '
        'ActCard7
        '
        Me.ActCard7.AutoSize = True
        Me.ActCard7.Checked = True
        Me.ActCard7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard7.ForeColor = System.Drawing.Color.Black
        Me.ActCard7.Location = New System.Drawing.Point(171, 352)
        Me.ActCard7.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard7.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard7.Name = "ActCard7"
        Me.ActCard7.Size = New System.Drawing.Size(16, 16)
        Me.ActCard7.TabIndex = 37
        Me.ActCard7.TabStop = False
        Me.ActCard7.Tag = "7"
        Me.ActCard7.UseVisualStyleBackColor = True
        '
        'PicSet15
        '
        Me.PicSet15.Location = New System.Drawing.Point(478, 376)
        Me.PicSet15.Name = "PicSet15"
        Me.PicSet15.Size = New System.Drawing.Size(102, 135)
        Me.PicSet15.TabIndex = 36
        Me.PicSet15.TabStop = False
        Me.PicSet15.Tag = "15"
        '
        'PicSet14
        '
        Me.PicSet14.Location = New System.Drawing.Point(361, 376)
        Me.PicSet14.Name = "PicSet14"
        Me.PicSet14.Size = New System.Drawing.Size(102, 135)
        Me.PicSet14.TabIndex = 35
        Me.PicSet14.TabStop = False
        Me.PicSet14.Tag = "14"
        '
        'PicSet13
        '
        Me.PicSet13.Location = New System.Drawing.Point(244, 376)
        Me.PicSet13.Name = "PicSet13"
        Me.PicSet13.Size = New System.Drawing.Size(102, 135)
        Me.PicSet13.TabIndex = 34
        Me.PicSet13.TabStop = False
        Me.PicSet13.Tag = "13"
        '
        'PicSet12
        '
        Me.PicSet12.Location = New System.Drawing.Point(127, 376)
        Me.PicSet12.Name = "PicSet12"
        Me.PicSet12.Size = New System.Drawing.Size(102, 135)
        Me.PicSet12.TabIndex = 33
        Me.PicSet12.TabStop = False
        Me.PicSet12.Tag = "12"
        '
        'PicSet10
        '
        Me.PicSet10.Location = New System.Drawing.Point(478, 213)
        Me.PicSet10.Name = "PicSet10"
        Me.PicSet10.Size = New System.Drawing.Size(102, 135)
        Me.PicSet10.TabIndex = 32
        Me.PicSet10.TabStop = False
        Me.PicSet10.Tag = "10"
        '
        'PicSet9
        '
        Me.PicSet9.Location = New System.Drawing.Point(361, 213)
        Me.PicSet9.Name = "PicSet9"
        Me.PicSet9.Size = New System.Drawing.Size(102, 135)
        Me.PicSet9.TabIndex = 31
        Me.PicSet9.TabStop = False
        Me.PicSet9.Tag = "9"
        '
        'PicSet8
        '
        Me.PicSet8.Location = New System.Drawing.Point(244, 213)
        Me.PicSet8.Name = "PicSet8"
        Me.PicSet8.Size = New System.Drawing.Size(102, 135)
        Me.PicSet8.TabIndex = 30
        Me.PicSet8.TabStop = False
        Me.PicSet8.Tag = "8"
        '
        'PicSet7
        '
        Me.PicSet7.Location = New System.Drawing.Point(127, 213)
        Me.PicSet7.Name = "PicSet7"
        Me.PicSet7.Size = New System.Drawing.Size(102, 135)
        Me.PicSet7.TabIndex = 29
        Me.PicSet7.TabStop = False
        Me.PicSet7.Tag = "7"
        '
        'ActCard11
        '
        Me.ActCard11.AutoSize = True
        Me.ActCard11.Checked = True
        Me.ActCard11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard11.ForeColor = System.Drawing.Color.Black
        Me.ActCard11.Location = New System.Drawing.Point(54, 515)
        Me.ActCard11.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard11.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard11.Name = "ActCard11"
        Me.ActCard11.Size = New System.Drawing.Size(16, 16)
        Me.ActCard11.TabIndex = 28
        Me.ActCard11.TabStop = False
        Me.ActCard11.Tag = "11"
        Me.ActCard11.UseVisualStyleBackColor = True
        '
        'ActCard6
        '
        Me.ActCard6.AutoSize = True
        Me.ActCard6.Checked = True
        Me.ActCard6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard6.ForeColor = System.Drawing.Color.Black
        Me.ActCard6.Location = New System.Drawing.Point(54, 352)
        Me.ActCard6.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard6.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard6.Name = "ActCard6"
        Me.ActCard6.Size = New System.Drawing.Size(16, 16)
        Me.ActCard6.TabIndex = 27
        Me.ActCard6.TabStop = False
        Me.ActCard6.Tag = "6"
        Me.ActCard6.UseVisualStyleBackColor = True
        '
        'PicSet11
        '
        Me.PicSet11.Location = New System.Drawing.Point(10, 376)
        Me.PicSet11.Name = "PicSet11"
        Me.PicSet11.Size = New System.Drawing.Size(102, 135)
        Me.PicSet11.TabIndex = 26
        Me.PicSet11.TabStop = False
        Me.PicSet11.Tag = "11"
        '
        'PicSet6
        '
        Me.PicSet6.Location = New System.Drawing.Point(10, 213)
        Me.PicSet6.Name = "PicSet6"
        Me.PicSet6.Size = New System.Drawing.Size(102, 135)
        Me.PicSet6.TabIndex = 25
        Me.PicSet6.TabStop = False
        Me.PicSet6.Tag = "6"
        '
        'ActCard5
        '
        Me.ActCard5.AutoSize = True
        Me.ActCard5.Checked = True
        Me.ActCard5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard5.ForeColor = System.Drawing.Color.Black
        Me.ActCard5.Location = New System.Drawing.Point(522, 189)
        Me.ActCard5.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard5.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard5.Name = "ActCard5"
        Me.ActCard5.Size = New System.Drawing.Size(16, 16)
        Me.ActCard5.TabIndex = 24
        Me.ActCard5.TabStop = False
        Me.ActCard5.Tag = "5"
        Me.ActCard5.UseVisualStyleBackColor = True
        '
        'ActCard4
        '
        Me.ActCard4.AutoSize = True
        Me.ActCard4.Checked = True
        Me.ActCard4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard4.ForeColor = System.Drawing.Color.Black
        Me.ActCard4.Location = New System.Drawing.Point(405, 189)
        Me.ActCard4.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard4.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard4.Name = "ActCard4"
        Me.ActCard4.Size = New System.Drawing.Size(16, 16)
        Me.ActCard4.TabIndex = 23
        Me.ActCard4.TabStop = False
        Me.ActCard4.Tag = "4"
        Me.ActCard4.UseVisualStyleBackColor = True
        '
        'ActCard3
        '
        Me.ActCard3.AutoSize = True
        Me.ActCard3.Checked = True
        Me.ActCard3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard3.ForeColor = System.Drawing.Color.Black
        Me.ActCard3.Location = New System.Drawing.Point(288, 189)
        Me.ActCard3.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard3.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard3.Name = "ActCard3"
        Me.ActCard3.Size = New System.Drawing.Size(16, 16)
        Me.ActCard3.TabIndex = 22
        Me.ActCard3.TabStop = False
        Me.ActCard3.Tag = "3"
        Me.ActCard3.UseVisualStyleBackColor = True
        '
        'ActCard2
        '
        Me.ActCard2.AutoSize = True
        Me.ActCard2.Checked = True
        Me.ActCard2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard2.ForeColor = System.Drawing.Color.Black
        Me.ActCard2.Location = New System.Drawing.Point(171, 189)
        Me.ActCard2.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard2.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard2.Name = "ActCard2"
        Me.ActCard2.Size = New System.Drawing.Size(16, 16)
        Me.ActCard2.TabIndex = 21
        Me.ActCard2.TabStop = False
        Me.ActCard2.Tag = "2"
        Me.ActCard2.UseVisualStyleBackColor = True
        '
        'ActCard1
        '
        Me.ActCard1.AutoSize = True
        Me.ActCard1.Checked = True
        Me.ActCard1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActCard1.ForeColor = System.Drawing.Color.Black
        Me.ActCard1.Location = New System.Drawing.Point(54, 189)
        Me.ActCard1.MaximumSize = New System.Drawing.Size(16, 16)
        Me.ActCard1.MinimumSize = New System.Drawing.Size(16, 16)
        Me.ActCard1.Name = "ActCard1"
        Me.ActCard1.Size = New System.Drawing.Size(16, 16)
        Me.ActCard1.TabIndex = 20
        Me.ActCard1.TabStop = False
        Me.ActCard1.Tag = "1"
        Me.ActCard1.UseVisualStyleBackColor = True
        '
        'BannSet
        '
        Me.BannSet.BackColor = System.Drawing.Color.White
        Me.BannSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BannSet.InitialImage = Nothing
        Me.BannSet.Location = New System.Drawing.Point(9, 7)
        Me.BannSet.Name = "BannSet"
        Me.BannSet.Size = New System.Drawing.Size(572, 35)
        Me.BannSet.TabIndex = 19
        Me.BannSet.TabStop = False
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
        'PicSet5
        '
        Me.PicSet5.Location = New System.Drawing.Point(478, 50)
        Me.PicSet5.Name = "PicSet5"
        Me.PicSet5.Size = New System.Drawing.Size(102, 135)
        Me.PicSet5.TabIndex = 4
        Me.PicSet5.TabStop = False
        Me.PicSet5.Tag = "5"
        '
        'PicSet4
        '
        Me.PicSet4.Location = New System.Drawing.Point(361, 50)
        Me.PicSet4.Name = "PicSet4"
        Me.PicSet4.Size = New System.Drawing.Size(102, 135)
        Me.PicSet4.TabIndex = 3
        Me.PicSet4.TabStop = False
        Me.PicSet4.Tag = "4"
        '
        'PicSet3
        '
        Me.PicSet3.Location = New System.Drawing.Point(244, 50)
        Me.PicSet3.Name = "PicSet3"
        Me.PicSet3.Size = New System.Drawing.Size(102, 135)
        Me.PicSet3.TabIndex = 2
        Me.PicSet3.TabStop = False
        Me.PicSet3.Tag = "3"
        '
        'PicSet2
        '
        Me.PicSet2.Location = New System.Drawing.Point(127, 50)
        Me.PicSet2.Name = "PicSet2"
        Me.PicSet2.Size = New System.Drawing.Size(102, 135)
        Me.PicSet2.TabIndex = 1
        Me.PicSet2.TabStop = False
        Me.PicSet2.Tag = "2"
        '
        'PicSet1
        '
        Me.PicSet1.Location = New System.Drawing.Point(10, 50)
        Me.PicSet1.Name = "PicSet1"
        Me.PicSet1.Size = New System.Drawing.Size(102, 135)
        Me.PicSet1.TabIndex = 0
        Me.PicSet1.TabStop = False
        Me.PicSet1.Tag = "1"
        '
        'FFixing
        '
        Me.FFixing.BackColor = System.Drawing.Color.LightGray
        Me.FFixing.Border3DStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.FFixing.Controls.Add(Me.CardCat9)
        Me.FFixing.Controls.Add(Me.CardCat8)
        Me.FFixing.Controls.Add(Me.CardCat6)
        Me.FFixing.Controls.Add(Me.CardCat5)
        Me.FFixing.Controls.Add(Me.CardCat4)
        Me.FFixing.Controls.Add(Me.CardCat3)
        Me.FFixing.Controls.Add(Me.CardCat2)
        Me.FFixing.Controls.Add(Me.CardCat1)
        Me.FFixing.Controls.Add(Me.Explic2)
        Me.FFixing.Controls.Add(Me.Explic1)
        Me.FFixing.Controls.Add(Me.CardCat7)
        Me.FFixing.Controls.Add(Me.PicFix)
        Me.FFixing.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FFixing.Location = New System.Drawing.Point(8, 7)
        Me.FFixing.Name = "FFixing"
        Me.FFixing.Size = New System.Drawing.Size(196, 542)
        Me.FFixing.TabIndex = 21
        '
        'CardCat9
        '
        Me.CardCat9.AutoSize = True
        Me.CardCat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat9.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat9.Location = New System.Drawing.Point(12, 412)
        Me.CardCat9.Name = "CardCat9"
        Me.CardCat9.Size = New System.Drawing.Size(138, 24)
        Me.CardCat9.TabIndex = 18
        Me.CardCat9.Tag = "9"
        Me.CardCat9.Text = "Dons de l'Esprit"
        Me.CardCat9.UseVisualStyleBackColor = True
        '
        'CardCat8
        '
        Me.CardCat8.AutoSize = True
        Me.CardCat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat8.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat8.Location = New System.Drawing.Point(12, 387)
        Me.CardCat8.Name = "CardCat8"
        Me.CardCat8.Size = New System.Drawing.Size(175, 24)
        Me.CardCat8.TabIndex = 17
        Me.CardCat8.Tag = "8"
        Me.CardCat8.Text = "Au Temps de la Fin..."
        Me.CardCat8.UseVisualStyleBackColor = True
        '
        'CardCat6
        '
        Me.CardCat6.AutoSize = True
        Me.CardCat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat6.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat6.Location = New System.Drawing.Point(12, 337)
        Me.CardCat6.Name = "CardCat6"
        Me.CardCat6.Size = New System.Drawing.Size(160, 24)
        Me.CardCat6.TabIndex = 16
        Me.CardCat6.Tag = "6"
        Me.CardCat6.Text = "Flèche Enflammée"
        Me.CardCat6.UseVisualStyleBackColor = True
        '
        'CardCat5
        '
        Me.CardCat5.AutoSize = True
        Me.CardCat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat5.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat5.Location = New System.Drawing.Point(12, 312)
        Me.CardCat5.Name = "CardCat5"
        Me.CardCat5.Size = New System.Drawing.Size(151, 24)
        Me.CardCat5.TabIndex = 15
        Me.CardCat5.Tag = "5"
        Me.CardCat5.Text = "Obstacle Spirituel"
        Me.CardCat5.UseVisualStyleBackColor = True
        '
        'CardCat4
        '
        Me.CardCat4.AutoSize = True
        Me.CardCat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat4.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat4.Location = New System.Drawing.Point(12, 287)
        Me.CardCat4.Name = "CardCat4"
        Me.CardCat4.Size = New System.Drawing.Size(132, 24)
        Me.CardCat4.TabIndex = 14
        Me.CardCat4.Tag = "4"
        Me.CardCat4.Text = "Vie Chrétienne"
        Me.CardCat4.UseVisualStyleBackColor = True
        '
        'CardCat3
        '
        Me.CardCat3.AutoSize = True
        Me.CardCat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat3.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat3.Location = New System.Drawing.Point(12, 262)
        Me.CardCat3.Name = "CardCat3"
        Me.CardCat3.Size = New System.Drawing.Size(132, 24)
        Me.CardCat3.TabIndex = 13
        Me.CardCat3.Tag = "3"
        Me.CardCat3.Text = "Fruit de l'Esprit"
        Me.CardCat3.UseVisualStyleBackColor = True
        '
        'CardCat2
        '
        Me.CardCat2.AutoSize = True
        Me.CardCat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat2.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat2.Location = New System.Drawing.Point(12, 237)
        Me.CardCat2.Name = "CardCat2"
        Me.CardCat2.Size = New System.Drawing.Size(119, 24)
        Me.CardCat2.TabIndex = 12
        Me.CardCat2.Tag = "2"
        Me.CardCat2.Text = "Gloire à Dieu"
        Me.CardCat2.UseVisualStyleBackColor = True
        '
        'CardCat1
        '
        Me.CardCat1.AutoSize = True
        Me.CardCat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat1.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat1.Location = New System.Drawing.Point(12, 212)
        Me.CardCat1.Name = "CardCat1"
        Me.CardCat1.Size = New System.Drawing.Size(145, 24)
        Me.CardCat1.TabIndex = 11
        Me.CardCat1.Tag = "1"
        Me.CardCat1.Text = "L'Amour de Dieu"
        Me.CardCat1.UseVisualStyleBackColor = True
        '
        'Explic2
        '
        Me.Explic2.AcceptsReturn = True
        Me.Explic2.BackColor = System.Drawing.Color.MediumBlue
        Me.Explic2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Explic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Explic2.ForeColor = System.Drawing.Color.White
        Me.Explic2.Location = New System.Drawing.Point(9, 442)
        Me.Explic2.Multiline = True
        Me.Explic2.Name = "Explic2"
        Me.Explic2.ReadOnly = True
        Me.Explic2.Size = New System.Drawing.Size(176, 89)
        Me.Explic2.TabIndex = 10
        Me.Explic2.TabStop = False
        Me.Explic2.Text = "Pour activer une carte, cliquez la case sous la carte. Pour désactiver, cliquez d" & _
            "e nouveau."
        Me.Explic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Explic1
        '
        Me.Explic1.AcceptsReturn = True
        Me.Explic1.BackColor = System.Drawing.Color.MediumBlue
        Me.Explic1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Explic1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Explic1.ForeColor = System.Drawing.Color.White
        Me.Explic1.Location = New System.Drawing.Point(8, 155)
        Me.Explic1.Multiline = True
        Me.Explic1.Name = "Explic1"
        Me.Explic1.ReadOnly = True
        Me.Explic1.Size = New System.Drawing.Size(176, 50)
        Me.Explic1.TabIndex = 9
        Me.Explic1.TabStop = False
        Me.Explic1.Text = "Choisissez l'une des catégories ci-dessous."
        Me.Explic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CardCat7
        '
        Me.CardCat7.AutoSize = True
        Me.CardCat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardCat7.ForeColor = System.Drawing.Color.MediumBlue
        Me.CardCat7.Location = New System.Drawing.Point(12, 362)
        Me.CardCat7.Name = "CardCat7"
        Me.CardCat7.Size = New System.Drawing.Size(168, 24)
        Me.CardCat7.TabIndex = 7
        Me.CardCat7.Tag = "7"
        Me.CardCat7.Text = "Aide au Point Faible"
        Me.CardCat7.UseVisualStyleBackColor = True
        '
        'PicFix
        '
        Me.PicFix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFix.Image = My.Resources.Resources.ControleParental
        Me.PicFix.Location = New System.Drawing.Point(9, 9)
        Me.PicFix.Name = "PicFix"
        Me.PicFix.Size = New System.Drawing.Size(175, 138)
        Me.PicFix.TabIndex = 0
        Me.PicFix.TabStop = False
        '
        'FermerActiv
        '
        Me.FermerActiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FermerActiv.ForeColor = System.Drawing.Color.MediumBlue
        Me.FermerActiv.Image = My.Resources.Resources.QueteBouton
        Me.FermerActiv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FermerActiv.Location = New System.Drawing.Point(815, 396)
        Me.FermerActiv.Name = "FermerActiv"
        Me.FermerActiv.Size = New System.Drawing.Size(128, 99)
        Me.FermerActiv.TabIndex = 0
        Me.FermerActiv.Text = "   Retour à     la Quête"
        Me.FermerActiv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FermerActiv.UseVisualStyleBackColor = True
        '
        'ActiveAll
        '
        Me.ActiveAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveAll.ForeColor = System.Drawing.Color.MediumBlue
        Me.ActiveAll.Image = My.Resources.Resources.AllChecked
        Me.ActiveAll.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ActiveAll.Location = New System.Drawing.Point(815, 283)
        Me.ActiveAll.Name = "ActiveAll"
        Me.ActiveAll.Size = New System.Drawing.Size(128, 99)
        Me.ActiveAll.TabIndex = 3
        Me.ActiveAll.Text = "Activer les 79 cartes"
        Me.ActiveAll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ActiveAll.UseVisualStyleBackColor = True
        '
        'RecupConfig
        '
        Me.RecupConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecupConfig.ForeColor = System.Drawing.Color.MediumBlue
        Me.RecupConfig.Image = My.Resources.Resources.DiskLoad
        Me.RecupConfig.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RecupConfig.Location = New System.Drawing.Point(815, 171)
        Me.RecupConfig.Name = "RecupConfig"
        Me.RecupConfig.Size = New System.Drawing.Size(128, 99)
        Me.RecupConfig.TabIndex = 2
        Me.RecupConfig.Text = "Récupérer configuration"
        Me.RecupConfig.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RecupConfig.UseVisualStyleBackColor = True
        '
        'SauveConfig
        '
        Me.SauveConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SauveConfig.ForeColor = System.Drawing.Color.MediumBlue
        Me.SauveConfig.Image = My.Resources.Resources.DiskSave
        Me.SauveConfig.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SauveConfig.Location = New System.Drawing.Point(815, 57)
        Me.SauveConfig.Name = "SauveConfig"
        Me.SauveConfig.Size = New System.Drawing.Size(128, 99)
        Me.SauveConfig.TabIndex = 1
        Me.SauveConfig.Text = "Sauvegarder configuration"
        Me.SauveConfig.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SauveConfig.UseVisualStyleBackColor = True
        '
        'DeluxeOnly1
        '
        Me.DeluxeOnly1.AutoSize = True
        Me.DeluxeOnly1.BackColor = System.Drawing.Color.Firebrick
        Me.DeluxeOnly1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeluxeOnly1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeluxeOnly1.ForeColor = System.Drawing.Color.White
        Me.DeluxeOnly1.Location = New System.Drawing.Point(39, 187)
        Me.DeluxeOnly1.MinimumSize = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly1.Name = "DeluxeOnly1"
        Me.DeluxeOnly1.Size = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly1.TabIndex = 48
        Me.DeluxeOnly1.Text = "Cartes disponibles uniquement dans la Version Deluxe."
        Me.DeluxeOnly1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DeluxeOnly2
        '
        Me.DeluxeOnly2.AutoSize = True
        Me.DeluxeOnly2.BackColor = System.Drawing.Color.Firebrick
        Me.DeluxeOnly2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeluxeOnly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeluxeOnly2.ForeColor = System.Drawing.Color.White
        Me.DeluxeOnly2.Location = New System.Drawing.Point(39, 350)
        Me.DeluxeOnly2.MinimumSize = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly2.Name = "DeluxeOnly2"
        Me.DeluxeOnly2.Size = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly2.TabIndex = 49
        Me.DeluxeOnly2.Text = "Cartes disponibles uniquement dans la Version Deluxe."
        Me.DeluxeOnly2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DeluxeOnly3
        '
        Me.DeluxeOnly3.AutoSize = True
        Me.DeluxeOnly3.BackColor = System.Drawing.Color.Firebrick
        Me.DeluxeOnly3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeluxeOnly3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeluxeOnly3.ForeColor = System.Drawing.Color.White
        Me.DeluxeOnly3.Location = New System.Drawing.Point(39, 513)
        Me.DeluxeOnly3.MinimumSize = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly3.Name = "DeluxeOnly3"
        Me.DeluxeOnly3.Size = New System.Drawing.Size(516, 23)
        Me.DeluxeOnly3.TabIndex = 50
        Me.DeluxeOnly3.Text = "Cartes disponibles uniquement dans la Version Deluxe."
        Me.DeluxeOnly3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ArmureActiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 557)
        Me.ControlBox = False
        Me.Controls.Add(Me.FermerActiv)
        Me.Controls.Add(Me.ActiveAll)
        Me.Controls.Add(Me.RecupConfig)
        Me.Controls.Add(Me.SauveConfig)
        Me.Controls.Add(Me.FFixing)
        Me.Controls.Add(Me.FChrLife)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(968, 595)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(968, 595)
        Me.Name = "ArmureActiv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Activer/Désactiver Certaines Cartes (pour Contrôle Parental ou Définition de Ni" & _
            "veau de Difficulté)"
        CType(Me.FChrLife, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FChrLife.ResumeLayout(False)
        Me.FChrLife.PerformLayout()
        CType(Me.PicSet0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FFixing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FFixing.ResumeLayout(False)
        Me.FFixing.PerformLayout()
        CType(Me.PicFix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FChrLife As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents FLife2 As System.Windows.Forms.Label
    Friend WithEvents FLife1 As System.Windows.Forms.Label
    Friend WithEvents PicSet5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet1 As System.Windows.Forms.PictureBox
    Friend WithEvents BannSet As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet15 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet14 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet13 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet12 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet10 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet9 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet8 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet7 As System.Windows.Forms.PictureBox
    Friend WithEvents ActCard11 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard6 As System.Windows.Forms.CheckBox
    Friend WithEvents PicSet11 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSet6 As System.Windows.Forms.PictureBox
    Friend WithEvents ActCard5 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard4 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard3 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard2 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard1 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard15 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard14 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard13 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard12 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard10 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard9 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard8 As System.Windows.Forms.CheckBox
    Friend WithEvents ActCard7 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelIntro As System.Windows.Forms.Label
    Friend WithEvents FFixing As Syncfusion.Windows.Forms.Tools.GradientPanel
    Friend WithEvents CardCat7 As System.Windows.Forms.RadioButton
    Friend WithEvents PicFix As System.Windows.Forms.PictureBox
    Friend WithEvents CardCat9 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat8 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat6 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat5 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat4 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat3 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat2 As System.Windows.Forms.RadioButton
    Friend WithEvents CardCat1 As System.Windows.Forms.RadioButton
    Friend WithEvents Explic2 As System.Windows.Forms.TextBox
    Friend WithEvents Explic1 As System.Windows.Forms.TextBox
    Friend WithEvents SauveConfig As System.Windows.Forms.Button
    Friend WithEvents RecupConfig As System.Windows.Forms.Button
    Friend WithEvents ActiveAll As System.Windows.Forms.Button
    Friend WithEvents FermerActiv As System.Windows.Forms.Button
    Friend WithEvents PicSet0 As System.Windows.Forms.PictureBox
    Friend WithEvents ActCard0 As System.Windows.Forms.CheckBox
    Friend WithEvents DeluxeOnly3 As System.Windows.Forms.Label
    Friend WithEvents DeluxeOnly2 As System.Windows.Forms.Label
    Friend WithEvents DeluxeOnly1 As System.Windows.Forms.Label
End Class
