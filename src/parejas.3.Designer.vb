Partial Class parejas
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parejas))
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Marcar2CheckBox)
        Me.TabPage5.Controls.Add(Me.AxMonthView1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(378, 311)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Gestación"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'FechaSalirTextBox1
        '
        Me.FechaSalirTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.FechaSalirTextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaSalirTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuestasBindingSource, "FechaSalir", True))
        Me.FechaSalirTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaSalirTextBox1.Location = New System.Drawing.Point(133, 104)
        Me.FechaSalirTextBox1.Name = "FechaSalirTextBox1"
        Me.FechaSalirTextBox1.ReadOnly = True
        Me.FechaSalirTextBox1.Size = New System.Drawing.Size(91, 20)
        Me.FechaSalirTextBox1.TabIndex = 124
        Me.FechaSalirTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FechaAnillarTextBox1
        '
        Me.FechaAnillarTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.FechaAnillarTextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaAnillarTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuestasBindingSource, "FechaAnillar", True))
        Me.FechaAnillarTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaAnillarTextBox1.Location = New System.Drawing.Point(133, 75)
        Me.FechaAnillarTextBox1.Name = "FechaAnillarTextBox1"
        Me.FechaAnillarTextBox1.ReadOnly = True
        Me.FechaAnillarTextBox1.Size = New System.Drawing.Size(91, 20)
        Me.FechaAnillarTextBox1.TabIndex = 123
        Me.FechaAnillarTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FechaNacerTextBox
        '
        Me.FechaNacerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FechaNacerTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaNacerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PuestasBindingSource, "FechaNacer", True))
        Me.FechaNacerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaNacerTextBox.Location = New System.Drawing.Point(133, 46)
        Me.FechaNacerTextBox.Name = "FechaNacerTextBox"
        Me.FechaNacerTextBox.ReadOnly = True
        Me.FechaNacerTextBox.Size = New System.Drawing.Size(91, 20)
        Me.FechaNacerTextBox.TabIndex = 122
        Me.FechaNacerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button6
        '
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(268, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(91, 34)
        Me.Button6.TabIndex = 121
        Me.Button6.Text = "Nueva"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(268, 57)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 34)
        Me.Button5.TabIndex = 120
        Me.Button5.Text = "Guardar"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Marcar2CheckBox
        '
        Me.Marcar2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParejasBindingSource, "marcar2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Marcar2CheckBox.Location = New System.Drawing.Point(26, 12)
        Me.Marcar2CheckBox.Name = "Marcar2CheckBox"
        Me.Marcar2CheckBox.Size = New System.Drawing.Size(183, 24)
        Me.Marcar2CheckBox.TabIndex = 7
        Me.Marcar2CheckBox.Text = "Confirmar si es gestante"
        Me.Marcar2CheckBox.UseVisualStyleBackColor = True
        '
        'AxMonthView1
        '
        Me.AxMonthView1.Location = New System.Drawing.Point(26, 135)
        Me.AxMonthView1.Name = "AxMonthView1"
        Me.AxMonthView1.OcxState = CType(resources.GetObject("AxMonthView1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMonthView1.Size = New System.Drawing.Size(334, 158)
        Me.AxMonthView1.TabIndex = 11
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.TextBox12)
        Me.TabPage6.Controls.Add(Me.TextBox11)
        Me.TabPage6.Controls.Add(Me.TextBox7)
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.Label7)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.NodrizanotaTextBox)
        Me.TabPage6.Controls.Add(Me.NodrizanumeroTextBox)
        Me.TabPage6.Controls.Add(Me.NodrizajaulaTextBox)
        Me.TabPage6.Controls.Add(Me.NodrzaotroTextBox)
        Me.TabPage6.Controls.Add(Me.Nodrizaotro2TextBox)
        Me.TabPage6.Controls.Add(Me.Otrodatode_fechaTextBox)
        Me.TabPage6.Controls.Add(Me.FechaSalirTextBox)
        Me.TabPage6.Controls.Add(Me.FechaAnillarTextBox)
        Me.TabPage6.Controls.Add(Me.OvoscopioTextBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(378, 311)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Pesos"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(11, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Nota"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox12.Location = New System.Drawing.Point(294, 42)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(73, 20)
        Me.TextBox12.TabIndex = 48
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox11.Location = New System.Drawing.Point(215, 42)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(73, 20)
        Me.TextBox11.TabIndex = 47
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox7.Location = New System.Drawing.Point(136, 42)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(73, 20)
        Me.TextBox7.TabIndex = 46
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBox5.Location = New System.Drawing.Point(57, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(73, 20)
        Me.TextBox5.TabIndex = 45
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(11, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Días"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(11, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Peso"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(11, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Fecha"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(303, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "4º Peso"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(222, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "3º Peso"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(148, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "2º Peso"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(64, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "1º Peso"
        '
        'NodrizanotaTextBox
        '
        Me.NodrizanotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrizanota", True))
        Me.NodrizanotaTextBox.Location = New System.Drawing.Point(57, 212)
        Me.NodrizanotaTextBox.MaxLength = 490
        Me.NodrizanotaTextBox.Multiline = True
        Me.NodrizanotaTextBox.Name = "NodrizanotaTextBox"
        Me.NodrizanotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NodrizanotaTextBox.Size = New System.Drawing.Size(310, 56)
        Me.NodrizanotaTextBox.TabIndex = 37
        '
        'CriasBindingSource
        '
        Me.CriasBindingSource.DataSource = Me.PuestasBindingSource
        Me.CriasBindingSource.DataMember = "Parejas_Crias"
        '
        'NodrizanumeroTextBox
        '
        Me.NodrizanumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrizanumero", True))
        Me.NodrizanumeroTextBox.Location = New System.Drawing.Point(57, 119)
        Me.NodrizanumeroTextBox.Name = "NodrizanumeroTextBox"
        Me.NodrizanumeroTextBox.Size = New System.Drawing.Size(73, 20)
        Me.NodrizanumeroTextBox.TabIndex = 36
        Me.NodrizanumeroTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NodrizajaulaTextBox
        '
        Me.NodrizajaulaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrizajaula", True))
        Me.NodrizajaulaTextBox.Location = New System.Drawing.Point(215, 119)
        Me.NodrizajaulaTextBox.Name = "NodrizajaulaTextBox"
        Me.NodrizajaulaTextBox.Size = New System.Drawing.Size(73, 20)
        Me.NodrizajaulaTextBox.TabIndex = 35
        Me.NodrizajaulaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NodrzaotroTextBox
        '
        Me.NodrzaotroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrzaotro", True))
        Me.NodrzaotroTextBox.Location = New System.Drawing.Point(294, 119)
        Me.NodrzaotroTextBox.Name = "NodrzaotroTextBox"
        Me.NodrzaotroTextBox.Size = New System.Drawing.Size(73, 20)
        Me.NodrzaotroTextBox.TabIndex = 34
        Me.NodrzaotroTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nodrizaotro2TextBox
        '
        Me.Nodrizaotro2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrizaotro2", True))
        Me.Nodrizaotro2TextBox.Location = New System.Drawing.Point(136, 119)
        Me.Nodrizaotro2TextBox.Name = "Nodrizaotro2TextBox"
        Me.Nodrizaotro2TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Nodrizaotro2TextBox.TabIndex = 33
        Me.Nodrizaotro2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Otrodatode_fechaTextBox
        '
        Me.Otrodatode_fechaTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Otrodatode_fechaTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Otrodatode_fechaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "Otrodatode fecha", True))
        Me.Otrodatode_fechaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Otrodatode_fechaTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Otrodatode_fechaTextBox.Location = New System.Drawing.Point(294, 93)
        Me.Otrodatode_fechaTextBox.Name = "Otrodatode_fechaTextBox"
        Me.Otrodatode_fechaTextBox.ReadOnly = True
        Me.Otrodatode_fechaTextBox.Size = New System.Drawing.Size(73, 20)
        Me.Otrodatode_fechaTextBox.TabIndex = 32
        Me.Otrodatode_fechaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FechaSalirTextBox
        '
        Me.FechaSalirTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FechaSalirTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaSalirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "FechaSalir", True))
        Me.FechaSalirTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaSalirTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.FechaSalirTextBox.Location = New System.Drawing.Point(215, 93)
        Me.FechaSalirTextBox.Name = "FechaSalirTextBox"
        Me.FechaSalirTextBox.ReadOnly = True
        Me.FechaSalirTextBox.Size = New System.Drawing.Size(73, 20)
        Me.FechaSalirTextBox.TabIndex = 31
        Me.FechaSalirTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FechaAnillarTextBox
        '
        Me.FechaAnillarTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FechaAnillarTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FechaAnillarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "FechaAnillar", True))
        Me.FechaAnillarTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaAnillarTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.FechaAnillarTextBox.Location = New System.Drawing.Point(136, 93)
        Me.FechaAnillarTextBox.Name = "FechaAnillarTextBox"
        Me.FechaAnillarTextBox.ReadOnly = True
        Me.FechaAnillarTextBox.Size = New System.Drawing.Size(73, 20)
        Me.FechaAnillarTextBox.TabIndex = 30
        Me.FechaAnillarTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OvoscopioTextBox
        '
        Me.OvoscopioTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.OvoscopioTextBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OvoscopioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "Ovoscopio", True))
        Me.OvoscopioTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvoscopioTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.OvoscopioTextBox.Location = New System.Drawing.Point(57, 93)
        Me.OvoscopioTextBox.Name = "OvoscopioTextBox"
        Me.OvoscopioTextBox.ReadOnly = True
        Me.OvoscopioTextBox.Size = New System.Drawing.Size(73, 20)
        Me.OvoscopioTextBox.TabIndex = 29
        Me.OvoscopioTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.TextBox42)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.TextBox41)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.CheckBox13)
        Me.TabPage2.Controls.Add(Me.NodrizasDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(378, 311)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "Bajas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 282)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "Selección"
        '
        'TextBox42
        '
        Me.TextBox42.ContextMenuStrip = Me.Contcausas
        Me.TextBox42.Location = New System.Drawing.Point(234, 144)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(121, 20)
        Me.TextBox42.TabIndex = 123
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Contcausas
        '
        Me.Contcausas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MueteToolStripMenuItem, Me.DanaciónToolStripMenuItem, Me.AdopciónToolStripMenuItem})
        Me.Contcausas.Name = "Contcausas"
        Me.Contcausas.Size = New System.Drawing.Size(130, 70)
        '
        'MueteToolStripMenuItem
        '
        Me.MueteToolStripMenuItem.Name = "MueteToolStripMenuItem"
        Me.MueteToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.MueteToolStripMenuItem.Text = "Muerte"
        '
        'DanaciónToolStripMenuItem
        '
        Me.DanaciónToolStripMenuItem.Name = "DanaciónToolStripMenuItem"
        Me.DanaciónToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.DanaciónToolStripMenuItem.Text = "Danación"
        '
        'AdopciónToolStripMenuItem
        '
        Me.AdopciónToolStripMenuItem.Name = "AdopciónToolStripMenuItem"
        Me.AdopciónToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AdopciónToolStripMenuItem.Text = "Adopción"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(190, 147)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(37, 13)
        Me.Label66.TabIndex = 122
        Me.Label66.Text = "Causa"
        '
        'TextBox41
        '
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox41.Location = New System.Drawing.Point(269, 97)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(86, 20)
        Me.TextBox41.TabIndex = 121
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(190, 100)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 13)
        Me.Label65.TabIndex = 120
        Me.Label65.Text = "Fecha baja"
        '
        'NodrizasDataGridView
        '
        Me.NodrizasDataGridView.AllowUserToAddRows = False
        Me.NodrizasDataGridView.AutoGenerateColumns = False
        Me.NodrizasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NodrizasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.NodrizasDataGridView.DataSource = Me.NodrizasBindingSource
        Me.NodrizasDataGridView.Location = New System.Drawing.Point(13, 149)
        Me.NodrizasDataGridView.Name = "NodrizasDataGridView"
        Me.NodrizasDataGridView.Size = New System.Drawing.Size(166, 53)
        Me.NodrizasDataGridView.TabIndex = 130
        Me.NodrizasDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDnodrizas"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDnodrizas"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NumeroFila"
        Me.DataGridViewTextBoxColumn2.HeaderText = "NumeroFila"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fecha1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "fecha1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fecha2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "fecha2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "datos1100"
        Me.DataGridViewTextBoxColumn8.HeaderText = "datos1100"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "datos2100"
        Me.DataGridViewTextBoxColumn9.HeaderText = "datos2100"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "datos3100"
        Me.DataGridViewTextBoxColumn10.HeaderText = "datos3100"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "datos4200"
        Me.DataGridViewTextBoxColumn11.HeaderText = "datos4200"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "datos5200"
        Me.DataGridViewTextBoxColumn13.HeaderText = "datos5200"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "marcar1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "marcar1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "marcar2"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "marcar2"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "enlacenodriza"
        Me.DataGridViewTextBoxColumn14.HeaderText = "enlacenodriza"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "tatoo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "tatoo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "observaciones500"
        Me.DataGridViewTextBoxColumn16.HeaderText = "observaciones500"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "edad"
        Me.DataGridViewTextBoxColumn17.HeaderText = "edad"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "nombre300"
        Me.DataGridViewTextBoxColumn18.HeaderText = "nombre300"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "criadorpropie300"
        Me.DataGridViewTextBoxColumn19.HeaderText = "criadorpropie300"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sexo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "sexo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "foto"
        Me.DataGridViewTextBoxColumn21.HeaderText = "foto"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "otros200"
        Me.DataGridViewTextBoxColumn22.HeaderText = "otros200"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "otrosmas200"
        Me.DataGridViewTextBoxColumn23.HeaderText = "otrosmas200"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "nuevo300"
        Me.DataGridViewTextBoxColumn24.HeaderText = "nuevo300"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nuevomas300"
        Me.DataGridViewTextBoxColumn25.HeaderText = "nuevomas300"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'NodrizasBindingSource
        '
        Me.NodrizasBindingSource.DataMember = "Nodrizas"
        Me.NodrizasBindingSource.DataSource = Me.AviCDatosDataSet
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(202, 6)
        '
        'VerInformesDe
        '
        Me.VerInformesDe.Image = CType(resources.GetObject("VerInformesDe.Image"), System.Drawing.Image)
        Me.VerInformesDe.Name = "VerInformesDe"
        Me.VerInformesDe.Size = New System.Drawing.Size(205, 22)
        Me.VerInformesDe.Text = "Ver informes de camadas"
        '
        'ImprimirT
        '
        Me.ImprimirT.Image = CType(resources.GetObject("ImprimirT.Image"), System.Drawing.Image)
        Me.ImprimirT.Name = "ImprimirT"
        Me.ImprimirT.Size = New System.Drawing.Size(205, 22)
        Me.ImprimirT.Text = "Imprimir Parejas"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(202, 6)
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(202, 6)
        '
        'VerTemporadasToolStripMenuItem
        '
        Me.VerTemporadasToolStripMenuItem.Image = CType(resources.GetObject("VerTemporadasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerTemporadasToolStripMenuItem.Name = "VerTemporadasToolStripMenuItem"
        Me.VerTemporadasToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.VerTemporadasToolStripMenuItem.Text = "Ver temporadas"
        '
        'SalirToolS
        '
        Me.SalirToolS.Image = CType(resources.GetObject("SalirToolS.Image"), System.Drawing.Image)
        Me.SalirToolS.Name = "SalirToolS"
        Me.SalirToolS.Size = New System.Drawing.Size(205, 22)
        Me.SalirToolS.Text = "Salir"
        '
        'OToolStripMenuItem
        '
        Me.OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem69, Me.ToolStripMenuItem67, Me.ActivarNu, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem71, Me.ActivaParaP, Me.ToolStripMenuItem39, Me.ToolStripMenuItem74, Me.UtilizarMiNúmeroDeCriad, Me.UtilizarElNo, Me.UtilizarMiNom, Me.ToolStripMenuItem3, Me.ToolStripSeparator2, Me.RestablecerToolStripMenuItem})
        Me.OToolStripMenuItem.Image = CType(resources.GetObject("OToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OToolStripMenuItem.Name = "OToolStripMenuItem"
        Me.OToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.OToolStripMenuItem.Text = "Opciones"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.BackColor = System.Drawing.Color.Gold
        Me.ToolStripMenuItem69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem69.Text = "          Opciones  para las parejas"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Checked = True
        Me.ToolStripMenuItem67.CheckOnClick = True
        Me.ToolStripMenuItem67.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem67.Text = "Cuando ponga ""Nueva pareja"" poner la fecha  de cruce"
        '
        'ActivarNu
        '
        Me.ActivarNu.Checked = True
        Me.ActivarNu.CheckOnClick = True
        Me.ActivarNu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActivarNu.Name = "ActivarNu"
        Me.ActivarNu.Size = New System.Drawing.Size(462, 22)
        Me.ActivarNu.Text = "Activar numero automático para parejas (genera un numero para cada pareja)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Checked = True
        Me.ToolStripMenuItem1.CheckOnClick = True
        Me.ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem1.Text = "Cuando ponga ""Nueva pareja"" poner el criador"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Checked = True
        Me.ToolStripMenuItem2.CheckOnClick = True
        Me.ToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem2.Text = "Cuando ponga Nueva Pareja poner los datos de gestación "
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.BackColor = System.Drawing.Color.Gold
        Me.ToolStripMenuItem71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem71.Text = "          Otras opciones  "
        '
        'ActivaParaP
        '
        Me.ActivaParaP.Checked = True
        Me.ActivaParaP.CheckOnClick = True
        Me.ActivaParaP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActivaParaP.Name = "ActivaParaP"
        Me.ActivaParaP.Size = New System.Drawing.Size(462, 22)
        Me.ActivaParaP.Text = "Numerar y ordenar las crías por orden de entrada "
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Checked = True
        Me.ToolStripMenuItem39.CheckOnClick = True
        Me.ToolStripMenuItem39.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem39.Text = "Conservar la posición de las pestañas (solapas) al salir"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.BackColor = System.Drawing.Color.Gold
        Me.ToolStripMenuItem74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem74.Text = "Cuando registre las crías como conejos adultos"
        '
        'UtilizarMiNúmeroDeCriad
        '
        Me.UtilizarMiNúmeroDeCriad.Checked = True
        Me.UtilizarMiNúmeroDeCriad.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UtilizarMiNúmeroDeCriad.Name = "UtilizarMiNúmeroDeCriad"
        Me.UtilizarMiNúmeroDeCriad.Size = New System.Drawing.Size(462, 22)
        Me.UtilizarMiNúmeroDeCriad.Text = "Utilizar mi número de criador"
        '
        'UtilizarElNo
        '
        Me.UtilizarElNo.Name = "UtilizarElNo"
        Me.UtilizarElNo.Size = New System.Drawing.Size(462, 22)
        Me.UtilizarElNo.Text = "Utilizar el nombre de mi criadero como <Criador>"
        '
        'UtilizarMiNom
        '
        Me.UtilizarMiNom.Name = "UtilizarMiNom"
        Me.UtilizarMiNom.Size = New System.Drawing.Size(462, 22)
        Me.UtilizarMiNom.Text = "Utilizar mi nombre como <Criador>"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.CheckOnClick = True
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(462, 22)
        Me.ToolStripMenuItem3.Text = "Utilizar nombre de la pareja para registrar las crías"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(459, 6)
        '
        'RestablecerToolStripMenuItem
        '
        Me.RestablecerToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestablecerToolStripMenuItem.Image = CType(resources.GetObject("RestablecerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestablecerToolStripMenuItem.Name = "RestablecerToolStripMenuItem"
        Me.RestablecerToolStripMenuItem.Size = New System.Drawing.Size(462, 22)
        Me.RestablecerToolStripMenuItem.Text = "Restablecer valores"
        '
        'ActualizarToo
        '
        Me.ActualizarToo.Image = CType(resources.GetObject("ActualizarToo.Image"), System.Drawing.Image)
        Me.ActualizarToo.Name = "ActualizarToo"
        Me.ActualizarToo.Size = New System.Drawing.Size(205, 22)
        Me.ActualizarToo.Text = "Actualizar"
        '
        'eliminarpare
        '
        Me.eliminarpare.Image = CType(resources.GetObject("eliminarpare.Image"), System.Drawing.Image)
        Me.eliminarpare.Name = "eliminarpare"
        Me.eliminarpare.Size = New System.Drawing.Size(205, 22)
        Me.eliminarpare.Text = "Eliminar Pareja"
        '
        'GuardarTool
        '
        Me.GuardarTool.Image = CType(resources.GetObject("GuardarTool.Image"), System.Drawing.Image)
        Me.GuardarTool.Name = "GuardarTool"
        Me.GuardarTool.Size = New System.Drawing.Size(205, 22)
        Me.GuardarTool.Text = "Guardar"
        '
        'NuevaTempora
        '
        Me.NuevaTempora.Image = CType(resources.GetObject("NuevaTempora.Image"), System.Drawing.Image)
        Me.NuevaTempora.Name = "NuevaTempora"
        Me.NuevaTempora.Size = New System.Drawing.Size(205, 22)
        Me.NuevaTempora.Text = "Nueva Temporada"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaTempora, Me.ToolStripSeparator42, Me.GuardarTool, Me.eliminarpare, Me.ActualizarToo, Me.ToolStripSeparator44, Me.VerTemporadasToolStripMenuItem, Me.VerInformesDe, Me.ToolStripSeparator43, Me.ImprimirT, Me.ToolStripSeparator45, Me.SalirToolS})
        Me.AToolStripMenuItem.Image = CType(resources.GetObject("AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.AToolStripMenuItem.Text = "Archivo"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(202, 6)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem, Me.OToolStripMenuItem, Me.ParejasToolStripMenuItem, Me.datoscriasxsa, Me.FotosToolStripMenuItem, Me.PuestasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ParejasToolStripMenuItem
        '
        Me.ParejasToolStripMenuItem.Image = CType(resources.GetObject("ParejasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ParejasToolStripMenuItem.Name = "ParejasToolStripMenuItem"
        Me.ParejasToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.ParejasToolStripMenuItem.Text = "Parejas"
        '
        'FotosToolStripMenuItem
        '
        Me.FotosToolStripMenuItem.Image = CType(resources.GetObject("FotosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FotosToolStripMenuItem.Name = "FotosToolStripMenuItem"
        Me.FotosToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.FotosToolStripMenuItem.Text = "Fotos"
        '
        'PuestasToolStripMenuItem
        '
        Me.PuestasToolStripMenuItem.Image = CType(resources.GetObject("PuestasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PuestasToolStripMenuItem.Name = "PuestasToolStripMenuItem"
        Me.PuestasToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.PuestasToolStripMenuItem.Text = "Camadas"
        Me.PuestasToolStripMenuItem.Visible = False
        '
        'ParejasBindingNavigator
        '
        Me.ParejasBindingNavigator.AddNewItem = Nothing
        Me.ParejasBindingNavigator.BindingSource = Me.ParejasBindingSource
        Me.ParejasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ParejasBindingNavigator.DeleteItem = Nothing
        Me.ParejasBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ParejasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton5, Me.ToolStripTextBox2, Me.ToolStripButton6, Me.ToolStripButton4, Me.ToolStripButton7, Me.ToolStripTextBox3})
        Me.ParejasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ParejasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ParejasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ParejasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ParejasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ParejasBindingNavigator.Name = "ParejasBindingNavigator"
        Me.ParejasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ParejasBindingNavigator.Size = New System.Drawing.Size(1018, 39)
        Me.ParejasBindingNavigator.TabIndex = 12
        Me.ParejasBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BindingNavigatorPositionItem.ToolTipText = "Pareja"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(108, 36)
        Me.ToolStripButton3.Text = "Nueva pareja"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(82, 36)
        Me.ToolStripButton1.Text = "Guardar"
        Me.ToolStripButton1.ToolTipText = "Guardar todo "
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(88, 36)
        Me.ToolStripButton2.Text = "Deshacer"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(90, 36)
        Me.ToolStripButton5.Text = "Actualizar"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(0, 36)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(79, 36)
        Me.ToolStripButton6.Text = "Eliminar"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(114, 36)
        Me.ToolStripButton4.Text = "Nueva camada"
        Me.ToolStripButton4.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Temporada de cría"
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.Color.Black
        Me.ToolStripTextBox3.ForeColor = System.Drawing.Color.Lime
        Me.ToolStripTextBox3.Margin = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.ReadOnly = True
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(80, 39)
        Me.ToolStripTextBox3.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox3.ToolTipText = "Temporada o año de cría"
        Me.ToolStripTextBox3.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel5, Me.ayudas, Me.contarprogre})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 714)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1018, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(80, 17)
        Me.ToolStripStatusLabel1.Text = "<<< >>>"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Enabled = False
        Me.ToolStripStatusLabel5.Image = CType(resources.GetObject("ToolStripStatusLabel5.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel5.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(78, 17)
        Me.ToolStripStatusLabel5.Text = "Sin cambios"
        '
        'ayudas
        '
        Me.ayudas.Image = CType(resources.GetObject("ayudas.Image"), System.Drawing.Image)
        Me.ayudas.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ayudas.Name = "ayudas"
        Me.ayudas.Size = New System.Drawing.Size(74, 17)
        Me.ayudas.Text = "<<< >>>"
        '
        'contarprogre
        '
        Me.contarprogre.Margin = New System.Windows.Forms.Padding(40, 3, 1, 3)
        Me.contarprogre.Name = "contarprogre"
        Me.contarprogre.Size = New System.Drawing.Size(250, 16)
        Me.contarprogre.ToolTipText = "150"
        Me.contarprogre.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
    End Sub

End Class
