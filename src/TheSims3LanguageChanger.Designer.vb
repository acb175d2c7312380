<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TheSims3LanguageChanger
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TheSims3LanguageChanger))
        Me.rdb0 = New System.Windows.Forms.RadioButton
        Me.rdb1 = New System.Windows.Forms.RadioButton
        Me.rdb2 = New System.Windows.Forms.RadioButton
        Me.rdb3 = New System.Windows.Forms.RadioButton
        Me.rdb4 = New System.Windows.Forms.RadioButton
        Me.rdb5 = New System.Windows.Forms.RadioButton
        Me.rdb6 = New System.Windows.Forms.RadioButton
        Me.rdb7 = New System.Windows.Forms.RadioButton
        Me.rdb8 = New System.Windows.Forms.RadioButton
        Me.rdb9 = New System.Windows.Forms.RadioButton
        Me.rdb10 = New System.Windows.Forms.RadioButton
        Me.rdb11 = New System.Windows.Forms.RadioButton
        Me.rdb12 = New System.Windows.Forms.RadioButton
        Me.rdb13 = New System.Windows.Forms.RadioButton
        Me.rdb14 = New System.Windows.Forms.RadioButton
        Me.rdb15 = New System.Windows.Forms.RadioButton
        Me.rdb16 = New System.Windows.Forms.RadioButton
        Me.btnAplicar = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkAbout = New System.Windows.Forms.LinkLabel
        Me.pct16 = New System.Windows.Forms.PictureBox
        Me.pct15 = New System.Windows.Forms.PictureBox
        Me.pct14 = New System.Windows.Forms.PictureBox
        Me.pct13 = New System.Windows.Forms.PictureBox
        Me.pct12 = New System.Windows.Forms.PictureBox
        Me.pct11 = New System.Windows.Forms.PictureBox
        Me.pct10 = New System.Windows.Forms.PictureBox
        Me.pct9 = New System.Windows.Forms.PictureBox
        Me.pct8 = New System.Windows.Forms.PictureBox
        Me.pct7 = New System.Windows.Forms.PictureBox
        Me.pct6 = New System.Windows.Forms.PictureBox
        Me.pct5 = New System.Windows.Forms.PictureBox
        Me.pct4 = New System.Windows.Forms.PictureBox
        Me.pct3 = New System.Windows.Forms.PictureBox
        Me.pct2 = New System.Windows.Forms.PictureBox
        Me.pct1 = New System.Windows.Forms.PictureBox
        Me.pct0 = New System.Windows.Forms.PictureBox
        CType(Me.pct16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rdb0
        '
        Me.rdb0.AutoSize = True
        Me.rdb0.BackColor = System.Drawing.SystemColors.Control
        Me.rdb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb0.Location = New System.Drawing.Point(54, 17)
        Me.rdb0.Name = "rdb0"
        Me.rdb0.Size = New System.Drawing.Size(60, 17)
        Me.rdb0.TabIndex = 0
        Me.rdb0.TabStop = True
        Me.rdb0.Tag = "cs-CZ"
        Me.rdb0.Text = "Čeština"
        Me.rdb0.UseVisualStyleBackColor = False
        '
        'rdb1
        '
        Me.rdb1.AutoSize = True
        Me.rdb1.BackColor = System.Drawing.SystemColors.Control
        Me.rdb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb1.Location = New System.Drawing.Point(54, 40)
        Me.rdb1.Name = "rdb1"
        Me.rdb1.Size = New System.Drawing.Size(68, 17)
        Me.rdb1.TabIndex = 1
        Me.rdb1.TabStop = True
        Me.rdb1.Tag = "el-GR"
        Me.rdb1.Text = "Ελληνικά"
        Me.rdb1.UseVisualStyleBackColor = False
        '
        'rdb2
        '
        Me.rdb2.AutoSize = True
        Me.rdb2.BackColor = System.Drawing.SystemColors.Control
        Me.rdb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb2.Location = New System.Drawing.Point(54, 63)
        Me.rdb2.Name = "rdb2"
        Me.rdb2.Size = New System.Drawing.Size(67, 17)
        Me.rdb2.TabIndex = 2
        Me.rdb2.TabStop = True
        Me.rdb2.Tag = "ru-RU"
        Me.rdb2.Text = "Русский"
        Me.rdb2.UseVisualStyleBackColor = False
        '
        'rdb3
        '
        Me.rdb3.AutoSize = True
        Me.rdb3.BackColor = System.Drawing.SystemColors.Control
        Me.rdb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb3.Location = New System.Drawing.Point(54, 86)
        Me.rdb3.Name = "rdb3"
        Me.rdb3.Size = New System.Drawing.Size(56, 17)
        Me.rdb3.TabIndex = 3
        Me.rdb3.TabStop = True
        Me.rdb3.Tag = "da-DK"
        Me.rdb3.Text = "Dansk"
        Me.rdb3.UseVisualStyleBackColor = False
        '
        'rdb4
        '
        Me.rdb4.AutoSize = True
        Me.rdb4.BackColor = System.Drawing.SystemColors.Control
        Me.rdb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb4.Location = New System.Drawing.Point(54, 109)
        Me.rdb4.Name = "rdb4"
        Me.rdb4.Size = New System.Drawing.Size(65, 17)
        Me.rdb4.TabIndex = 4
        Me.rdb4.TabStop = True
        Me.rdb4.Tag = "de-DE"
        Me.rdb4.Text = "Deutsch"
        Me.rdb4.UseVisualStyleBackColor = False
        '
        'rdb5
        '
        Me.rdb5.AutoSize = True
        Me.rdb5.BackColor = System.Drawing.SystemColors.Control
        Me.rdb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb5.Location = New System.Drawing.Point(54, 132)
        Me.rdb5.Name = "rdb5"
        Me.rdb5.Size = New System.Drawing.Size(59, 17)
        Me.rdb5.TabIndex = 5
        Me.rdb5.TabStop = True
        Me.rdb5.Tag = "en-EN"
        Me.rdb5.Text = "English"
        Me.rdb5.UseVisualStyleBackColor = False
        '
        'rdb6
        '
        Me.rdb6.AutoSize = True
        Me.rdb6.BackColor = System.Drawing.SystemColors.Control
        Me.rdb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb6.Location = New System.Drawing.Point(54, 155)
        Me.rdb6.Name = "rdb6"
        Me.rdb6.Size = New System.Drawing.Size(63, 17)
        Me.rdb6.TabIndex = 6
        Me.rdb6.TabStop = True
        Me.rdb6.Tag = "es-ES"
        Me.rdb6.Text = "Español"
        Me.rdb6.UseVisualStyleBackColor = False
        '
        'rdb7
        '
        Me.rdb7.AutoSize = True
        Me.rdb7.BackColor = System.Drawing.SystemColors.Control
        Me.rdb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb7.Location = New System.Drawing.Point(54, 178)
        Me.rdb7.Name = "rdb7"
        Me.rdb7.Size = New System.Drawing.Size(65, 17)
        Me.rdb7.TabIndex = 7
        Me.rdb7.TabStop = True
        Me.rdb7.Tag = "fr-FR"
        Me.rdb7.Text = "Français"
        Me.rdb7.UseVisualStyleBackColor = False
        '
        'rdb8
        '
        Me.rdb8.AutoSize = True
        Me.rdb8.BackColor = System.Drawing.SystemColors.Control
        Me.rdb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb8.Location = New System.Drawing.Point(54, 201)
        Me.rdb8.Name = "rdb8"
        Me.rdb8.Size = New System.Drawing.Size(59, 17)
        Me.rdb8.TabIndex = 8
        Me.rdb8.TabStop = True
        Me.rdb8.Tag = "it-IT"
        Me.rdb8.Text = "Italiano"
        Me.rdb8.UseVisualStyleBackColor = False
        '
        'rdb9
        '
        Me.rdb9.AutoSize = True
        Me.rdb9.BackColor = System.Drawing.SystemColors.Control
        Me.rdb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb9.Location = New System.Drawing.Point(189, 17)
        Me.rdb9.Name = "rdb9"
        Me.rdb9.Size = New System.Drawing.Size(60, 17)
        Me.rdb9.TabIndex = 9
        Me.rdb9.TabStop = True
        Me.rdb9.Tag = "hu-HU"
        Me.rdb9.Text = "Magyar"
        Me.rdb9.UseVisualStyleBackColor = False
        '
        'rdb10
        '
        Me.rdb10.AutoSize = True
        Me.rdb10.BackColor = System.Drawing.SystemColors.Control
        Me.rdb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb10.Location = New System.Drawing.Point(189, 40)
        Me.rdb10.Name = "rdb10"
        Me.rdb10.Size = New System.Drawing.Size(79, 17)
        Me.rdb10.TabIndex = 10
        Me.rdb10.TabStop = True
        Me.rdb10.Tag = "nl-NL"
        Me.rdb10.Text = "Nederlands"
        Me.rdb10.UseVisualStyleBackColor = False
        '
        'rdb11
        '
        Me.rdb11.AutoSize = True
        Me.rdb11.BackColor = System.Drawing.SystemColors.Control
        Me.rdb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb11.Location = New System.Drawing.Point(189, 63)
        Me.rdb11.Name = "rdb11"
        Me.rdb11.Size = New System.Drawing.Size(53, 17)
        Me.rdb11.TabIndex = 11
        Me.rdb11.TabStop = True
        Me.rdb11.Tag = "no"
        Me.rdb11.Text = "Norsk"
        Me.rdb11.UseVisualStyleBackColor = False
        '
        'rdb12
        '
        Me.rdb12.AutoSize = True
        Me.rdb12.BackColor = System.Drawing.SystemColors.Control
        Me.rdb12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb12.Location = New System.Drawing.Point(189, 86)
        Me.rdb12.Name = "rdb12"
        Me.rdb12.Size = New System.Drawing.Size(53, 17)
        Me.rdb12.TabIndex = 12
        Me.rdb12.TabStop = True
        Me.rdb12.Tag = "pl-PL"
        Me.rdb12.Text = "Polski"
        Me.rdb12.UseVisualStyleBackColor = False
        '
        'rdb13
        '
        Me.rdb13.AutoSize = True
        Me.rdb13.BackColor = System.Drawing.SystemColors.Control
        Me.rdb13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb13.Location = New System.Drawing.Point(189, 109)
        Me.rdb13.Name = "rdb13"
        Me.rdb13.Size = New System.Drawing.Size(73, 17)
        Me.rdb13.TabIndex = 13
        Me.rdb13.TabStop = True
        Me.rdb13.Tag = "pt-BR"
        Me.rdb13.Text = "Português"
        Me.rdb13.UseVisualStyleBackColor = False
        '
        'rdb14
        '
        Me.rdb14.AutoSize = True
        Me.rdb14.BackColor = System.Drawing.SystemColors.Control
        Me.rdb14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb14.Location = New System.Drawing.Point(189, 132)
        Me.rdb14.Name = "rdb14"
        Me.rdb14.Size = New System.Drawing.Size(73, 17)
        Me.rdb14.TabIndex = 14
        Me.rdb14.TabStop = True
        Me.rdb14.Tag = "pt-PT"
        Me.rdb14.Text = "Português"
        Me.rdb14.UseVisualStyleBackColor = False
        '
        'rdb15
        '
        Me.rdb15.AutoSize = True
        Me.rdb15.BackColor = System.Drawing.SystemColors.Control
        Me.rdb15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb15.Location = New System.Drawing.Point(189, 155)
        Me.rdb15.Name = "rdb15"
        Me.rdb15.Size = New System.Drawing.Size(54, 17)
        Me.rdb15.TabIndex = 15
        Me.rdb15.TabStop = True
        Me.rdb15.Tag = "fi-FI"
        Me.rdb15.Text = "Suomi"
        Me.rdb15.UseVisualStyleBackColor = False
        '
        'rdb16
        '
        Me.rdb16.AutoSize = True
        Me.rdb16.BackColor = System.Drawing.SystemColors.Control
        Me.rdb16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdb16.Location = New System.Drawing.Point(189, 178)
        Me.rdb16.Name = "rdb16"
        Me.rdb16.Size = New System.Drawing.Size(67, 17)
        Me.rdb16.TabIndex = 16
        Me.rdb16.TabStop = True
        Me.rdb16.Tag = "sv-SE"
        Me.rdb16.Text = "Svenska"
        Me.rdb16.UseVisualStyleBackColor = False
        '
        'btnAplicar
        '
        Me.btnAplicar.BackColor = System.Drawing.Color.Transparent
        Me.btnAplicar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAplicar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAplicar.Location = New System.Drawing.Point(149, 231)
        Me.btnAplicar.Name = "btnAplicar"
        Me.btnAplicar.Size = New System.Drawing.Size(63, 23)
        Me.btnAplicar.TabIndex = 17
        Me.btnAplicar.Text = "OK"
        Me.btnAplicar.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(217, 231)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lnkAbout
        '
        Me.lnkAbout.AutoSize = True
        Me.lnkAbout.BackColor = System.Drawing.Color.Transparent
        Me.lnkAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnkAbout.LinkColor = System.Drawing.SystemColors.ControlText
        Me.lnkAbout.Location = New System.Drawing.Point(18, 241)
        Me.lnkAbout.Name = "lnkAbout"
        Me.lnkAbout.Size = New System.Drawing.Size(35, 13)
        Me.lnkAbout.TabIndex = 35
        Me.lnkAbout.TabStop = True
        Me.lnkAbout.Text = "About"
        '
        'pct16
        '
        Me.pct16.BackColor = System.Drawing.Color.Transparent
        Me.pct16.Image = CType(resources.GetObject("pct16.Image"), System.Drawing.Image)
        Me.pct16.Location = New System.Drawing.Point(157, 173)
        Me.pct16.Name = "pct16"
        Me.pct16.Size = New System.Drawing.Size(26, 26)
        Me.pct16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct16.TabIndex = 34
        Me.pct16.TabStop = False
        Me.pct16.Tag = "sv-SE"
        '
        'pct15
        '
        Me.pct15.BackColor = System.Drawing.Color.Transparent
        Me.pct15.Image = CType(resources.GetObject("pct15.Image"), System.Drawing.Image)
        Me.pct15.Location = New System.Drawing.Point(157, 150)
        Me.pct15.Name = "pct15"
        Me.pct15.Size = New System.Drawing.Size(26, 26)
        Me.pct15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct15.TabIndex = 33
        Me.pct15.TabStop = False
        Me.pct15.Tag = "fi-FI"
        '
        'pct14
        '
        Me.pct14.BackColor = System.Drawing.Color.Transparent
        Me.pct14.Image = CType(resources.GetObject("pct14.Image"), System.Drawing.Image)
        Me.pct14.Location = New System.Drawing.Point(157, 127)
        Me.pct14.Name = "pct14"
        Me.pct14.Size = New System.Drawing.Size(26, 26)
        Me.pct14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct14.TabIndex = 32
        Me.pct14.TabStop = False
        Me.pct14.Tag = "pt-PT"
        '
        'pct13
        '
        Me.pct13.BackColor = System.Drawing.Color.Transparent
        Me.pct13.Image = CType(resources.GetObject("pct13.Image"), System.Drawing.Image)
        Me.pct13.Location = New System.Drawing.Point(157, 104)
        Me.pct13.Name = "pct13"
        Me.pct13.Size = New System.Drawing.Size(26, 26)
        Me.pct13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct13.TabIndex = 31
        Me.pct13.TabStop = False
        Me.pct13.Tag = "pt-BR"
        '
        'pct12
        '
        Me.pct12.BackColor = System.Drawing.Color.Transparent
        Me.pct12.Image = CType(resources.GetObject("pct12.Image"), System.Drawing.Image)
        Me.pct12.Location = New System.Drawing.Point(157, 81)
        Me.pct12.Name = "pct12"
        Me.pct12.Size = New System.Drawing.Size(26, 26)
        Me.pct12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct12.TabIndex = 30
        Me.pct12.TabStop = False
        Me.pct12.Tag = "pl-PL"
        '
        'pct11
        '
        Me.pct11.BackColor = System.Drawing.Color.Transparent
        Me.pct11.Image = CType(resources.GetObject("pct11.Image"), System.Drawing.Image)
        Me.pct11.Location = New System.Drawing.Point(157, 58)
        Me.pct11.Name = "pct11"
        Me.pct11.Size = New System.Drawing.Size(26, 26)
        Me.pct11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct11.TabIndex = 29
        Me.pct11.TabStop = False
        Me.pct11.Tag = "no"
        '
        'pct10
        '
        Me.pct10.BackColor = System.Drawing.Color.Transparent
        Me.pct10.Image = CType(resources.GetObject("pct10.Image"), System.Drawing.Image)
        Me.pct10.Location = New System.Drawing.Point(157, 35)
        Me.pct10.Name = "pct10"
        Me.pct10.Size = New System.Drawing.Size(26, 26)
        Me.pct10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct10.TabIndex = 28
        Me.pct10.TabStop = False
        Me.pct10.Tag = "nl-NL"
        '
        'pct9
        '
        Me.pct9.BackColor = System.Drawing.Color.Transparent
        Me.pct9.Image = CType(resources.GetObject("pct9.Image"), System.Drawing.Image)
        Me.pct9.Location = New System.Drawing.Point(157, 12)
        Me.pct9.Name = "pct9"
        Me.pct9.Size = New System.Drawing.Size(26, 26)
        Me.pct9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct9.TabIndex = 27
        Me.pct9.TabStop = False
        Me.pct9.Tag = "hu-HU"
        '
        'pct8
        '
        Me.pct8.BackColor = System.Drawing.Color.Transparent
        Me.pct8.Image = CType(resources.GetObject("pct8.Image"), System.Drawing.Image)
        Me.pct8.Location = New System.Drawing.Point(21, 196)
        Me.pct8.Name = "pct8"
        Me.pct8.Size = New System.Drawing.Size(26, 26)
        Me.pct8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct8.TabIndex = 26
        Me.pct8.TabStop = False
        Me.pct8.Tag = "it-IT"
        '
        'pct7
        '
        Me.pct7.BackColor = System.Drawing.Color.Transparent
        Me.pct7.Image = CType(resources.GetObject("pct7.Image"), System.Drawing.Image)
        Me.pct7.Location = New System.Drawing.Point(21, 173)
        Me.pct7.Name = "pct7"
        Me.pct7.Size = New System.Drawing.Size(26, 26)
        Me.pct7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct7.TabIndex = 25
        Me.pct7.TabStop = False
        Me.pct7.Tag = "fr-FR"
        '
        'pct6
        '
        Me.pct6.BackColor = System.Drawing.Color.Transparent
        Me.pct6.Image = CType(resources.GetObject("pct6.Image"), System.Drawing.Image)
        Me.pct6.Location = New System.Drawing.Point(21, 150)
        Me.pct6.Name = "pct6"
        Me.pct6.Size = New System.Drawing.Size(26, 26)
        Me.pct6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct6.TabIndex = 24
        Me.pct6.TabStop = False
        Me.pct6.Tag = "es-ES"
        '
        'pct5
        '
        Me.pct5.BackColor = System.Drawing.Color.Transparent
        Me.pct5.Image = CType(resources.GetObject("pct5.Image"), System.Drawing.Image)
        Me.pct5.Location = New System.Drawing.Point(21, 127)
        Me.pct5.Name = "pct5"
        Me.pct5.Size = New System.Drawing.Size(26, 26)
        Me.pct5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct5.TabIndex = 23
        Me.pct5.TabStop = False
        Me.pct5.Tag = "en-EN"
        '
        'pct4
        '
        Me.pct4.BackColor = System.Drawing.Color.Transparent
        Me.pct4.Image = CType(resources.GetObject("pct4.Image"), System.Drawing.Image)
        Me.pct4.Location = New System.Drawing.Point(21, 104)
        Me.pct4.Name = "pct4"
        Me.pct4.Size = New System.Drawing.Size(26, 26)
        Me.pct4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct4.TabIndex = 22
        Me.pct4.TabStop = False
        Me.pct4.Tag = "de-DE"
        '
        'pct3
        '
        Me.pct3.BackColor = System.Drawing.Color.Transparent
        Me.pct3.Image = CType(resources.GetObject("pct3.Image"), System.Drawing.Image)
        Me.pct3.Location = New System.Drawing.Point(21, 81)
        Me.pct3.Name = "pct3"
        Me.pct3.Size = New System.Drawing.Size(26, 26)
        Me.pct3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct3.TabIndex = 21
        Me.pct3.TabStop = False
        Me.pct3.Tag = "da-DK"
        '
        'pct2
        '
        Me.pct2.BackColor = System.Drawing.Color.Transparent
        Me.pct2.Image = CType(resources.GetObject("pct2.Image"), System.Drawing.Image)
        Me.pct2.Location = New System.Drawing.Point(21, 58)
        Me.pct2.Name = "pct2"
        Me.pct2.Size = New System.Drawing.Size(26, 26)
        Me.pct2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct2.TabIndex = 20
        Me.pct2.TabStop = False
        Me.pct2.Tag = "ru-RU"
        '
        'pct1
        '
        Me.pct1.BackColor = System.Drawing.Color.Transparent
        Me.pct1.Image = CType(resources.GetObject("pct1.Image"), System.Drawing.Image)
        Me.pct1.Location = New System.Drawing.Point(21, 35)
        Me.pct1.Name = "pct1"
        Me.pct1.Size = New System.Drawing.Size(26, 26)
        Me.pct1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct1.TabIndex = 19
        Me.pct1.TabStop = False
        Me.pct1.Tag = "el-GR"
        '
        'pct0
        '
        Me.pct0.BackColor = System.Drawing.Color.Transparent
        Me.pct0.Image = CType(resources.GetObject("pct0.Image"), System.Drawing.Image)
        Me.pct0.Location = New System.Drawing.Point(21, 12)
        Me.pct0.Name = "pct0"
        Me.pct0.Size = New System.Drawing.Size(26, 26)
        Me.pct0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct0.TabIndex = 18
        Me.pct0.TabStop = False
        Me.pct0.Tag = "cs-CZ"
        '
        'TheSims3LanguageChanger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.lnkAbout)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAplicar)
        Me.Controls.Add(Me.pct16)
        Me.Controls.Add(Me.pct15)
        Me.Controls.Add(Me.pct14)
        Me.Controls.Add(Me.pct13)
        Me.Controls.Add(Me.pct12)
        Me.Controls.Add(Me.pct11)
        Me.Controls.Add(Me.pct10)
        Me.Controls.Add(Me.pct9)
        Me.Controls.Add(Me.pct8)
        Me.Controls.Add(Me.pct7)
        Me.Controls.Add(Me.pct6)
        Me.Controls.Add(Me.pct5)
        Me.Controls.Add(Me.pct4)
        Me.Controls.Add(Me.pct3)
        Me.Controls.Add(Me.pct2)
        Me.Controls.Add(Me.pct1)
        Me.Controls.Add(Me.pct0)
        Me.Controls.Add(Me.rdb16)
        Me.Controls.Add(Me.rdb15)
        Me.Controls.Add(Me.rdb14)
        Me.Controls.Add(Me.rdb13)
        Me.Controls.Add(Me.rdb12)
        Me.Controls.Add(Me.rdb11)
        Me.Controls.Add(Me.rdb10)
        Me.Controls.Add(Me.rdb9)
        Me.Controls.Add(Me.rdb8)
        Me.Controls.Add(Me.rdb7)
        Me.Controls.Add(Me.rdb6)
        Me.Controls.Add(Me.rdb5)
        Me.Controls.Add(Me.rdb4)
        Me.Controls.Add(Me.rdb3)
        Me.Controls.Add(Me.rdb2)
        Me.Controls.Add(Me.rdb1)
        Me.Controls.Add(Me.rdb0)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TheSims3LanguageChanger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Sims 3 Language Changer"
        CType(Me.pct16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdb0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb6 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb7 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb8 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb9 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb10 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb11 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb12 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb13 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb14 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb15 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb16 As System.Windows.Forms.RadioButton
    Friend WithEvents pct0 As System.Windows.Forms.PictureBox
    Friend WithEvents pct1 As System.Windows.Forms.PictureBox
    Friend WithEvents pct2 As System.Windows.Forms.PictureBox
    Friend WithEvents pct3 As System.Windows.Forms.PictureBox
    Friend WithEvents pct4 As System.Windows.Forms.PictureBox
    Friend WithEvents pct5 As System.Windows.Forms.PictureBox
    Friend WithEvents pct6 As System.Windows.Forms.PictureBox
    Friend WithEvents pct7 As System.Windows.Forms.PictureBox
    Friend WithEvents pct8 As System.Windows.Forms.PictureBox
    Friend WithEvents pct9 As System.Windows.Forms.PictureBox
    Friend WithEvents pct10 As System.Windows.Forms.PictureBox
    Friend WithEvents pct11 As System.Windows.Forms.PictureBox
    Friend WithEvents pct12 As System.Windows.Forms.PictureBox
    Friend WithEvents pct13 As System.Windows.Forms.PictureBox
    Friend WithEvents pct14 As System.Windows.Forms.PictureBox
    Friend WithEvents pct15 As System.Windows.Forms.PictureBox
    Friend WithEvents pct16 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAplicar As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkAbout As System.Windows.Forms.LinkLabel

End Class
