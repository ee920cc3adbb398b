Partial Class parejas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parejas))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim NotaMadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AñoMadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AnillaMadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim N_madreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CriadorLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NotaPadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AnillaPadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim AñoPadreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim N_padreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FechaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NotaañoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratafecha2Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label36 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratamiento1Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratadias1Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratafecha1Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratafecha2Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Tratafecha3Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        '
        'NotaMadreLabel
        '
        NotaMadreLabel.AutoSize = True
        NotaMadreLabel.Location = New System.Drawing.Point(10, 111)
        NotaMadreLabel.Name = "NotaMadreLabel"
        NotaMadreLabel.Size = New System.Drawing.Size(33, 13)
        NotaMadreLabel.TabIndex = 8
        NotaMadreLabel.Text = "Nota:"
        '
        'AñoMadreLabel
        '
        AñoMadreLabel.AutoSize = True
        AñoMadreLabel.Location = New System.Drawing.Point(158, 52)
        AñoMadreLabel.Name = "AñoMadreLabel"
        AñoMadreLabel.Size = New System.Drawing.Size(35, 13)
        AñoMadreLabel.TabIndex = 4
        AñoMadreLabel.Text = "Tatoo"
        '
        'AnillaMadreLabel
        '
        AnillaMadreLabel.AutoSize = True
        AnillaMadreLabel.Location = New System.Drawing.Point(152, 9)
        AnillaMadreLabel.Name = "AnillaMadreLabel"
        AnillaMadreLabel.Size = New System.Drawing.Size(57, 13)
        AnillaMadreLabel.TabIndex = 2
        AnillaMadreLabel.Text = "MicroChip:"
        '
        'N_madreLabel
        '
        N_madreLabel.AutoSize = True
        N_madreLabel.Location = New System.Drawing.Point(71, 9)
        N_madreLabel.Name = "N_madreLabel"
        N_madreLabel.Size = New System.Drawing.Size(47, 13)
        N_madreLabel.TabIndex = 0
        N_madreLabel.Text = "Nombre:"
        '
        'CriadorLabel
        '
        CriadorLabel.AutoSize = True
        CriadorLabel.Location = New System.Drawing.Point(105, 2)
        CriadorLabel.Name = "CriadorLabel"
        CriadorLabel.Size = New System.Drawing.Size(43, 13)
        CriadorLabel.TabIndex = 34
        CriadorLabel.Text = "Criador:"
        '
        'NotaPadreLabel
        '
        NotaPadreLabel.AutoSize = True
        NotaPadreLabel.Location = New System.Drawing.Point(10, 111)
        NotaPadreLabel.Name = "NotaPadreLabel"
        NotaPadreLabel.Size = New System.Drawing.Size(33, 13)
        NotaPadreLabel.TabIndex = 25
        NotaPadreLabel.Text = "Nota:"
        '
        'AnillaPadreLabel
        '
        AnillaPadreLabel.AutoSize = True
        AnillaPadreLabel.Location = New System.Drawing.Point(152, 9)
        AnillaPadreLabel.Name = "AnillaPadreLabel"
        AnillaPadreLabel.Size = New System.Drawing.Size(57, 13)
        AnillaPadreLabel.TabIndex = 23
        AnillaPadreLabel.Text = "MicroChip:"
        '
        'AñoPadreLabel
        '
        AñoPadreLabel.AutoSize = True
        AñoPadreLabel.Location = New System.Drawing.Point(158, 52)
        AñoPadreLabel.Name = "AñoPadreLabel"
        AñoPadreLabel.Size = New System.Drawing.Size(35, 13)
        AñoPadreLabel.TabIndex = 22
        AñoPadreLabel.Text = "Tatoo"
        '
        'N_padreLabel
        '
        N_padreLabel.AutoSize = True
        N_padreLabel.Location = New System.Drawing.Point(71, 9)
        N_padreLabel.Name = "N_padreLabel"
        N_padreLabel.Size = New System.Drawing.Size(47, 13)
        N_padreLabel.TabIndex = 21
        N_padreLabel.Text = "Nombre:"
        '
        'FechaLabel
        '
        FechaLabel.Cursor = System.Windows.Forms.Cursors.Default
        FechaLabel.Image = CType(resources.GetObject("FechaLabel.Image"), System.Drawing.Image)
        FechaLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        FechaLabel.Location = New System.Drawing.Point(281, 151)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(64, 23)
        FechaLabel.TabIndex = 103
        FechaLabel.Text = "Fecha:"
        FechaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NotaañoLabel
        '
        NotaañoLabel.AutoSize = True
        NotaañoLabel.Location = New System.Drawing.Point(278, 228)
        NotaañoLabel.Name = "NotaañoLabel"
        NotaañoLabel.Size = New System.Drawing.Size(68, 13)
        NotaañoLabel.TabIndex = 100
        NotaañoLabel.Text = "Comentarios:"
        '
        'Tratafecha2Label
        '
        Tratafecha2Label.AutoSize = True
        Tratafecha2Label.ForeColor = System.Drawing.Color.Navy
        Tratafecha2Label.Location = New System.Drawing.Point(274, 127)
        Tratafecha2Label.Name = "Tratafecha2Label"
        Tratafecha2Label.Size = New System.Drawing.Size(19, 13)
        Tratafecha2Label.TabIndex = 15
        Tratafecha2Label.Text = "Al:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.ForeColor = System.Drawing.Color.Navy
        Label36.Location = New System.Drawing.Point(174, 127)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(26, 13)
        Label36.TabIndex = 13
        Label36.Text = "Del:"
        '
        'Tratamiento1Label
        '
        Tratamiento1Label.AutoSize = True
        Tratamiento1Label.ForeColor = System.Drawing.Color.Navy
        Tratamiento1Label.Location = New System.Drawing.Point(56, 40)
        Tratamiento1Label.Name = "Tratamiento1Label"
        Tratamiento1Label.Size = New System.Drawing.Size(69, 13)
        Tratamiento1Label.TabIndex = 1
        Tratamiento1Label.Text = "Descripción: "
        '
        'Tratadias1Label
        '
        Tratadias1Label.AutoSize = True
        Tratadias1Label.ForeColor = System.Drawing.Color.Navy
        Tratadias1Label.Location = New System.Drawing.Point(53, 127)
        Tratadias1Label.Name = "Tratadias1Label"
        Tratadias1Label.Size = New System.Drawing.Size(30, 13)
        Tratadias1Label.TabIndex = 7
        Tratadias1Label.Text = "Días"
        '
        'Tratafecha1Label
        '
        Tratafecha1Label.AutoSize = True
        Tratafecha1Label.Location = New System.Drawing.Point(32, 49)
        Tratafecha1Label.Name = "Tratafecha1Label"
        Tratafecha1Label.Size = New System.Drawing.Size(95, 13)
        Tratafecha1Label.TabIndex = 7
        Tratafecha1Label.Text = "Fecha de la monta"
        '
        'Tratafecha2Label1
        '
        Tratafecha2Label1.AutoSize = True
        Tratafecha2Label1.Location = New System.Drawing.Point(32, 78)
        Tratafecha2Label1.Name = "Tratafecha2Label1"
        Tratafecha2Label1.Size = New System.Drawing.Size(55, 13)
        Tratafecha2Label1.TabIndex = 8
        Tratafecha2Label1.Text = "Gestación"
        '
        'Tratafecha3Label
        '
        Tratafecha3Label.AutoSize = True
        Tratafecha3Label.Location = New System.Drawing.Point(32, 107)
        Tratafecha3Label.Name = "Tratafecha3Label"
        Tratafecha3Label.Size = New System.Drawing.Size(44, 13)
        Tratafecha3Label.TabIndex = 9
        Tratafecha3Label.Text = "Destete"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(267, 9)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(69, 13)
        Label14.TabIndex = 132
        Label14.Text = "F.Nacimiento"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(267, 9)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(69, 13)
        Label15.TabIndex = 133
        Label15.Text = "F.Nacimiento"
        Me.ImagenDelLaHembraUOtraToolStripMenuItem.Image = CType(resources.GetObject("ImagenDelLaHembraUOtraToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImagenDelLaHembraUOtraToolStripMenuItem.Name = "ImagenDelLaHembraUOtraToolStripMenuItem"
        Me.ImagenDelLaHembraUOtraToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ImagenDelLaHembraUOtraToolStripMenuItem.Text = "Insertar magen de la hembra u otra"
        Me.EliminarToolStripMenuItem.Image = CType(resources.GetObject("EliminarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar  macho"
        Me.EliminarToolStripMenuItem1.Image = CType(resources.GetObject("EliminarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EliminarToolStripMenuItem1.Name = "EliminarToolStripMenuItem1"
        Me.EliminarToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.EliminarToolStripMenuItem1.Text = "Eliminar hembra"
        Me.ToolStripMenuItem73.Image = CType(resources.GetObject("ToolStripMenuItem73.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem73.Text = "Visor de imagen"
        Me.AToolStripMenuItem1.Image = CType(resources.GetObject("AToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AToolStripMenuItem1.Name = "AToolStripMenuItem1"
        Me.AToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.AToolStripMenuItem1.Text = "Insertar imagen del macho u otra"
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(253, 6)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(253, 6)
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Image = CType(resources.GetObject("GuardarCambiosEnLasFotosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Name = "GuardarCambiosEnLasFotosToolStripMenuItem"
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.GuardarCambiosEnLasFotosToolStripMenuItem.Text = "Guardar cambios en las fotos"
        Me.ToolStripMenuItem68.Checked = True
        Me.ToolStripMenuItem68.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem68.Enabled = False
        Me.ToolStripMenuItem68.Image = CType(resources.GetObject("ToolStripMenuItem68.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem68.Text = "Pegar (FUNCION PENDIENTE)"
        Me.ToolStripMenuItem68.Visible = False
        Me.ToolStripMenuItem47.Image = CType(resources.GetObject("ToolStripMenuItem47.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem47.Text = "Deshacer cambios"
        Me.ToolStripMenuItem72.Image = CType(resources.GetObject("ToolStripMenuItem72.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem72.Text = "Copiar image"
        Me.TextBox24.Location = New System.Drawing.Point(117, 79)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(19, 20)
        Me.TextBox24.TabIndex = 28
        Me.TextBox24.Text = "1"
        Me.TextBox24.Visible = False
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(253, 6)
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(253, 6)
        Me.Contextfotos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem73, Me.ToolStripSeparator7, Me.AToolStripMenuItem1, Me.EliminarToolStripMenuItem, Me.ImagenDelLaHembraUOtraToolStripMenuItem, Me.EliminarToolStripMenuItem1, Me.ToolStripSeparator38, Me.GuardarCambiosEnLasFotosToolStripMenuItem, Me.ToolStripMenuItem47, Me.ToolStripSeparator41, Me.RestablecerCalidadDeImagenToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripMenuItem72, Me.ToolStripMenuItem68})
        Me.Contextfotos.Name = "Contextfotos"
        Me.Contextfotos.Size = New System.Drawing.Size(257, 248)
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Image = CType(resources.GetObject("RestablecerCalidadDeImagenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Name = "RestablecerCalidadDeImagenToolStripMenuItem"
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.RestablecerCalidadDeImagenToolStripMenuItem.Text = "Restablecer calidad de imagen"
        Me.MadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "Madre", True))
        Me.MadreTextBox1.Location = New System.Drawing.Point(70, 73)
        Me.MadreTextBox1.MaxLength = 100
        Me.MadreTextBox1.Name = "MadreTextBox1"
        Me.MadreTextBox1.Size = New System.Drawing.Size(278, 20)
        Me.MadreTextBox1.TabIndex = 100
        Me.MadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ParejasBindingSource
        '
        Me.ParejasBindingSource.DataSource = Me.TemporadaBindingSource
        Me.ParejasBindingSource.DataMember = "temporada_Parejas"
        '
        'TemporadaBindingSource
        '
        Me.TemporadaBindingSource.DataMember = "temporada"
        Me.TemporadaBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'AviCDatosDataSet
        '
        Me.AviCDatosDataSet.DataSetName = "AviCDatosDataSet"
        Me.AviCDatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AñoMadreTextBox1
        '
        Me.AñoMadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "AñoMadre", True))
        Me.AñoMadreTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AñoMadreTextBox1.Location = New System.Drawing.Point(199, 49)
        Me.AñoMadreTextBox1.MaxLength = 49
        Me.AñoMadreTextBox1.Name = "AñoMadreTextBox1"
        Me.AñoMadreTextBox1.Size = New System.Drawing.Size(149, 20)
        Me.AñoMadreTextBox1.TabIndex = 100
        Me.AñoMadreTextBox1.Text = "2015"
        Me.AñoMadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.ContextMenuStrip = Me.Contextfotos
        Me.TabPage4.Controls.Add(Me.PictureBox18)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.TextBox24)
        Me.TabPage4.Controls.Add(Me.Button33)
        Me.TabPage4.Controls.Add(Me.fotodelamadre)
        Me.TabPage4.Controls.Add(Me.fotodelpadre)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Controls.Add(Me.Button19)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Button23)
        Me.TabPage4.Controls.Add(Me.PictureBox16)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(378, 311)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Fotos"
        Me.ToolTip1.SetToolTip(Me.TabPage4, "Imagen seleccionada")
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(158, 135)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 48
        Me.PictureBox18.TabStop = False
        '
        'Label41
        '
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(6, 109)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(172, 17)
        Me.Label41.TabIndex = 46
        Me.Label41.Text = "X Y - Mb/Kb "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label41, "Información del tamaño de la imagen")
        '
        'Button33
        '
        Me.Button33.Image = CType(resources.GetObject("Button33.Image"), System.Drawing.Image)
        Me.Button33.Location = New System.Drawing.Point(147, 71)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(35, 30)
        Me.Button33.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.Button33, "Restablecer valores de origen")
        Me.Button33.UseVisualStyleBackColor = True
        '
        'fotodelamadre
        '
        Me.fotodelamadre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fotodelamadre.ContextMenuStrip = Me.Contextfotos
        Me.fotodelamadre.InitialImage = CType(resources.GetObject("fotodelamadre.InitialImage"), System.Drawing.Image)
        Me.fotodelamadre.Location = New System.Drawing.Point(184, 161)
        Me.fotodelamadre.Name = "fotodelamadre"
        Me.fotodelamadre.Size = New System.Drawing.Size(180, 136)
        Me.fotodelamadre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.fotodelamadre.TabIndex = 17
        Me.fotodelamadre.TabStop = False
        '
        'fotodelpadre
        '
        Me.fotodelpadre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fotodelpadre.ContextMenuStrip = Me.Contextfotos
        Me.fotodelpadre.InitialImage = CType(resources.GetObject("fotodelpadre.InitialImage"), System.Drawing.Image)
        Me.fotodelpadre.Location = New System.Drawing.Point(184, 10)
        Me.fotodelpadre.Name = "fotodelpadre"
        Me.fotodelpadre.Size = New System.Drawing.Size(180, 136)
        Me.fotodelpadre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.fotodelpadre.TabIndex = 15
        Me.fotodelpadre.TabStop = False
        '
        'Button22
        '
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(147, 192)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(35, 30)
        Me.Button22.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button22, "Eliminar imagen")
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(7, 10)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(86, 89)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        '
        'Button19
        '
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(147, 40)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(35, 30)
        Me.Button19.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Button19, "Eliminar imagen")
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(147, 9)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(35, 30)
        Me.Button20.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Button20, "inserta una imagen del macho")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Me.Button23.Location = New System.Drawing.Point(147, 161)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 30)
        Me.Button23.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Button23, "inserta una imagen de la hembra")
        Me.Button23.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(7, 10)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(86, 89)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 18
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button87)
        Me.GroupBox12.Controls.Add(Me.Button88)
        Me.GroupBox12.Controls.Add(Me.Button89)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 240)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(137, 57)
        Me.GroupBox12.TabIndex = 109
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Visible = False
        '
        'Button87
        '
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.Image = CType(resources.GetObject("Button87.Image"), System.Drawing.Image)
        Me.Button87.Location = New System.Drawing.Point(93, 17)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(35, 30)
        Me.Button87.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.Button87, "Activar")
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.Image = CType(resources.GetObject("Button88.Image"), System.Drawing.Image)
        Me.Button88.Location = New System.Drawing.Point(52, 17)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(35, 30)
        Me.Button88.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.Button88, "Carpeta de la imagen")
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.Image = CType(resources.GetObject("Button89.Image"), System.Drawing.Image)
        Me.Button89.Location = New System.Drawing.Point(11, 17)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(35, 30)
        Me.Button89.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.Button89, "Dirección de la imagen")
        Me.Button89.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.TrackBar3)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.TrackBar2)
        Me.GroupBox13.Controls.Add(Me.TrackBar1)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 134)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(137, 163)
        Me.GroupBox13.TabIndex = 110
        Me.GroupBox13.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 14)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Reducir: 0%  "
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(4, 74)
        Me.TrackBar3.Maximum = 8
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(129, 33)
        Me.TrackBar3.TabIndex = 25
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar3.Value = 5
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(3, 108)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 14)
        Me.Label38.TabIndex = 23
        Me.Label38.Text = "Resolución original"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(98, 14)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Compresión: 50%  "
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.LargeChange = 10
        Me.TrackBar2.Location = New System.Drawing.Point(4, 121)
        Me.TrackBar2.Maximum = 5
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(129, 33)
        Me.TrackBar2.TabIndex = 21
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(4, 25)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(129, 33)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 20
        Me.TrackBar1.TickFrequency = 25
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 50
        '
        'AnillaMadreTextBox1
        '
        Me.AnillaMadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "AnillaMadre", True))
        Me.AnillaMadreTextBox1.Location = New System.Drawing.Point(145, 25)
        Me.AnillaMadreTextBox1.MaxLength = 50
        Me.AnillaMadreTextBox1.Name = "AnillaMadreTextBox1"
        Me.AnillaMadreTextBox1.Size = New System.Drawing.Size(119, 20)
        Me.AnillaMadreTextBox1.TabIndex = 100
        Me.AnillaMadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_madreTextBox1
        '
        Me.N_madreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "N_madre", True))
        Me.N_madreTextBox1.Location = New System.Drawing.Point(70, 25)
        Me.N_madreTextBox1.MaxLength = 100
        Me.N_madreTextBox1.Name = "N_madreTextBox1"
        Me.N_madreTextBox1.Size = New System.Drawing.Size(69, 20)
        Me.N_madreTextBox1.TabIndex = 100
        Me.N_madreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(13, 64)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(35, 30)
        Me.Button12.TabIndex = 100
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CriadorTextBox
        '
        Me.CriadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "Criador", True))
        Me.CriadorTextBox.Location = New System.Drawing.Point(79, 16)
        Me.CriadorTextBox.Name = "CriadorTextBox"
        Me.CriadorTextBox.Size = New System.Drawing.Size(278, 20)
        Me.CriadorTextBox.TabIndex = 99
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(22, 4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(35, 30)
        Me.Button14.TabIndex = 98
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(13, 22)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(35, 30)
        Me.Button13.TabIndex = 99
        Me.Button13.UseVisualStyleBackColor = True
        '
        'NotaPadreTextBox1
        '
        Me.NotaPadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "NotaPadre", True))
        Me.NotaPadreTextBox1.Location = New System.Drawing.Point(70, 97)
        Me.NotaPadreTextBox1.MaxLength = 500
        Me.NotaPadreTextBox1.Multiline = True
        Me.NotaPadreTextBox1.Name = "NotaPadreTextBox1"
        Me.NotaPadreTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaPadreTextBox1.Size = New System.Drawing.Size(278, 29)
        Me.NotaPadreTextBox1.TabIndex = 100
        '
        'PadreTextBox1
        '
        Me.PadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "Padre", True))
        Me.PadreTextBox1.Location = New System.Drawing.Point(70, 73)
        Me.PadreTextBox1.MaxLength = 100
        Me.PadreTextBox1.Name = "PadreTextBox1"
        Me.PadreTextBox1.Size = New System.Drawing.Size(278, 20)
        Me.PadreTextBox1.TabIndex = 100
        Me.PadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AñoPadreTextBox1
        '
        Me.AñoPadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "AñoPadre", True))
        Me.AñoPadreTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AñoPadreTextBox1.Location = New System.Drawing.Point(199, 49)
        Me.AñoPadreTextBox1.MaxLength = 49
        Me.AñoPadreTextBox1.Name = "AñoPadreTextBox1"
        Me.AñoPadreTextBox1.Size = New System.Drawing.Size(149, 20)
        Me.AñoPadreTextBox1.TabIndex = 100
        Me.AñoPadreTextBox1.Text = "2012"
        Me.AñoPadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_padreTextBox1
        '
        Me.N_padreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "N_padre", True))
        Me.N_padreTextBox1.Location = New System.Drawing.Point(70, 25)
        Me.N_padreTextBox1.MaxLength = 100
        Me.N_padreTextBox1.Name = "N_padreTextBox1"
        Me.N_padreTextBox1.Size = New System.Drawing.Size(69, 20)
        Me.N_padreTextBox1.TabIndex = 100
        Me.N_padreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnillaPadreTextBox1
        '
        Me.AnillaPadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "AnillaPadre", True))
        Me.AnillaPadreTextBox1.Location = New System.Drawing.Point(145, 25)
        Me.AnillaPadreTextBox1.MaxLength = 50
        Me.AnillaPadreTextBox1.Name = "AnillaPadreTextBox1"
        Me.AnillaPadreTextBox1.Size = New System.Drawing.Size(119, 20)
        Me.AnillaPadreTextBox1.TabIndex = 100
        Me.AnillaPadreTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(13, 64)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(35, 30)
        Me.Button11.TabIndex = 98
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(13, 22)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(35, 30)
        Me.Button10.TabIndex = 97
        Me.Button10.UseVisualStyleBackColor = True
        '
        'NotaMadreTextBox1
        '
        Me.NotaMadreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "NotaMadre", True))
        Me.NotaMadreTextBox1.Location = New System.Drawing.Point(70, 97)
        Me.NotaMadreTextBox1.MaxLength = 500
        Me.NotaMadreTextBox1.Multiline = True
        Me.NotaMadreTextBox1.Name = "NotaMadreTextBox1"
        Me.NotaMadreTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaMadreTextBox1.Size = New System.Drawing.Size(278, 29)
        Me.NotaMadreTextBox1.TabIndex = 100
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox16.Location = New System.Drawing.Point(104, 165)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(44, 20)
        Me.TextBox16.TabIndex = 18
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Label15)
        Me.GroupBox6.Controls.Add(Me._2nuevoPar200TextBox)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Button84)
        Me.GroupBox6.Controls.Add(Me.NotaMadreTextBox1)
        Me.GroupBox6.Controls.Add(Me.MadreTextBox1)
        Me.GroupBox6.Controls.Add(Me.AñoMadreTextBox1)
        Me.GroupBox6.Controls.Add(Me.AnillaMadreTextBox1)
        Me.GroupBox6.Controls.Add(Me.N_madreTextBox1)
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(NotaMadreLabel)
        Me.GroupBox6.Controls.Add(AñoMadreLabel)
        Me.GroupBox6.Controls.Add(AnillaMadreLabel)
        Me.GroupBox6.Controls.Add(N_madreLabel)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 172)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(362, 133)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Madre"
        '
        '_2nuevoPar200TextBox
        '
        Me._2nuevoPar200TextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me._2nuevoPar200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "2nuevoPar200", True))
        Me._2nuevoPar200TextBox.Location = New System.Drawing.Point(270, 25)
        Me._2nuevoPar200TextBox.Name = "_2nuevoPar200TextBox"
        Me._2nuevoPar200TextBox.ReadOnly = True
        Me._2nuevoPar200TextBox.Size = New System.Drawing.Size(78, 20)
        Me._2nuevoPar200TextBox.TabIndex = 132
        Me._2nuevoPar200TextBox.Text = "20/12/2013"
        Me._2nuevoPar200TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(80, 52)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 13)
        Me.Label43.TabIndex = 102
        Me.Label43.Text = "Raza:"
        '
        'Button84
        '
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.Location = New System.Drawing.Point(51, 110)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(15, 15)
        Me.Button84.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.Button84, "Extender etiqueta de la madre")
        Me.Button84.UseVisualStyleBackColor = True
        '
        'OtrodatomadreTextBox
        '
        Me.OtrodatomadreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "otrodatomadre", True))
        Me.OtrodatomadreTextBox.Location = New System.Drawing.Point(52, 135)
        Me.OtrodatomadreTextBox.Name = "OtrodatomadreTextBox"
        Me.OtrodatomadreTextBox.Size = New System.Drawing.Size(119, 20)
        Me.OtrodatomadreTextBox.TabIndex = 101
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(13, 163)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 23)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "       Muertos."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox15.Location = New System.Drawing.Point(104, 137)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(44, 20)
        Me.TextBox15.TabIndex = 16
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox14.Location = New System.Drawing.Point(104, 109)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(44, 20)
        Me.TextBox14.TabIndex = 15
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox10.Location = New System.Drawing.Point(104, 76)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(44, 20)
        Me.TextBox10.TabIndex = 11
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox9.Location = New System.Drawing.Point(104, 48)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(44, 20)
        Me.TextBox9.TabIndex = 10
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox8.Location = New System.Drawing.Point(104, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(44, 20)
        Me.TextBox8.TabIndex = 9
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(13, 135)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 23)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "        Hembras"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button72
        '
        Me.Button72.Image = CType(resources.GetObject("Button72.Image"), System.Drawing.Image)
        Me.Button72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button72.Location = New System.Drawing.Point(18, 64)
        Me.Button72.Name = "Button72"
        Me.Button72.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button72.Size = New System.Drawing.Size(144, 59)
        Me.Button72.TabIndex = 116
        Me.Button72.Text = "Temporadas"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button72.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button72.UseVisualStyleBackColor = True
        Me.Button72.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button83)
        Me.TabPage7.Controls.Add(Me.Button72)
        Me.TabPage7.Controls.Add(Me.Button60)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.Button52)
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Controls.Add(Me.Button55)
        Me.TabPage7.Controls.Add(Me.Button54)
        Me.TabPage7.Controls.Add(Me.Button53)
        Me.TabPage7.Controls.Add(Me.TextBox6)
        Me.TabPage7.Controls.Add(Me.DataGridView3)
        Me.TabPage7.Controls.Add(Me.TextBox17)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(997, 248)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = "Informes de camadas"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Image = CType(resources.GetObject("Button83.Image"), System.Drawing.Image)
        Me.Button83.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button83.Location = New System.Drawing.Point(18, 143)
        Me.Button83.Name = "Button83"
        Me.Button83.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button83.Size = New System.Drawing.Size(181, 59)
        Me.Button83.TabIndex = 121
        Me.Button83.Text = "Pareja Seleccionada."
        Me.Button83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Image = CType(resources.GetObject("Button60.Image"), System.Drawing.Image)
        Me.Button60.Location = New System.Drawing.Point(156, 15)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(40, 40)
        Me.Button60.TabIndex = 105
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(226, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 13)
        Me.Label39.TabIndex = 114
        Me.Label39.Text = "Ir a la pareja"
        '
        'Button52
        '
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Me.Button52.Location = New System.Drawing.Point(110, 15)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(40, 40)
        Me.Button52.TabIndex = 103
        Me.Button52.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.TextBox15)
        Me.GroupBox10.Controls.Add(Me.TextBox14)
        Me.GroupBox10.Controls.Add(Me.TextBox10)
        Me.GroupBox10.Controls.Add(Me.TextBox9)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox10.Location = New System.Drawing.Point(218, 44)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(162, 192)
        Me.GroupBox10.TabIndex = 97
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " Totales: "
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(13, 107)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 23)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "        Machos"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(13, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 23)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "        Parejas"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(13, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 23)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "        Crías"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Image = CType(resources.GetObject("Label25.Image"), System.Drawing.Image)
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(13, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "        Camadas"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button55
        '
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.Location = New System.Drawing.Point(168, 215)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(31, 21)
        Me.Button55.TabIndex = 95
        Me.Button55.UseVisualStyleBackColor = True
        Me.Button55.Visible = False
        '
        'Button54
        '
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.Location = New System.Drawing.Point(64, 15)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(40, 40)
        Me.Button54.TabIndex = 94
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Me.Button53.Location = New System.Drawing.Point(18, 15)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(40, 40)
        Me.Button53.TabIndex = 93
        Me.Button53.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox6.Location = New System.Drawing.Point(138, 216)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(24, 20)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToOrderColumns = True
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.sumar, Me.Column8, Me.Column9})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView3.Location = New System.Drawing.Point(387, 14)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersWidth = 27
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(603, 222)
        Me.DataGridView3.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column1.HeaderText = "Parejas"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column2.HeaderText = "Nº/Nombre"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle17.Format = "d"
        DataGridViewCellStyle17.NullValue = Nothing
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column3.HeaderText = "Fecha"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column4.HeaderText = "Crías"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'sumar
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        Me.sumar.DefaultCellStyle = DataGridViewCellStyle19
        Me.sumar.HeaderText = "M"
        Me.sumar.Name = "sumar"
        Me.sumar.ReadOnly = True
        Me.sumar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sumar.ToolTipText = "Machos"
        '
        'Column8
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column8.HeaderText = "H"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.ToolTipText = "Hembras"
        '
        'Column9
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.White
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column9.HeaderText = "X"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.ToolTipText = "Muertos"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(308, 15)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(58, 20)
        Me.TextBox17.TabIndex = 101
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.CriadorTextBox)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(CriadorLabel)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Button75)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(378, 311)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Datos de pareja"
        Me.ToolTip1.SetToolTip(Me.TabPage3, "Datos principales del macho y la hembra")
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Label14)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Button85)
        Me.GroupBox5.Controls.Add(Me._1nuevoPar200TextBox)
        Me.GroupBox5.Controls.Add(Me.NotaPadreTextBox1)
        Me.GroupBox5.Controls.Add(Me.PadreTextBox1)
        Me.GroupBox5.Controls.Add(Me.AñoPadreTextBox1)
        Me.GroupBox5.Controls.Add(Me.N_padreTextBox1)
        Me.GroupBox5.Controls.Add(Me.AnillaPadreTextBox1)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(NotaPadreLabel)
        Me.GroupBox5.Controls.Add(AnillaPadreLabel)
        Me.GroupBox5.Controls.Add(AñoPadreLabel)
        Me.GroupBox5.Controls.Add(N_padreLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 37)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(362, 133)
        Me.GroupBox5.TabIndex = 30
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Padre "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(80, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 103
        Me.Label42.Text = "Raza:"
        '
        'Button85
        '
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.Location = New System.Drawing.Point(51, 110)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(15, 15)
        Me.Button85.TabIndex = 102
        Me.ToolTip1.SetToolTip(Me.Button85, "Extender etiqueta del padre")
        Me.Button85.UseVisualStyleBackColor = True
        '
        '_1nuevoPar200TextBox
        '
        Me._1nuevoPar200TextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me._1nuevoPar200TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "1nuevoPar200", True))
        Me._1nuevoPar200TextBox.Location = New System.Drawing.Point(270, 25)
        Me._1nuevoPar200TextBox.Name = "_1nuevoPar200TextBox"
        Me._1nuevoPar200TextBox.ReadOnly = True
        Me._1nuevoPar200TextBox.Size = New System.Drawing.Size(78, 20)
        Me._1nuevoPar200TextBox.TabIndex = 131
        Me._1nuevoPar200TextBox.Text = "20/12/2013"
        Me._1nuevoPar200TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button75
        '
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.Image = CType(resources.GetObject("Button75.Image"), System.Drawing.Image)
        Me.Button75.Location = New System.Drawing.Point(63, 6)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(35, 26)
        Me.Button75.TabIndex = 108
        Me.ToolTip1.SetToolTip(Me.Button75, "Insertar pareja")
        Me.Button75.UseVisualStyleBackColor = False
        Me.Button75.Visible = False
        '
        'OtrodatopadreTextBox
        '
        Me.OtrodatopadreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "otrodatopadre", True))
        Me.OtrodatopadreTextBox.Location = New System.Drawing.Point(52, 113)
        Me.OtrodatopadreTextBox.Name = "OtrodatopadreTextBox"
        Me.OtrodatopadreTextBox.Size = New System.Drawing.Size(119, 20)
        Me.OtrodatopadreTextBox.TabIndex = 101
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(576, 10)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(21, 18)
        Me.Button32.TabIndex = 103
        Me.Button32.Text = "TodoCria"
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button32.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(401, 10)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(54, 20)
        Me.TextBox23.TabIndex = 115
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox23, "Ir a la pareja")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(472, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 114
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Ir a la conejera")
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(360, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 114
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Ir a la camada")
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(17, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 57)
        Me.Button2.TabIndex = 128
        Me.Button2.Text = "Guardar  cambios en los datos"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button2, "Guarda los cambios hechos en  fecha de baja, causa y nota")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.Location = New System.Drawing.Point(193, 17)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(162, 57)
        Me.Button18.TabIndex = 127
        Me.Button18.Text = "Registrar los conejos seleccionados como bajas"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button18, "Envía al registro de bajas los ejemplares que estén seleccionadas y las elimina d" & _
                "el registro del criadero")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button17.Location = New System.Drawing.Point(17, 15)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(162, 59)
        Me.Button17.TabIndex = 126
        Me.Button17.Text = "Ir al registro de bajas"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button17, "Abrir registro de bajas")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox13.Location = New System.Drawing.Point(165, 237)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(193, 17)
        Me.CheckBox13.TabIndex = 119
        Me.CheckBox13.Text = "Borrar los gazapos al darlos de baja"
        Me.ToolTip1.SetToolTip(Me.CheckBox13, "Borrar los gazapos del registro del criadero al darles de baja")
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(800, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 61)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Registrar como conejos adultos"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button1, "Las crías seleccionadas pasaran al registro del criadero como conejos adultos con" & _
                " los datos que figuran ")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button41.Location = New System.Drawing.Point(6, 13)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(29, 20)
        Me.Button41.TabIndex = 107
        Me.ToolTip1.SetToolTip(Me.Button41, "Lista de genotipos")
        Me.Button41.UseVisualStyleBackColor = False
        '
        'datoscriasxsa
        '
        Me.datoscriasxsa.Image = CType(resources.GetObject("datoscriasxsa.Image"), System.Drawing.Image)
        Me.datoscriasxsa.Name = "datoscriasxsa"
        Me.datoscriasxsa.Size = New System.Drawing.Size(59, 20)
        Me.datoscriasxsa.Text = "Crías"
        '
        'Button56
        '
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.Enabled = False
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.Location = New System.Drawing.Point(7, 4)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(35, 30)
        Me.Button56.TabIndex = 115
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.Location = New System.Drawing.Point(62, 48)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(35, 30)
        Me.Button29.TabIndex = 102
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(16, 124)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(25, 20)
        Me.Button61.TabIndex = 117
        Me.Button61.Text = "C"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox22.Location = New System.Drawing.Point(298, 124)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(66, 20)
        Me.TextBox22.TabIndex = 114
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button38
        '
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.Location = New System.Drawing.Point(315, 12)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(122, 35)
        Me.Button38.TabIndex = 1
        Me.Button38.Text = "Nueva temporada"
        Me.Button38.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Me.Button27.Location = New System.Drawing.Point(134, 6)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(35, 30)
        Me.Button27.TabIndex = 98
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Image = CType(resources.GetObject("Button31.Image"), System.Drawing.Image)
        Me.Button31.Location = New System.Drawing.Point(62, 69)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(35, 30)
        Me.Button31.TabIndex = 100
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Green
        Me.Label40.Location = New System.Drawing.Point(8, 75)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(43, 13)
        Me.Label40.TabIndex = 116
        Me.Label40.Text = "Vigente"
        '
        'Button28
        '
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Image = CType(resources.GetObject("Button28.Image"), System.Drawing.Image)
        Me.Button28.Location = New System.Drawing.Point(93, 6)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(35, 30)
        Me.Button28.TabIndex = 97
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.Button32)
        Me.TabPage8.Controls.Add(Me.TextBox4)
        Me.TabPage8.Controls.Add(Me.TextBox23)
        Me.TabPage8.Controls.Add(Me.PictureBox3)
        Me.TabPage8.Controls.Add(Me.PictureBox1)
        Me.TabPage8.Controls.Add(Me.Label13)
        Me.TabPage8.Controls.Add(Me.Button86)
        Me.TabPage8.Controls.Add(Me.Button90)
        Me.TabPage8.Controls.Add(Me.Button73)
        Me.TabPage8.Controls.Add(Me.Button26)
        Me.TabPage8.Controls.Add(Me.Button27)
        Me.TabPage8.Controls.Add(Me.Button28)
        Me.TabPage8.Controls.Add(Me.ParejasDataGridView)
        Me.TabPage8.Controls.Add(Me.OtrodatomadreTextBox)
        Me.TabPage8.Controls.Add(Me.OtrodatopadreTextBox)
        Me.TabPage8.Controls.Add(Me.Tratamiento1TextBox)
        Me.TabPage8.Controls.Add(Me.Tratamiento2TextBox)
        Me.TabPage8.Controls.Add(Me.Tratamiento3TextBox)
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(605, 311)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Cruces y camadas"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(513, 10)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(58, 20)
        Me.TextBox4.TabIndex = 110
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(175, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 24)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "Cruces"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button86
        '
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.Image = CType(resources.GetObject("Button86.Image"), System.Drawing.Image)
        Me.Button86.Location = New System.Drawing.Point(11, 6)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(35, 30)
        Me.Button86.TabIndex = 123
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.Image = CType(resources.GetObject("Button90.Image"), System.Drawing.Image)
        Me.Button90.Location = New System.Drawing.Point(253, 6)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(35, 30)
        Me.Button90.TabIndex = 121
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.Image = CType(resources.GetObject("Button73.Image"), System.Drawing.Image)
        Me.Button73.Location = New System.Drawing.Point(294, 6)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(35, 30)
        Me.Button73.TabIndex = 117
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Me.Button26.Location = New System.Drawing.Point(52, 6)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(35, 30)
        Me.Button26.TabIndex = 99
        Me.Button26.UseVisualStyleBackColor = True
        '
        'ParejasDataGridView
        '
        Me.ParejasDataGridView.AllowUserToAddRows = False
        Me.ParejasDataGridView.AllowUserToOrderColumns = True
        Me.ParejasDataGridView.AutoGenerateColumns = False
        Me.ParejasDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ParejasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParejasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ParejasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParejasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numeropareja, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn2, Me.N_padre, Me.N_madre})
        Me.ParejasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ParejasDataGridView.DataSource = Me.ParejasBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ParejasDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ParejasDataGridView.Location = New System.Drawing.Point(5, 39)
        Me.ParejasDataGridView.Name = "ParejasDataGridView"
        Me.ParejasDataGridView.RowHeadersWidth = 27
        Me.ParejasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParejasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ParejasDataGridView.Size = New System.Drawing.Size(594, 265)
        Me.ParejasDataGridView.TabIndex = 107
        '
        'numeropareja
        '
        Me.numeropareja.ContextMenuStrip = Me.ContextMenuStrip4
        Me.numeropareja.DataPropertyName = "numeropareja"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        Me.numeropareja.DefaultCellStyle = DataGridViewCellStyle3
        Me.numeropareja.HeaderText = "ID"
        Me.numeropareja.Name = "numeropareja"
        Me.numeropareja.ToolTipText = "Numero automático de parejas"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem76, Me.ToolStripMenuItem14, Me.ToolStripSeparator10, Me.ToolStripMenuItem10, Me.ToolStripMenuItem12, Me.ToolStripSeparator11, Me.ToolStripMenuItem9, Me.CorregirJaul, Me.CorregirTodasLasJaulasToolStripMenuItem, Me.ToolStripSeparator12, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripSeparator13, Me.ToolStripMenuItem18})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(297, 270)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem7.Text = "Nueva pareja"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Image = CType(resources.GetObject("ToolStripMenuItem76.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem76.Text = "Insertar una pareja ya formada"
        Me.ToolStripMenuItem76.Visible = False
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem14.Text = "Eliminar la pareja seleccionada"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(293, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem10.Text = "Borrar la celda seleccionada"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem12.Text = "Borrar datos de la fila seleccionada"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(293, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem9.Text = "Ordenar numero automático de parejas (ID)"
        '
        'CorregirJaul
        '
        Me.CorregirJaul.Image = CType(resources.GetObject("CorregirJaul.Image"), System.Drawing.Image)
        Me.CorregirJaul.Name = "CorregirJaul"
        Me.CorregirJaul.Size = New System.Drawing.Size(296, 22)
        Me.CorregirJaul.Text = "Corregir jaulas seleccionadas"
        Me.CorregirJaul.ToolTipText = "Cambia el número de jaula de la pareja en la página principal"
        '
        'CorregirTodasLasJaulasToolStripMenuItem
        '
        Me.CorregirTodasLasJaulasToolStripMenuItem.Image = CType(resources.GetObject("CorregirTodasLasJaulasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CorregirTodasLasJaulasToolStripMenuItem.Name = "CorregirTodasLasJaulasToolStripMenuItem"
        Me.CorregirTodasLasJaulasToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.CorregirTodasLasJaulasToolStripMenuItem.Text = "Corregir todas las jaulas"
        Me.CorregirTodasLasJaulasToolStripMenuItem.ToolTipText = "Cambia el número de jaula de la pareja en la página principal"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(293, 6)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem16.Text = "Copiar lo seleccionado  al portapapeles "
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem17.Text = "Copiar todo al portapapeles"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(293, 6)
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(296, 22)
        Me.ToolStripMenuItem18.Text = "Vista preliminar del registro de parejas"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.ContextMenuStrip = Me.ContextMenuStrip4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Jaula"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Jaula"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Jaula de la pareja"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.ContextMenuStrip = Me.ContextMenuStrip4
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Pareja"
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nº/Nombre"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Un número o nombre si se desea para identificar la pareja"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "FechaEmparjamiento"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn12.HeaderText = "F.Cruce"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Fecha de emparejamiento"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "marcar1"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ToolTipText = "Opcional, eje: marcar  si esta con crías u otro dato "
        '
        'N_padre
        '
        Me.N_padre.DataPropertyName = "N_padre"
        Me.N_padre.HeaderText = "N_padre"
        Me.N_padre.Name = "N_padre"
        Me.N_padre.Visible = False
        '
        'N_madre
        '
        Me.N_madre.DataPropertyName = "N_madre"
        Me.N_madre.HeaderText = "N_madre"
        Me.N_madre.Name = "N_madre"
        Me.N_madre.Visible = False
        '
        'Tratamiento1TextBox
        '
        Me.Tratamiento1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento1", True))
        Me.Tratamiento1TextBox.Location = New System.Drawing.Point(189, 125)
        Me.Tratamiento1TextBox.Multiline = True
        Me.Tratamiento1TextBox.Name = "Tratamiento1TextBox"
        Me.Tratamiento1TextBox.Size = New System.Drawing.Size(172, 48)
        Me.Tratamiento1TextBox.TabIndex = 118
        Me.Tratamiento1TextBox.WordWrap = False
        '
        'Tratamiento2TextBox
        '
        Me.Tratamiento2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento2", True))
        Me.Tratamiento2TextBox.Location = New System.Drawing.Point(64, 93)
        Me.Tratamiento2TextBox.Multiline = True
        Me.Tratamiento2TextBox.Name = "Tratamiento2TextBox"
        Me.Tratamiento2TextBox.Size = New System.Drawing.Size(136, 72)
        Me.Tratamiento2TextBox.TabIndex = 118
        Me.Tratamiento2TextBox.WordWrap = False
        '
        'Tratamiento3TextBox
        '
        Me.Tratamiento3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParejasBindingSource, "tratamiento3", True))
        Me.Tratamiento3TextBox.Location = New System.Drawing.Point(64, 192)
        Me.Tratamiento3TextBox.Multiline = True
        Me.Tratamiento3TextBox.Name = "Tratamiento3TextBox"
        Me.Tratamiento3TextBox.Size = New System.Drawing.Size(136, 62)
        Me.Tratamiento3TextBox.TabIndex = 120
        Me.Tratamiento3TextBox.WordWrap = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button31)
        Me.GroupBox4.Controls.Add(Me.Button29)
        Me.GroupBox4.Controls.Add(Me.Button30)
        Me.GroupBox4.Controls.Add(Me.PuestasDataGridView)
        Me.GroupBox4.Location = New System.Drawing.Point(308, 101)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(127, 114)
        Me.GroupBox4.TabIndex = 126
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        Me.GroupBox4.Visible = False
        '
        'Button30
        '
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Image = CType(resources.GetObject("Button30.Image"), System.Drawing.Image)
        Me.Button30.Location = New System.Drawing.Point(36, 48)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(35, 30)
        Me.Button30.TabIndex = 122
        Me.Button30.UseVisualStyleBackColor = True
        '
        'PuestasDataGridView
        '
        Me.PuestasDataGridView.AllowUserToAddRows = False
        Me.PuestasDataGridView.AllowUserToOrderColumns = True
        Me.PuestasDataGridView.AutoGenerateColumns = False
        Me.PuestasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PuestasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.PuestasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PuestasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn4, Me.Huevos, Me.HuevosBuenos, Me.HuevosMalos, Me.Nacidos})
        Me.PuestasDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PuestasDataGridView.DataSource = Me.PuestasBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PuestasDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.PuestasDataGridView.Location = New System.Drawing.Point(11, 15)
        Me.PuestasDataGridView.Name = "PuestasDataGridView"
        Me.PuestasDataGridView.RowHeadersWidth = 27
        Me.PuestasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PuestasDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PuestasDataGridView.Size = New System.Drawing.Size(101, 87)
        Me.PuestasDataGridView.TabIndex = 116
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.ContextMenuStrip = Me.ContextMenuStrip5
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "N_puesta"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn42.HeaderText = "Nº-"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ToolTipText = "Número de la camada"
        Me.DataGridViewTextBoxColumn42.Width = 56
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.FechaDeLaCamadaToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolStripSeparator9, Me.ToolStripMenuItem19, Me.ToolStripSeparator15, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripSeparator16, Me.ToolStripMenuItem22})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(308, 176)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem8.Text = "Nueva camada"
        '
        'FechaDeLaCamadaToolStripMenuItem
        '
        Me.FechaDeLaCamadaToolStripMenuItem.Image = CType(resources.GetObject("FechaDeLaCamadaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FechaDeLaCamadaToolStripMenuItem.Name = "FechaDeLaCamadaToolStripMenuItem"
        Me.FechaDeLaCamadaToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.FechaDeLaCamadaToolStripMenuItem.Text = "Fecha de la camada"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem11.Text = "Eliminar la camada seleccionada"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(304, 6)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem19.Text = "Ordenar numero automático de camadas (Nº-)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(304, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem20.Text = "Copiar lo seleccionado  al portapapeles "
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem21.Text = "Copiar todo al portapapeles"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(304, 6)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem22.Text = "Vista preliminar del registro "
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.ContextMenuStrip = Me.ContextMenuStrip5
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "FechaPuesta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn45.HeaderText = "F.Camada"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.ToolTipText = "Fecha en que nace la camada"
        Me.DataGridViewTextBoxColumn45.Width = 56
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Marca1"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Estado"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ToolTipText = "(Opcional)"
        Me.DataGridViewCheckBoxColumn4.Width = 57
        '
        'Huevos
        '
        Me.Huevos.DataPropertyName = "Huevos"
        Me.Huevos.HeaderText = "Huevos"
        Me.Huevos.Name = "Huevos"
        Me.Huevos.Visible = False
        '
        'HuevosBuenos
        '
        Me.HuevosBuenos.DataPropertyName = "HuevosBuenos"
        Me.HuevosBuenos.HeaderText = "HuevosBuenos"
        Me.HuevosBuenos.Name = "HuevosBuenos"
        Me.HuevosBuenos.Visible = False
        '
        'HuevosMalos
        '
        Me.HuevosMalos.DataPropertyName = "HuevosMalos"
        Me.HuevosMalos.HeaderText = "HuevosMalos"
        Me.HuevosMalos.Name = "HuevosMalos"
        Me.HuevosMalos.Visible = False
        '
        'Nacidos
        '
        Me.Nacidos.DataPropertyName = "Nacidos"
        Me.Nacidos.HeaderText = "Nacidos"
        Me.Nacidos.Name = "Nacidos"
        Me.Nacidos.Visible = False
        '
        'PuestasBindingSource
        '
        Me.PuestasBindingSource.DataSource = Me.ParejasBindingSource
        Me.PuestasBindingSource.DataMember = "Parejas_Puestas"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox21.Location = New System.Drawing.Point(206, 124)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(66, 20)
        Me.TextBox21.TabIndex = 113
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox20.Location = New System.Drawing.Point(89, 124)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(25, 20)
        Me.TextBox20.TabIndex = 112
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox18.Location = New System.Drawing.Point(131, 4)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox18.Size = New System.Drawing.Size(240, 112)
        Me.TextBox18.TabIndex = 111
        '
        'Button58
        '
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.Enabled = False
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.Location = New System.Drawing.Point(48, 4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(35, 30)
        Me.Button58.TabIndex = 109
        Me.Button58.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage8)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl4.Location = New System.Drawing.Point(6, 69)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(613, 337)
        Me.TabControl4.TabIndex = 17
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.AñoTextBox)
        Me.TabPage12.Controls.Add(Me.TextBox1)
        Me.TabPage12.Controls.Add(Me.FechaTextBox)
        Me.TabPage12.Controls.Add(FechaLabel)
        Me.TabPage12.Controls.Add(Me.Button44)
        Me.TabPage12.Controls.Add(NotaañoLabel)
        Me.TabPage12.Controls.Add(Me.PictureBox6)
        Me.TabPage12.Controls.Add(Me.NotaañoTextBox)
        Me.TabPage12.Controls.Add(Me.TemporadaDataGridView)
        Me.TabPage12.Controls.Add(Me.Button38)
        Me.TabPage12.Controls.Add(Me.Button43)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(605, 311)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Temporada de cría"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'AñoTextBox
        '
        Me.AñoTextBox.BackColor = System.Drawing.SystemColors.WindowText
        Me.AñoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TemporadaBindingSource, "año", True))
        Me.AñoTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AñoTextBox.ForeColor = System.Drawing.Color.Lime
        Me.AñoTextBox.Location = New System.Drawing.Point(9, 10)
        Me.AñoTextBox.Name = "AñoTextBox"
        Me.AñoTextBox.Size = New System.Drawing.Size(141, 26)
        Me.AñoTextBox.TabIndex = 106
        Me.AñoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(552, 135)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(38, 20)
        Me.TextBox1.TabIndex = 105
        Me.TextBox1.Visible = False
        '
        'FechaTextBox
        '
        Me.FechaTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TemporadaBindingSource, "fecha", True))
        Me.FechaTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaTextBox.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.FechaTextBox.Location = New System.Drawing.Point(407, 151)
        Me.FechaTextBox.Name = "FechaTextBox"
        Me.FechaTextBox.ReadOnly = True
        Me.FechaTextBox.Size = New System.Drawing.Size(90, 21)
        Me.FechaTextBox.TabIndex = 104
        Me.FechaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button44
        '
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.Image = CType(resources.GetObject("Button44.Image"), System.Drawing.Image)
        Me.Button44.Location = New System.Drawing.Point(443, 12)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(122, 35)
        Me.Button44.TabIndex = 103
        Me.Button44.Text = "Borrar temporada"
        Me.Button44.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button44.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(558, 70)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 102
        Me.PictureBox6.TabStop = False
        '
        'NotaañoTextBox
        '
        Me.NotaañoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TemporadaBindingSource, "notaaño", True))
        Me.NotaañoTextBox.Location = New System.Drawing.Point(280, 244)
        Me.NotaañoTextBox.Multiline = True
        Me.NotaañoTextBox.Name = "NotaañoTextBox"
        Me.NotaañoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotaañoTextBox.Size = New System.Drawing.Size(310, 55)
        Me.NotaañoTextBox.TabIndex = 101
        '
        'TemporadaDataGridView
        '
        Me.TemporadaDataGridView.AllowUserToAddRows = False
        Me.TemporadaDataGridView.AutoGenerateColumns = False
        Me.TemporadaDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TemporadaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TemporadaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.marcaraño})
        Me.TemporadaDataGridView.DataSource = Me.TemporadaBindingSource
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TemporadaDataGridView.DefaultCellStyle = DataGridViewCellStyle22
        Me.TemporadaDataGridView.Location = New System.Drawing.Point(9, 54)
        Me.TemporadaDataGridView.Name = "TemporadaDataGridView"
        Me.TemporadaDataGridView.RowHeadersWidth = 27
        Me.TemporadaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TemporadaDataGridView.Size = New System.Drawing.Size(250, 245)
        Me.TemporadaDataGridView.TabIndex = 2
        Me.TemporadaDataGridView.VirtualMode = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "año"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn7.FillWeight = 152.2843!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Año / temporada"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Año o temporada de cría"
        Me.DataGridViewTextBoxColumn7.Width = 168
        '
        'marcaraño
        '
        Me.marcaraño.DataPropertyName = "marcaraño"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle24.NullValue = False
        Me.marcaraño.DefaultCellStyle = DataGridViewCellStyle24
        Me.marcaraño.FillWeight = 47.71573!
        Me.marcaraño.HeaderText = "Abrir"
        Me.marcaraño.Name = "marcaraño"
        Me.marcaraño.ReadOnly = True
        Me.marcaraño.ToolTipText = "Selecciona para abrir siempre por la misma temporada"
        Me.marcaraño.Width = 53
        '
        'Button43
        '
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.Image = CType(resources.GetObject("Button43.Image"), System.Drawing.Image)
        Me.Button43.Location = New System.Drawing.Point(189, 10)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(45, 30)
        Me.Button43.TabIndex = 98
        Me.Button43.Text = "Actualizar"
        Me.Button43.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button43.UseVisualStyleBackColor = True
        Me.Button43.Visible = False
        '
        'Button57
        '
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.Location = New System.Drawing.Point(89, 4)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(35, 30)
        Me.Button57.TabIndex = 108
        Me.Button57.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(11, 40)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 96
        Me.PictureBox7.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.Button61)
        Me.TabPage9.Controls.Add(Me.Label40)
        Me.TabPage9.Controls.Add(Me.Button56)
        Me.TabPage9.Controls.Add(Me.TextBox22)
        Me.TabPage9.Controls.Add(Me.TextBox21)
        Me.TabPage9.Controls.Add(Me.TextBox20)
        Me.TabPage9.Controls.Add(Me.TextBox18)
        Me.TabPage9.Controls.Add(Me.Button58)
        Me.TabPage9.Controls.Add(Me.Button57)
        Me.TabPage9.Controls.Add(Me.PictureBox7)
        Me.TabPage9.Controls.Add(Tratafecha2Label)
        Me.TabPage9.Controls.Add(Label36)
        Me.TabPage9.Controls.Add(Tratamiento1Label)
        Me.TabPage9.Controls.Add(Tratadias1Label)
        Me.TabPage9.Controls.Add(Me.AxMonthView3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(378, 311)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "Tratamiento"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'AxMonthView3
        '
        Me.AxMonthView3.Location = New System.Drawing.Point(7, 150)
        Me.AxMonthView3.Name = "AxMonthView3"
        Me.AxMonthView3.OcxState = CType(resources.GetObject("AxMonthView3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView3.Size = New System.Drawing.Size(364, 158)
        Me.AxMonthView3.TabIndex = 95
        '
        'foco
        '
        Me.foco.Location = New System.Drawing.Point(295, 226)
        Me.foco.Name = "foco"
        Me.foco.Size = New System.Drawing.Size(30, 20)
        Me.foco.TabIndex = 18
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Imagenes  (*.bmp, *.jpg,*.Gif,*.tiff,*.png)|*.bmp;*.jpg;*.Gif;*.tiff;*.png"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl2.Location = New System.Drawing.Point(625, 69)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(386, 337)
        Me.TabControl2.TabIndex = 16
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.FechaSalirTextBox1)
        Me.TabPage5.Controls.Add(Me.FechaAnillarTextBox1)
        Me.TabPage5.Controls.Add(Me.FechaNacerTextBox)
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Tratafecha3Label)
        Me.TabPage5.Controls.Add(Tratafecha2Label1)
        Me.TabPage5.Controls.Add(Tratafecha1Label)
    End Sub
End Class
