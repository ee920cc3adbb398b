Partial Class parejas
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parejas))
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Location = New System.Drawing.Point(6, 412)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1005, 274)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.ContextMenuStrip = Me.ContextMenuStrip7
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.CriasDataGridView)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(997, 248)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " Datos de las crías "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaCríaToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem13, Me.ToolStripMenuItem38, Me.ToolStripSeparator19, Me.DialogoVari, Me.ToolStripMenuItem15, Me.ToolStripMenuItem23, Me.ToolStripSeparator21, Me.ToolStripMenuItem28, Me.ToolStripSeparator34, Me.ToolStripMenuItem40, Me.ToolStripSeparator31, Me.RegistrarLasA, Me.ToolStripMenuItem29, Me.ToolStripSeparator20, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripSeparator22, Me.ToolStripMenuItem26})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(332, 332)
        '
        'NuevaCríaToolStripMenuItem
        '
        Me.NuevaCríaToolStripMenuItem.Image = CType(resources.GetObject("NuevaCríaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NuevaCríaToolStripMenuItem.Name = "NuevaCríaToolStripMenuItem"
        Me.NuevaCríaToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.NuevaCríaToolStripMenuItem.Text = "Nueva cría"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(328, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem13.Text = "Seleccionar todos en la columna R.Adulta"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem38.Text = "Aplicar valor de celda seleccionad a todas las crías"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(328, 6)
        '
        'DialogoVari
        '
        Me.DialogoVari.Image = CType(resources.GetObject("DialogoVari.Image"), System.Drawing.Image)
        Me.DialogoVari.Name = "DialogoVari"
        Me.DialogoVari.Size = New System.Drawing.Size(331, 22)
        Me.DialogoVari.Text = "Dialogo Razas"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem15.Text = "Copiar raza del padre"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem23.Text = "Copiar raza  de la madre"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(328, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Image = CType(resources.GetObject("ToolStripMenuItem28.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem28.Text = "Numerar todas las crías según el programa"
        Me.ToolStripMenuItem28.ToolTipText = "Numera las crías por Nº de pareja, Nº puesta y cría"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(328, 6)
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Image = CType(resources.GetObject("ToolStripMenuItem40.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem40.Text = "Sexado"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(328, 6)
        '
        'RegistrarLasA
        '
        Me.RegistrarLasA.Image = CType(resources.GetObject("RegistrarLasA.Image"), System.Drawing.Image)
        Me.RegistrarLasA.Name = "RegistrarLasA"
        Me.RegistrarLasA.Size = New System.Drawing.Size(331, 22)
        Me.RegistrarLasA.Text = "Registrar los conejos seleccionados como adultos"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = CType(resources.GetObject("ToolStripMenuItem29.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem29.Text = "Ordenar numero automático de crías (Campo Nº---)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(328, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem24.Text = "Copiar lo seleccionado  al portapapeles "
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem25.Text = "Copiar todo al portapapeles"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(328, 6)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(331, 22)
        Me.ToolStripMenuItem26.Text = "Vista preliminar del registro "
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox4)
        Me.GroupBox8.Controls.Add(Me.Button41)
        Me.GroupBox8.Controls.Add(Me.NodrizanombreTextBox)
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(189, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(304, 65)
        Me.GroupBox8.TabIndex = 107
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Genotipo "
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(244, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 108
        Me.PictureBox4.TabStop = False
        '
        'NodrizanombreTextBox
        '
        Me.NodrizanombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "nodrizanombre", True))
        Me.NodrizanombreTextBox.Location = New System.Drawing.Point(6, 39)
        Me.NodrizanombreTextBox.MaxLength = 95
        Me.NodrizanombreTextBox.Name = "NodrizanombreTextBox"
        Me.NodrizanombreTextBox.Size = New System.Drawing.Size(232, 20)
        Me.NodrizanombreTextBox.TabIndex = 106
        '
        'Button24
        '
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(7, 15)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 40)
        Me.Button24.TabIndex = 105
        Me.Button24.UseVisualStyleBackColor = True
        '
        'CriasDataGridView
        '
        Me.CriasDataGridView.AllowUserToAddRows = False
        Me.CriasDataGridView.AllowUserToOrderColumns = True
        Me.CriasDataGridView.AutoGenerateColumns = False
        Me.CriasDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CriasDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CriasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.CriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumeroHuevo, Me.DataGridViewCheckBoxColumn6, Me.OtroDato, Me.FechaNacer, Me.DataGridViewTextBoxColumn70, Me.Anilla, Me.Varidad, Me.Otrodato1, Me.DataGridViewTextBoxColumn71, Me.Estado, Me.nodrizamarcar, Me.nodrizanombre})
        Me.CriasDataGridView.DataSource = Me.CriasBindingSource
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.Color.DarkMagenta
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CriasDataGridView.DefaultCellStyle = DataGridViewCellStyle55
        Me.CriasDataGridView.Location = New System.Drawing.Point(5, 85)
        Me.CriasDataGridView.Name = "CriasDataGridView"
        Me.CriasDataGridView.RowHeadersWidth = 27
        Me.CriasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CriasDataGridView.Size = New System.Drawing.Size(984, 157)
        Me.CriasDataGridView.TabIndex = 98
        '
        'NumeroHuevo
        '
        Me.NumeroHuevo.ContextMenuStrip = Me.ContextMenuStrip7
        Me.NumeroHuevo.DataPropertyName = "NumeroHuevo"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.White
        Me.NumeroHuevo.DefaultCellStyle = DataGridViewCellStyle43
        Me.NumeroHuevo.HeaderText = "Nº--"
        Me.NumeroHuevo.Name = "NumeroHuevo"
        Me.NumeroHuevo.ToolTipText = "Numero de la cría"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.ContextMenuStrip = Me.ContextMenuStrip7
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Marcar1"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "R.Adulto"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn6.ToolTipText = "Marcar para registrar el conejo como adulto"
        '
        'OtroDato
        '
        Me.OtroDato.ContextMenuStrip = Me.ContextMenuStrip7
        Me.OtroDato.DataPropertyName = "OtroDato"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.White
        Me.OtroDato.DefaultCellStyle = DataGridViewCellStyle44
        Me.OtroDato.HeaderText = "Jaula"
        Me.OtroDato.Name = "OtroDato"
        Me.OtroDato.ToolTipText = "Jaula donde se alojara al registrar como adulto"
        '
        'FechaNacer
        '
        Me.FechaNacer.ContextMenuStrip = Me.fechanacimiento
        Me.FechaNacer.DataPropertyName = "FechaNacer"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.White
        Me.FechaNacer.DefaultCellStyle = DataGridViewCellStyle45
        Me.FechaNacer.HeaderText = "F.Nacimiento"
        Me.FechaNacer.Name = "FechaNacer"
        Me.FechaNacer.ReadOnly = True
        Me.FechaNacer.ToolTipText = "Fecha de nacimiento"
        '
        'fechanacimiento
        '
        Me.fechanacimiento.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PonerFechaALosNacimientosSeleccionadosToolStripMenuItem})
        Me.fechanacimiento.Name = "ContextMenuStrip8"
        Me.fechanacimiento.Size = New System.Drawing.Size(297, 26)
        '
        'PonerFechaALosNacimientosSeleccionadosToolStripMenuItem
        '
        Me.PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Image = CType(resources.GetObject("PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Name = "PonerFechaALosNacimientosSeleccionadosToolStripMenuItem"
        Me.PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.PonerFechaALosNacimientosSeleccionadosToolStripMenuItem.Text = "Poner fecha a los nacimientos seleccionados"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.ContextMenuStrip = Me.ContextMenuStrip7
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Edad"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn70.HeaderText = "Edad"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.ToolTipText = "Edad del ejemplar en formato (XX-a XX-m XX-d) = (XX-anos XX-meses XX-días)"
        '
        'Anilla
        '
        Me.Anilla.DataPropertyName = "Anilla"
        Me.Anilla.HeaderText = "MicroChip"
        Me.Anilla.MaxInputLength = 50
        Me.Anilla.Name = "Anilla"
        Me.Anilla.ToolTipText = "MicroChip"
        '
        'Varidad
        '
        Me.Varidad.ContextMenuStrip = Me.ContextMenuStrip7
        Me.Varidad.DataPropertyName = "Varidad"
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.White
        Me.Varidad.DefaultCellStyle = DataGridViewCellStyle47
        Me.Varidad.HeaderText = "Raza"
        Me.Varidad.MaxInputLength = 100
        Me.Varidad.Name = "Varidad"
        Me.Varidad.ToolTipText = "Raza"
        '
        'Otrodato1
        '
        Me.Otrodato1.ContextMenuStrip = Me.ContextMenuStrip7
        Me.Otrodato1.DataPropertyName = "Otrodato1"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.White
        Me.Otrodato1.DefaultCellStyle = DataGridViewCellStyle48
        Me.Otrodato1.HeaderText = "Nº/Nombre "
        Me.Otrodato1.Name = "Otrodato1"
        Me.Otrodato1.ToolTipText = "Número para registrar el conejo como adulto"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.ContextMenuStrip = Me.ContextMenuStrip6
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Sexo"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn71.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MachoToolStripMenuItem, Me.HembraToolStripMenuItem, Me.IndeterminadoToolStripMenuItem, Me.ToolStripSeparator14, Me.VacioToolStripMenuItem})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(144, 98)
        '
        'MachoToolStripMenuItem
        '
        Me.MachoToolStripMenuItem.Image = CType(resources.GetObject("MachoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MachoToolStripMenuItem.Name = "MachoToolStripMenuItem"
        Me.MachoToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.MachoToolStripMenuItem.Text = "Macho = M"
        '
        'HembraToolStripMenuItem
        '
        Me.HembraToolStripMenuItem.Image = CType(resources.GetObject("HembraToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HembraToolStripMenuItem.Name = "HembraToolStripMenuItem"
        Me.HembraToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.HembraToolStripMenuItem.Text = "Hembra = H"
        '
        'IndeterminadoToolStripMenuItem
        '
        Me.IndeterminadoToolStripMenuItem.Image = CType(resources.GetObject("IndeterminadoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndeterminadoToolStripMenuItem.Name = "IndeterminadoToolStripMenuItem"
        Me.IndeterminadoToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.IndeterminadoToolStripMenuItem.Text = "Muerto = X"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(140, 6)
        '
        'VacioToolStripMenuItem
        '
        Me.VacioToolStripMenuItem.Name = "VacioToolStripMenuItem"
        Me.VacioToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.VacioToolStripMenuItem.Text = "Vacío"
        '
        'Estado
        '
        Me.Estado.DataPropertyName = "Estado"
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Name = "Estado"
        Me.Estado.Visible = False
        '
        'nodrizamarcar
        '
        Me.nodrizamarcar.ContextMenuStrip = Me.CambiaAveAdulta
        Me.nodrizamarcar.DataPropertyName = "nodrizamarcar"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.NullValue = False
        Me.nodrizamarcar.DefaultCellStyle = DataGridViewCellStyle50
        Me.nodrizamarcar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nodrizamarcar.HeaderText = "RA"
        Me.nodrizamarcar.Name = "nodrizamarcar"
        Me.nodrizamarcar.ReadOnly = True
        Me.nodrizamarcar.ToolTipText = "Verifica que el conejo a sido registrado como adulto"
        '
        'CambiaAveAdulta
        '
        Me.CambiaAveAdulta.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModificarRegistroDeAveAdultaToolStripMenuItem})
        Me.CambiaAveAdulta.Name = "CambiaAveAdulta"
        Me.CambiaAveAdulta.Size = New System.Drawing.Size(266, 26)
        '
        'ModificarRegistroDeAveAdultaToolStripMenuItem
        '
        Me.ModificarRegistroDeAveAdultaToolStripMenuItem.Image = CType(resources.GetObject("ModificarRegistroDeAveAdultaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModificarRegistroDeAveAdultaToolStripMenuItem.Name = "ModificarRegistroDeAveAdultaToolStripMenuItem"
        Me.ModificarRegistroDeAveAdultaToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ModificarRegistroDeAveAdultaToolStripMenuItem.Text = "Modificar Registro del ejemplar adulto"
        Me.ModificarRegistroDeAveAdultaToolStripMenuItem.ToolTipText = "Puede provocar que un ejemplar sea registrado como adulto mas de una vez"
        '
        'nodrizanombre
        '
        Me.nodrizanombre.DataPropertyName = "nodrizanombre"
        Me.nodrizanombre.HeaderText = "nodrizanombre"
        Me.nodrizanombre.Name = "nodrizanombre"
        Me.nodrizanombre.Visible = False
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(99, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 40)
        Me.Button8.TabIndex = 97
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(145, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 40)
        Me.Button4.TabIndex = 91
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(53, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 40)
        Me.Button3.TabIndex = 90
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ObserevacionTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(499, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 65)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nota de la cría"
        '
        'ObserevacionTextBox
        '
        Me.ObserevacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CriasBindingSource, "Obserevacion", True))
        Me.ObserevacionTextBox.Location = New System.Drawing.Point(11, 14)
        Me.ObserevacionTextBox.MaxLength = 190
        Me.ObserevacionTextBox.Multiline = True
        Me.ObserevacionTextBox.Name = "ObserevacionTextBox"
        Me.ObserevacionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObserevacionTextBox.Size = New System.Drawing.Size(268, 45)
        Me.ObserevacionTextBox.TabIndex = 98
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox2)
        Me.TabPage15.Controls.Add(Me.GroupBox14)
        Me.TabPage15.Controls.Add(Me.GroupBox3)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(997, 248)
        Me.TabPage15.TabIndex = 6
        Me.TabPage15.Text = " Configuración  "
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Location = New System.Drawing.Point(551, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(409, 218)
        Me.GroupBox2.TabIndex = 120
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Gestación y destete "
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = My.MySettings.Default.chechedes6
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "chechedes6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New System.Drawing.Point(13, 181)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(342, 17)
        Me.CheckBox2.TabIndex = 120
        Me.CheckBox2.Text = "Cuando ponga la fecha de la monta poner la gestación y el destete"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(219, 117)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(44, 20)
        Me.TextBox3.TabIndex = 105
        Me.TextBox3.Text = "40"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button9
        '
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(13, 18)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 34)
        Me.Button9.TabIndex = 119
        Me.Button9.Text = "Guardar"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(70, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Días para el destete"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(219, 81)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(44, 20)
        Me.TextBox2.TabIndex = 103
        Me.TextBox2.Text = "30"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(70, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Días que dura la gestación"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(337, 80)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(56, 57)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 101
        Me.PictureBox8.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PictureBox2)
        Me.GroupBox14.Controls.Add(Me.CheckBox1)
        Me.GroupBox14.Location = New System.Drawing.Point(35, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(409, 64)
        Me.GroupBox14.TabIndex = 118
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = " Cuando ponga una nueva camada "
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(354, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 101
        Me.PictureBox2.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.chechd5
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "chechd5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(8, 28)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(378, 17)
        Me.CheckBox1.TabIndex = 100
        Me.CheckBox1.Text = "No se realice ninguna acción, las fechas  las pondré  manualmente            "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton12)
        Me.GroupBox3.Controls.Add(Me.RadioButton11)
        Me.GroupBox3.Controls.Add(Me.RadioButton10)
        Me.GroupBox3.Location = New System.Drawing.Point(35, 92)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(409, 132)
        Me.GroupBox3.TabIndex = 117
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Cuando ponga una nueva cría "
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = My.MySettings.Default.chechedf3
        Me.RadioButton12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "chechedf3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton12.Location = New System.Drawing.Point(8, 95)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(346, 17)
        Me.RadioButton12.TabIndex = 117
        Me.RadioButton12.Text = "No poner ninguna fecha de nacimiento cuando ponga nuevas crías"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = My.MySettings.Default.hceche1
        Me.RadioButton11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "hceche1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton11.Location = New System.Drawing.Point(8, 19)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(341, 17)
        Me.RadioButton11.TabIndex = 115
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Poner la fecha de la camada a las crías como fecha de nacimiento"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = My.MySettings.Default.cheches2
        Me.RadioButton10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "cheches2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton10.Image = CType(resources.GetObject("RadioButton10.Image"), System.Drawing.Image)
        Me.RadioButton10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton10.Location = New System.Drawing.Point(8, 50)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(375, 32)
        Me.RadioButton10.TabIndex = 116
        Me.RadioButton10.Text = "Poner la fecha de hoy a las crías como fecha de nacimiento                      "
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'ParejasTableAdapter
        '
        Me.ParejasTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoriasTableAdapter = Nothing
        Me.TableAdapterManager.CientesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursoAvesTableAdapter = Nothing
        Me.TableAdapterManager.ConcursosTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CriadoresTableAdapter = Nothing
        Me.TableAdapterManager.CriasTableAdapter = Nothing
        Me.TableAdapterManager.EspeciesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Nothing
        Me.TableAdapterManager.logotipoTableAdapter = Nothing
        Me.TableAdapterManager.NodrizasTableAdapter = Nothing
        Me.TableAdapterManager.NuevaTableAdapter = Nothing
        Me.TableAdapterManager.PajarosTableAdapter = Nothing
        Me.TableAdapterManager.ParejasTableAdapter = Nothing
        Me.TableAdapterManager.PuestasTableAdapter = Nothing
        Me.TableAdapterManager.SbcategoriaTableAdapter = Nothing
        Me.TableAdapterManager.temporadaTableAdapter = Nothing
        Me.TableAdapterManager.TratamientosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CuniCriav1.AviCDatosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VariedadesTableAdapter = Nothing
        Me.TableAdapterManager.VentasTableAdapter = Nothing
        '
        'TemporadaTableAdapter
        '
        Me.TemporadaTableAdapter.ClearBeforeFill = True
        '
        'CriasTableAdapter
        '
        Me.CriasTableAdapter.ClearBeforeFill = True
        '
        'PuestasTableAdapter
        '
        Me.PuestasTableAdapter.ClearBeforeFill = True
        '
        'NodrizasTableAdapter
        '
        Me.NodrizasTableAdapter.ClearBeforeFill = True
        '
        'parejas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.TabControl4)
        Me.Controls.Add(Me.foco)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ParejasBindingNavigator)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "parejas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parejas, camadas y crías"
        Me.Contextfotos.ResumeLayout(False)
        CType(Me.ParejasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemporadaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AviCDatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fotodelamadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fotodelpadre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.ParejasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PuestasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip5.ResumeLayout(False)
        CType(Me.PuestasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemporadaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.AxMonthView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.AxMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.CriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Contcausas.ResumeLayout(False)
        CType(Me.NodrizasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NodrizasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ParejasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParejasBindingNavigator.ResumeLayout(False)
        Me.ParejasBindingNavigator.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fechanacimiento.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.CambiaAveAdulta.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
