Partial Class GuildMaker
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GuildMaker))
        Me.Personajes = New System.Windows.Forms.ComboBox
        Me.Guilds = New System.Windows.Forms.ComboBox
        Me.PersonajeSearch = New System.Windows.Forms.TextBox
        Me.GuildSearch = New System.Windows.Forms.TextBox
        Me.GuildsL = New System.Windows.Forms.Label
        Me.Chart = New System.Windows.Forms.Label
        Me.CreateGuild = New System.Windows.Forms.Button
        Me.BorrarGuild = New System.Windows.Forms.Button
        Me.MK1 = New System.Windows.Forms.Label
        Me.MK2 = New System.Windows.Forms.Label
        Me.MK3 = New System.Windows.Forms.Label
        Me.MK4 = New System.Windows.Forms.Label
        Me.GuildLabel5 = New System.Windows.Forms.Label
        Me.GuildLabel6 = New System.Windows.Forms.Label
        Me.GuildLabel7 = New System.Windows.Forms.Label
        Me.GuildLabel15 = New System.Windows.Forms.Label
        Me.GuildLabel14 = New System.Windows.Forms.Label
        Me.GuildLabel13 = New System.Windows.Forms.Label
        Me.GuildLabel12 = New System.Windows.Forms.Label
        Me.GuildLabel11 = New System.Windows.Forms.Label
        Me.GuildLabel10 = New System.Windows.Forms.Label
        Me.GuildLabel9 = New System.Windows.Forms.Label
        Me.GuildLabel23 = New System.Windows.Forms.Label
        Me.GuildLabel22 = New System.Windows.Forms.Label
        Me.GuildLabel21 = New System.Windows.Forms.Label
        Me.GuildLabel20 = New System.Windows.Forms.Label
        Me.GuildLabel19 = New System.Windows.Forms.Label
        Me.GuildLabel18 = New System.Windows.Forms.Label
        Me.GuildLabel17 = New System.Windows.Forms.Label
        Me.GuildLabel31 = New System.Windows.Forms.Label
        Me.GuildLabel30 = New System.Windows.Forms.Label
        Me.GuildLabel29 = New System.Windows.Forms.Label
        Me.GuildLabel28 = New System.Windows.Forms.Label
        Me.GuildLabel27 = New System.Windows.Forms.Label
        Me.GuildLabel26 = New System.Windows.Forms.Label
        Me.GuildLabel25 = New System.Windows.Forms.Label
        Me.GuildLabel39 = New System.Windows.Forms.Label
        Me.GuildLabel38 = New System.Windows.Forms.Label
        Me.GuildLabel37 = New System.Windows.Forms.Label
        Me.GuildLabel36 = New System.Windows.Forms.Label
        Me.GuildLabel35 = New System.Windows.Forms.Label
        Me.GuildLabel34 = New System.Windows.Forms.Label
        Me.GuildLabel33 = New System.Windows.Forms.Label
        Me.GuildLabel47 = New System.Windows.Forms.Label
        Me.GuildLabel46 = New System.Windows.Forms.Label
        Me.GuildLabel45 = New System.Windows.Forms.Label
        Me.GuildLabel44 = New System.Windows.Forms.Label
        Me.GuildLabel43 = New System.Windows.Forms.Label
        Me.GuildLabel42 = New System.Windows.Forms.Label
        Me.GuildLabel41 = New System.Windows.Forms.Label
        Me.GuildLabel55 = New System.Windows.Forms.Label
        Me.GuildLabel54 = New System.Windows.Forms.Label
        Me.GuildLabel53 = New System.Windows.Forms.Label
        Me.GuildLabel52 = New System.Windows.Forms.Label
        Me.GuildLabel51 = New System.Windows.Forms.Label
        Me.GuildLabel50 = New System.Windows.Forms.Label
        Me.GuildLabel49 = New System.Windows.Forms.Label
        Me.GuildLabel63 = New System.Windows.Forms.Label
        Me.GuildLabel62 = New System.Windows.Forms.Label
        Me.GuildLabel61 = New System.Windows.Forms.Label
        Me.GuildLabel60 = New System.Windows.Forms.Label
        Me.GuildLabel59 = New System.Windows.Forms.Label
        Me.GuildLabel58 = New System.Windows.Forms.Label
        Me.GuildLabel57 = New System.Windows.Forms.Label
        Me.MK64 = New System.Windows.Forms.Label
        Me.MK56 = New System.Windows.Forms.Label
        Me.MK48 = New System.Windows.Forms.Label
        Me.MK40 = New System.Windows.Forms.Label
        Me.MK32 = New System.Windows.Forms.Label
        Me.MK24 = New System.Windows.Forms.Label
        Me.MK16 = New System.Windows.Forms.Label
        Me.MK8 = New System.Windows.Forms.Label
        Me.Integrantes = New System.Windows.Forms.ListBox
        Me.Puntos = New System.Windows.Forms.TextBox
        Me.GuildName = New System.Windows.Forms.TextBox
        Me.Tipo = New System.Windows.Forms.TextBox
        Me.Noticia = New System.Windows.Forms.TextBox
        Me.GL1 = New System.Windows.Forms.RadioButton
        Me.GL4 = New System.Windows.Forms.RadioButton
        Me.GL3 = New System.Windows.Forms.RadioButton
        Me.GL2 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CL1 = New System.Windows.Forms.Label
        Me.CL64 = New System.Windows.Forms.Label
        Me.CL2 = New System.Windows.Forms.Label
        Me.CL56 = New System.Windows.Forms.Label
        Me.CL3 = New System.Windows.Forms.Label
        Me.CL48 = New System.Windows.Forms.Label
        Me.CL4 = New System.Windows.Forms.Label
        Me.CL40 = New System.Windows.Forms.Label
        Me.CL5 = New System.Windows.Forms.Label
        Me.CL32 = New System.Windows.Forms.Label
        Me.CL6 = New System.Windows.Forms.Label
        Me.CL24 = New System.Windows.Forms.Label
        Me.CL7 = New System.Windows.Forms.Label
        Me.CL16 = New System.Windows.Forms.Label
        Me.CL9 = New System.Windows.Forms.Label
        Me.CL8 = New System.Windows.Forms.Label
        Me.CL10 = New System.Windows.Forms.Label
        Me.CL63 = New System.Windows.Forms.Label
        Me.CL11 = New System.Windows.Forms.Label
        Me.CL37 = New System.Windows.Forms.Label
        Me.CL62 = New System.Windows.Forms.Label
        Me.CL36 = New System.Windows.Forms.Label
        Me.CL12 = New System.Windows.Forms.Label
        Me.CL38 = New System.Windows.Forms.Label
        Me.CL61 = New System.Windows.Forms.Label
        Me.CL35 = New System.Windows.Forms.Label
        Me.CL13 = New System.Windows.Forms.Label
        Me.CL39 = New System.Windows.Forms.Label
        Me.CL60 = New System.Windows.Forms.Label
        Me.CL34 = New System.Windows.Forms.Label
        Me.CL14 = New System.Windows.Forms.Label
        Me.CL41 = New System.Windows.Forms.Label
        Me.CL59 = New System.Windows.Forms.Label
        Me.CL33 = New System.Windows.Forms.Label
        Me.PaletteSlot15 = New System.Windows.Forms.Label
        Me.PaletteSlot42 = New System.Windows.Forms.Label
        Me.PaletteSlot58 = New System.Windows.Forms.Label
        Me.PaletteSlot31 = New System.Windows.Forms.Label
        Me.PaletteSlot17 = New System.Windows.Forms.Label
        Me.PaletteSlot43 = New System.Windows.Forms.Label
        Me.PaletteSlot57 = New System.Windows.Forms.Label
        Me.PaletteSlot30 = New System.Windows.Forms.Label
        Me.PaletteSlot18 = New System.Windows.Forms.Label
        Me.PaletteSlot44 = New System.Windows.Forms.Label
        Me.PaletteSlot55 = New System.Windows.Forms.Label
        Me.PaletteSlot29 = New System.Windows.Forms.Label
        Me.PaletteSlot19 = New System.Windows.Forms.Label
        Me.PaletteSlot45 = New System.Windows.Forms.Label
        Me.PaletteSlot54 = New System.Windows.Forms.Label
        Me.PaletteSlot28 = New System.Windows.Forms.Label
        Me.PaletteSlot20 = New System.Windows.Forms.Label
        Me.PaletteSlot46 = New System.Windows.Forms.Label
        Me.PaletteSlot53 = New System.Windows.Forms.Label
        Me.PaletteSlot27 = New System.Windows.Forms.Label
        Me.PaletteSlot21 = New System.Windows.Forms.Label
        Me.PaletteSlot47 = New System.Windows.Forms.Label
        Me.PaletteSlot52 = New System.Windows.Forms.Label
        Me.PaletteSlot26 = New System.Windows.Forms.Label
        Me.PaletteSlot22 = New System.Windows.Forms.Label
        Me.PaletteSlot49 = New System.Windows.Forms.Label
        Me.PaletteSlot51 = New System.Windows.Forms.Label
        Me.PaletteSlot25 = New System.Windows.Forms.Label
        Me.PaletteSlot23 = New System.Windows.Forms.Label
        Me.PaletteSlot50 = New System.Windows.Forms.Label
        Me.MasterGuild = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.GuildsEnemy = New System.Windows.Forms.ListBox
        Me.GuildsFriend = New System.Windows.Forms.ListBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.ColorSlot1 = New System.Windows.Forms.Label
        Me.ColorSlot2 = New System.Windows.Forms.Label
        Me.ColorSlot3 = New System.Windows.Forms.Label
        Me.ColorSlot4 = New System.Windows.Forms.Label
        Me.ColorSlot5 = New System.Windows.Forms.Label
        Me.ColorSlot6 = New System.Windows.Forms.Label
        Me.ColorSlot7 = New System.Windows.Forms.Label
        Me.ColorSlot16 = New System.Windows.Forms.Label
        Me.ColorSlot9 = New System.Windows.Forms.Label
        Me.ColorSlot8 = New System.Windows.Forms.Label
        Me.ColorSlot10 = New System.Windows.Forms.Label
        Me.ColorSlot11 = New System.Windows.Forms.Label
        Me.ColorSlot12 = New System.Windows.Forms.Label
        Me.ColorSlot13 = New System.Windows.Forms.Label
        Me.ColorSlot14 = New System.Windows.Forms.Label
        Me.ColorSlot15 = New System.Windows.Forms.Label
        Me.CurrentColor = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.NameGuild = New System.Windows.Forms.Label
        Me.GuildMaster = New System.Windows.Forms.Label
        Me.Aplicar = New System.Windows.Forms.Button
        Me.Reload = New System.Windows.Forms.Button
        Me.Buscar = New System.Windows.Forms.Button
        Me.BorrarDatos = New System.Windows.Forms.Button
        Me.Cerrar = New System.Windows.Forms.Button
        Me.Minimizar = New System.Windows.Forms.Button
        Me.Titulo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Personajes
        '
        Me.Personajes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Personajes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Personajes.Location = New System.Drawing.Point(187, 50)
        Me.Personajes.Name = "Personajes"
        Me.Personajes.Size = New System.Drawing.Size(179, 21)
        Me.Personajes.TabIndex = 445
        Me.Personajes.Text = " >> Seleccione Personaje << "
        '
        'Guilds
        '
        Me.Guilds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guilds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Guilds.Location = New System.Drawing.Point(9, 50)
        Me.Guilds.Name = "Guilds"
        Me.Guilds.Size = New System.Drawing.Size(179, 21)
        Me.Guilds.TabIndex = 444
        Me.Guilds.Text = " >> Seleccione Guild << "
        '
        'PersonajeSearch
        '
        Me.PersonajeSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PersonajeSearch.Location = New System.Drawing.Point(253, 30)
        Me.PersonajeSearch.MaxLength = 32
        Me.PersonajeSearch.Name = "PersonajeSearch"
        Me.PersonajeSearch.Size = New System.Drawing.Size(113, 20)
        Me.PersonajeSearch.TabIndex = 447
        Me.PersonajeSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GuildSearch
        '
        Me.GuildSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuildSearch.Location = New System.Drawing.Point(9, 30)
        Me.GuildSearch.MaxLength = 32
        Me.GuildSearch.Name = "GuildSearch"
        Me.GuildSearch.Size = New System.Drawing.Size(104, 20)
        Me.GuildSearch.TabIndex = 446
        Me.GuildSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GuildsL
        '
        Me.GuildsL.BackColor = System.Drawing.Color.Transparent
        Me.GuildsL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuildsL.ForeColor = System.Drawing.Color.DimGray
        Me.GuildsL.Location = New System.Drawing.Point(115, 33)
        Me.GuildsL.Name = "GuildsL"
        Me.GuildsL.Size = New System.Drawing.Size(50, 14)
        Me.GuildsL.TabIndex = 449
        Me.GuildsL.Text = "Guild"
        Me.GuildsL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chart
        '
        Me.Chart.BackColor = System.Drawing.Color.Transparent
        Me.Chart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart.ForeColor = System.Drawing.Color.DimGray
        Me.Chart.Location = New System.Drawing.Point(194, 33)
        Me.Chart.Name = "Chart"
        Me.Chart.Size = New System.Drawing.Size(64, 14)
        Me.Chart.TabIndex = 450
        Me.Chart.Text = "Master"
        Me.Chart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CreateGuild
        '
        Me.CreateGuild.BackColor = System.Drawing.Color.Transparent
        Me.CreateGuild.BackgroundImage = ButtonImages.CGuild()
        Me.CreateGuild.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CreateGuild.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateGuild.Enabled = False
        Me.CreateGuild.FlatAppearance.BorderSize = 0
        Me.CreateGuild.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CreateGuild.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CreateGuild.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CreateGuild.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateGuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateGuild.ForeColor = System.Drawing.Color.Transparent
        Me.CreateGuild.Location = New System.Drawing.Point(316, 368)
        Me.CreateGuild.Name = "CreateGuild"
        Me.CreateGuild.Size = New System.Drawing.Size(52, 28)
        Me.CreateGuild.TabIndex = 501
        Me.CreateGuild.TabStop = False
        Me.CreateGuild.UseVisualStyleBackColor = False
        '
        'BorrarGuild
        '
        Me.BorrarGuild.BackColor = System.Drawing.Color.Transparent
        Me.BorrarGuild.BackgroundImage = ButtonImages.BGuild()
        Me.BorrarGuild.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BorrarGuild.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorrarGuild.Enabled = False
        Me.BorrarGuild.FlatAppearance.BorderSize = 0
        Me.BorrarGuild.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BorrarGuild.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BorrarGuild.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BorrarGuild.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorrarGuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarGuild.ForeColor = System.Drawing.Color.Transparent
        Me.BorrarGuild.Location = New System.Drawing.Point(7, 284)
        Me.BorrarGuild.Name = "BorrarGuild"
        Me.BorrarGuild.Size = New System.Drawing.Size(52, 28)
        Me.BorrarGuild.TabIndex = 500
        Me.BorrarGuild.TabStop = False
        Me.BorrarGuild.UseVisualStyleBackColor = False
        '
        'MK1
        '
        Me.MK1.BackColor = System.Drawing.Color.Transparent
        Me.MK1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK1.Location = New System.Drawing.Point(300, 96)
        Me.MK1.Margin = New System.Windows.Forms.Padding(0)
        Me.MK1.Name = "MK1"
        Me.MK1.Size = New System.Drawing.Size(9, 9)
        Me.MK1.TabIndex = 509
        Me.MK1.Tag = "0"
        '
        'MK2
        '
        Me.MK2.BackColor = System.Drawing.Color.Transparent
        Me.MK2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK2.Location = New System.Drawing.Point(308, 96)
        Me.MK2.Margin = New System.Windows.Forms.Padding(0)
        Me.MK2.Name = "MK2"
        Me.MK2.Size = New System.Drawing.Size(9, 9)
        Me.MK2.TabIndex = 510
        Me.MK2.Tag = "0"
        '
        'MK3
        '
        Me.MK3.BackColor = System.Drawing.Color.Transparent
        Me.MK3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK3.Location = New System.Drawing.Point(316, 96)
        Me.MK3.Margin = New System.Windows.Forms.Padding(0)
        Me.MK3.Name = "MK3"
        Me.MK3.Size = New System.Drawing.Size(9, 9)
        Me.MK3.TabIndex = 511
        Me.MK3.Tag = "0"
        '
        'MK4
        '
        Me.MK4.BackColor = System.Drawing.Color.Transparent
        Me.MK4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK4.Location = New System.Drawing.Point(324, 96)
        Me.MK4.Margin = New System.Windows.Forms.Padding(0)
        Me.MK4.Name = "MK4"
        Me.MK4.Size = New System.Drawing.Size(9, 9)
        Me.MK4.TabIndex = 512
        Me.MK4.Tag = "0"
        '
        'GuildLabel5
        '
        Me.GuildLabel5.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel5.Location = New System.Drawing.Point(332, 96)
        Me.GuildLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel5.Name = "MK5"
        Me.GuildLabel5.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel5.TabIndex = 513
        Me.GuildLabel5.Tag = "0"
        '
        'GuildLabel6
        '
        Me.GuildLabel6.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel6.Location = New System.Drawing.Point(340, 96)
        Me.GuildLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel6.Name = "MK6"
        Me.GuildLabel6.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel6.TabIndex = 514
        Me.GuildLabel6.Tag = "0"
        '
        'GuildLabel7
        '
        Me.GuildLabel7.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel7.Location = New System.Drawing.Point(348, 96)
        Me.GuildLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel7.Name = "MK7"
        Me.GuildLabel7.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel7.TabIndex = 515
        Me.GuildLabel7.Tag = "0"
        '
        'GuildLabel15
        '
        Me.GuildLabel15.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel15.Location = New System.Drawing.Point(348, 104)
        Me.GuildLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel15.Name = "MK15"
        Me.GuildLabel15.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel15.TabIndex = 522
        Me.GuildLabel15.Tag = "0"
        '
        'GuildLabel14
        '
        Me.GuildLabel14.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel14.Location = New System.Drawing.Point(340, 104)
        Me.GuildLabel14.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel14.Name = "MK14"
        Me.GuildLabel14.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel14.TabIndex = 521
        Me.GuildLabel14.Tag = "0"
        '
        'GuildLabel13
        '
        Me.GuildLabel13.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel13.Location = New System.Drawing.Point(332, 104)
        Me.GuildLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel13.Name = "MK13"
        Me.GuildLabel13.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel13.TabIndex = 520
        Me.GuildLabel13.Tag = "0"
        '
        'GuildLabel12
        '
        Me.GuildLabel12.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel12.Location = New System.Drawing.Point(324, 104)
        Me.GuildLabel12.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel12.Name = "MK12"
        Me.GuildLabel12.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel12.TabIndex = 519
        Me.GuildLabel12.Tag = "0"
        '
        'GuildLabel11
        '
        Me.GuildLabel11.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel11.Location = New System.Drawing.Point(316, 104)
        Me.GuildLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel11.Name = "MK11"
        Me.GuildLabel11.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel11.TabIndex = 518
        Me.GuildLabel11.Tag = "0"
        '
        'GuildLabel10
        '
        Me.GuildLabel10.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel10.Location = New System.Drawing.Point(308, 104)
        Me.GuildLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel10.Name = "MK10"
        Me.GuildLabel10.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel10.TabIndex = 517
        Me.GuildLabel10.Tag = "0"
        '
        'GuildLabel9
        '
        Me.GuildLabel9.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel9.Location = New System.Drawing.Point(300, 104)
        Me.GuildLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel9.Name = "MK9"
        Me.GuildLabel9.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel9.TabIndex = 516
        Me.GuildLabel9.Tag = "0"
        '
        'GuildLabel23
        '
        Me.GuildLabel23.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel23.Location = New System.Drawing.Point(348, 112)
        Me.GuildLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel23.Name = "MK23"
        Me.GuildLabel23.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel23.TabIndex = 529
        Me.GuildLabel23.Tag = "0"
        '
        'GuildLabel22
        '
        Me.GuildLabel22.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel22.Location = New System.Drawing.Point(340, 112)
        Me.GuildLabel22.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel22.Name = "MK22"
        Me.GuildLabel22.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel22.TabIndex = 528
        Me.GuildLabel22.Tag = "0"
        '
        'GuildLabel21
        '
        Me.GuildLabel21.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel21.Location = New System.Drawing.Point(332, 112)
        Me.GuildLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel21.Name = "MK21"
        Me.GuildLabel21.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel21.TabIndex = 527
        Me.GuildLabel21.Tag = "0"
        '
        'GuildLabel20
        '
        Me.GuildLabel20.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel20.Location = New System.Drawing.Point(324, 112)
        Me.GuildLabel20.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel20.Name = "MK20"
        Me.GuildLabel20.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel20.TabIndex = 526
        Me.GuildLabel20.Tag = "0"
        '
        'GuildLabel19
        '
        Me.GuildLabel19.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel19.Location = New System.Drawing.Point(316, 112)
        Me.GuildLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel19.Name = "MK19"
        Me.GuildLabel19.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel19.TabIndex = 525
        Me.GuildLabel19.Tag = "0"
        '
        'GuildLabel18
        '
        Me.GuildLabel18.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel18.Location = New System.Drawing.Point(308, 112)
        Me.GuildLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel18.Name = "MK18"
        Me.GuildLabel18.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel18.TabIndex = 524
        Me.GuildLabel18.Tag = "0"
        '
        'GuildLabel17
        '
        Me.GuildLabel17.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel17.Location = New System.Drawing.Point(300, 112)
        Me.GuildLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel17.Name = "MK17"
        Me.GuildLabel17.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel17.TabIndex = 523
        Me.GuildLabel17.Tag = "0"
        '
        'GuildLabel31
        '
        Me.GuildLabel31.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel31.Location = New System.Drawing.Point(348, 120)
        Me.GuildLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel31.Name = "MK31"
        Me.GuildLabel31.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel31.TabIndex = 536
        Me.GuildLabel31.Tag = "0"
        '
        'GuildLabel30
        '
        Me.GuildLabel30.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel30.Location = New System.Drawing.Point(340, 120)
        Me.GuildLabel30.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel30.Name = "MK30"
        Me.GuildLabel30.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel30.TabIndex = 535
        Me.GuildLabel30.Tag = "0"
        '
        'GuildLabel29
        '
        Me.GuildLabel29.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel29.Location = New System.Drawing.Point(332, 120)
        Me.GuildLabel29.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel29.Name = "MK29"
        Me.GuildLabel29.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel29.TabIndex = 534
        Me.GuildLabel29.Tag = "0"
        '
        'GuildLabel28
        '
        Me.GuildLabel28.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel28.Location = New System.Drawing.Point(324, 120)
        Me.GuildLabel28.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel28.Name = "MK28"
        Me.GuildLabel28.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel28.TabIndex = 533
        Me.GuildLabel28.Tag = "0"
        '
        'GuildLabel27
        '
        Me.GuildLabel27.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel27.Location = New System.Drawing.Point(316, 120)
        Me.GuildLabel27.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel27.Name = "MK27"
        Me.GuildLabel27.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel27.TabIndex = 532
        Me.GuildLabel27.Tag = "0"
        '
        'GuildLabel26
        '
        Me.GuildLabel26.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel26.Location = New System.Drawing.Point(308, 120)
        Me.GuildLabel26.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel26.Name = "MK26"
        Me.GuildLabel26.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel26.TabIndex = 531
        Me.GuildLabel26.Tag = "0"
        '
        'GuildLabel25
        '
        Me.GuildLabel25.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel25.Location = New System.Drawing.Point(300, 120)
        Me.GuildLabel25.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel25.Name = "MK25"
        Me.GuildLabel25.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel25.TabIndex = 530
        Me.GuildLabel25.Tag = "0"
        '
        'GuildLabel39
        '
        Me.GuildLabel39.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel39.Location = New System.Drawing.Point(348, 128)
        Me.GuildLabel39.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel39.Name = "MK39"
        Me.GuildLabel39.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel39.TabIndex = 543
        Me.GuildLabel39.Tag = "0"
        '
        'GuildLabel38
        '
        Me.GuildLabel38.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel38.Location = New System.Drawing.Point(340, 128)
        Me.GuildLabel38.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel38.Name = "MK38"
        Me.GuildLabel38.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel38.TabIndex = 542
        Me.GuildLabel38.Tag = "0"
        '
        'GuildLabel37
        '
        Me.GuildLabel37.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel37.Location = New System.Drawing.Point(332, 128)
        Me.GuildLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel37.Name = "MK37"
        Me.GuildLabel37.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel37.TabIndex = 541
        Me.GuildLabel37.Tag = "0"
        '
        'GuildLabel36
        '
        Me.GuildLabel36.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel36.Location = New System.Drawing.Point(324, 128)
        Me.GuildLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel36.Name = "MK36"
        Me.GuildLabel36.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel36.TabIndex = 540
        Me.GuildLabel36.Tag = "0"
        '
        'GuildLabel35
        '
        Me.GuildLabel35.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel35.Location = New System.Drawing.Point(316, 128)
        Me.GuildLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel35.Name = "MK35"
        Me.GuildLabel35.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel35.TabIndex = 539
        Me.GuildLabel35.Tag = "0"
        '
        'GuildLabel34
        '
        Me.GuildLabel34.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel34.Location = New System.Drawing.Point(308, 128)
        Me.GuildLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel34.Name = "MK34"
        Me.GuildLabel34.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel34.TabIndex = 538
        Me.GuildLabel34.Tag = "0"
        '
        'GuildLabel33
        '
        Me.GuildLabel33.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel33.Location = New System.Drawing.Point(300, 128)
        Me.GuildLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel33.Name = "MK33"
        Me.GuildLabel33.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel33.TabIndex = 537
        Me.GuildLabel33.Tag = "0"
        '
        'GuildLabel47
        '
        Me.GuildLabel47.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel47.Location = New System.Drawing.Point(348, 136)
        Me.GuildLabel47.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel47.Name = "MK47"
        Me.GuildLabel47.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel47.TabIndex = 550
        Me.GuildLabel47.Tag = "0"
        '
        'GuildLabel46
        '
        Me.GuildLabel46.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel46.Location = New System.Drawing.Point(340, 136)
        Me.GuildLabel46.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel46.Name = "MK46"
        Me.GuildLabel46.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel46.TabIndex = 549
        Me.GuildLabel46.Tag = "0"
        '
        'GuildLabel45
        '
        Me.GuildLabel45.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel45.Location = New System.Drawing.Point(332, 136)
        Me.GuildLabel45.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel45.Name = "MK45"
        Me.GuildLabel45.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel45.TabIndex = 548
        Me.GuildLabel45.Tag = "0"
        '
        'GuildLabel44
        '
        Me.GuildLabel44.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel44.Location = New System.Drawing.Point(324, 136)
        Me.GuildLabel44.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel44.Name = "MK44"
        Me.GuildLabel44.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel44.TabIndex = 547
        Me.GuildLabel44.Tag = "0"
        '
        'GuildLabel43
        '
        Me.GuildLabel43.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel43.Location = New System.Drawing.Point(316, 136)
        Me.GuildLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel43.Name = "MK43"
        Me.GuildLabel43.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel43.TabIndex = 546
        Me.GuildLabel43.Tag = "0"
        '
        'GuildLabel42
        '
        Me.GuildLabel42.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel42.Location = New System.Drawing.Point(308, 136)
        Me.GuildLabel42.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel42.Name = "MK42"
        Me.GuildLabel42.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel42.TabIndex = 545
        Me.GuildLabel42.Tag = "0"
        '
        'GuildLabel41
        '
        Me.GuildLabel41.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel41.Location = New System.Drawing.Point(300, 136)
        Me.GuildLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel41.Name = "MK41"
        Me.GuildLabel41.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel41.TabIndex = 544
        Me.GuildLabel41.Tag = "0"
        '
        'GuildLabel55
        '
        Me.GuildLabel55.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel55.Location = New System.Drawing.Point(348, 144)
        Me.GuildLabel55.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel55.Name = "MK55"
        Me.GuildLabel55.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel55.TabIndex = 557
        Me.GuildLabel55.Tag = "0"
        '
        'GuildLabel54
        '
        Me.GuildLabel54.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel54.Location = New System.Drawing.Point(340, 144)
        Me.GuildLabel54.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel54.Name = "MK54"
        Me.GuildLabel54.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel54.TabIndex = 556
        Me.GuildLabel54.Tag = "0"
        '
        'GuildLabel53
        '
        Me.GuildLabel53.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel53.Location = New System.Drawing.Point(332, 144)
        Me.GuildLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel53.Name = "MK53"
        Me.GuildLabel53.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel53.TabIndex = 555
        Me.GuildLabel53.Tag = "0"
        '
        'GuildLabel52
        '
        Me.GuildLabel52.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel52.Location = New System.Drawing.Point(324, 144)
        Me.GuildLabel52.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel52.Name = "MK52"
        Me.GuildLabel52.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel52.TabIndex = 554
        Me.GuildLabel52.Tag = "0"
        '
        'GuildLabel51
        '
        Me.GuildLabel51.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel51.Location = New System.Drawing.Point(316, 144)
        Me.GuildLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel51.Name = "MK51"
        Me.GuildLabel51.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel51.TabIndex = 553
        Me.GuildLabel51.Tag = "0"
        '
        'GuildLabel50
        '
        Me.GuildLabel50.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel50.Location = New System.Drawing.Point(308, 144)
        Me.GuildLabel50.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel50.Name = "MK50"
        Me.GuildLabel50.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel50.TabIndex = 552
        Me.GuildLabel50.Tag = "0"
        '
        'GuildLabel49
        '
        Me.GuildLabel49.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel49.Location = New System.Drawing.Point(300, 144)
        Me.GuildLabel49.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel49.Name = "MK49"
        Me.GuildLabel49.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel49.TabIndex = 551
        Me.GuildLabel49.Tag = "0"
        '
        'GuildLabel63
        '
        Me.GuildLabel63.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel63.Location = New System.Drawing.Point(348, 152)
        Me.GuildLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel63.Name = "MK63"
        Me.GuildLabel63.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel63.TabIndex = 564
        Me.GuildLabel63.Tag = "0"
        '
        'GuildLabel62
        '
        Me.GuildLabel62.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel62.Location = New System.Drawing.Point(340, 152)
        Me.GuildLabel62.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel62.Name = "MK62"
        Me.GuildLabel62.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel62.TabIndex = 563
        Me.GuildLabel62.Tag = "0"
        '
        'GuildLabel61
        '
        Me.GuildLabel61.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel61.Location = New System.Drawing.Point(332, 152)
        Me.GuildLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel61.Name = "MK61"
        Me.GuildLabel61.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel61.TabIndex = 562
        Me.GuildLabel61.Tag = "0"
        '
        'GuildLabel60
        '
        Me.GuildLabel60.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel60.Location = New System.Drawing.Point(324, 152)
        Me.GuildLabel60.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel60.Name = "MK60"
        Me.GuildLabel60.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel60.TabIndex = 561
        Me.GuildLabel60.Tag = "0"
        '
        'GuildLabel59
        '
        Me.GuildLabel59.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel59.Location = New System.Drawing.Point(316, 152)
        Me.GuildLabel59.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel59.Name = "MK59"
        Me.GuildLabel59.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel59.TabIndex = 560
        Me.GuildLabel59.Tag = "0"
        '
        'GuildLabel58
        '
        Me.GuildLabel58.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel58.Location = New System.Drawing.Point(308, 152)
        Me.GuildLabel58.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel58.Name = "MK58"
        Me.GuildLabel58.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel58.TabIndex = 559
        Me.GuildLabel58.Tag = "0"
        '
        'GuildLabel57
        '
        Me.GuildLabel57.BackColor = System.Drawing.Color.Transparent
        Me.GuildLabel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GuildLabel57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildLabel57.Location = New System.Drawing.Point(300, 152)
        Me.GuildLabel57.Margin = New System.Windows.Forms.Padding(0)
        Me.GuildLabel57.Name = "MK57"
        Me.GuildLabel57.Size = New System.Drawing.Size(9, 9)
        Me.GuildLabel57.TabIndex = 558
        Me.GuildLabel57.Tag = "0"
        '
        'MK64
        '
        Me.MK64.BackColor = System.Drawing.Color.Transparent
        Me.MK64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK64.Location = New System.Drawing.Point(356, 152)
        Me.MK64.Margin = New System.Windows.Forms.Padding(0)
        Me.MK64.Name = "MK64"
        Me.MK64.Size = New System.Drawing.Size(9, 9)
        Me.MK64.TabIndex = 572
        Me.MK64.Tag = "0"
        '
        'MK56
        '
        Me.MK56.BackColor = System.Drawing.Color.Transparent
        Me.MK56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK56.Location = New System.Drawing.Point(356, 144)
        Me.MK56.Margin = New System.Windows.Forms.Padding(0)
        Me.MK56.Name = "MK56"
        Me.MK56.Size = New System.Drawing.Size(9, 9)
        Me.MK56.TabIndex = 571
        Me.MK56.Tag = "0"
        '
        'MK48
        '
        Me.MK48.BackColor = System.Drawing.Color.Transparent
        Me.MK48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK48.Location = New System.Drawing.Point(356, 136)
        Me.MK48.Margin = New System.Windows.Forms.Padding(0)
        Me.MK48.Name = "MK48"
        Me.MK48.Size = New System.Drawing.Size(9, 9)
        Me.MK48.TabIndex = 570
        Me.MK48.Tag = "0"
        '
        'MK40
        '
        Me.MK40.BackColor = System.Drawing.Color.Transparent
        Me.MK40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK40.Location = New System.Drawing.Point(356, 128)
        Me.MK40.Margin = New System.Windows.Forms.Padding(0)
        Me.MK40.Name = "MK40"
        Me.MK40.Size = New System.Drawing.Size(9, 9)
        Me.MK40.TabIndex = 569
        Me.MK40.Tag = "0"
        '
        'MK32
        '
        Me.MK32.BackColor = System.Drawing.Color.Transparent
        Me.MK32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK32.Location = New System.Drawing.Point(356, 120)
        Me.MK32.Margin = New System.Windows.Forms.Padding(0)
        Me.MK32.Name = "MK32"
        Me.MK32.Size = New System.Drawing.Size(9, 9)
        Me.MK32.TabIndex = 568
        Me.MK32.Tag = "0"
        '
        'MK24
        '
        Me.MK24.BackColor = System.Drawing.Color.Transparent
        Me.MK24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK24.Location = New System.Drawing.Point(356, 112)
        Me.MK24.Margin = New System.Windows.Forms.Padding(0)
        Me.MK24.Name = "MK24"
        Me.MK24.Size = New System.Drawing.Size(9, 9)
        Me.MK24.TabIndex = 567
        Me.MK24.Tag = "0"
        '
        'MK16
        '
        Me.MK16.BackColor = System.Drawing.Color.Transparent
        Me.MK16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK16.Location = New System.Drawing.Point(356, 104)
        Me.MK16.Margin = New System.Windows.Forms.Padding(0)
        Me.MK16.Name = "MK16"
        Me.MK16.Size = New System.Drawing.Size(9, 9)
        Me.MK16.TabIndex = 566
        Me.MK16.Tag = "0"
        '
        'MK8
        '
        Me.MK8.BackColor = System.Drawing.Color.Transparent
        Me.MK8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK8.Location = New System.Drawing.Point(356, 96)
        Me.MK8.Margin = New System.Windows.Forms.Padding(0)
        Me.MK8.Name = "MK8"
        Me.MK8.Size = New System.Drawing.Size(9, 9)
        Me.MK8.TabIndex = 565
        Me.MK8.Tag = "0"
        '
        'Integrantes
        '
        Me.Integrantes.BackColor = System.Drawing.SystemColors.Window
        Me.Integrantes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Integrantes.Enabled = False
        Me.Integrantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Integrantes.Location = New System.Drawing.Point(10, 136)
        Me.Integrantes.Name = "Integrantes"
        Me.Integrantes.Size = New System.Drawing.Size(94, 147)
        Me.Integrantes.TabIndex = 573
        Me.Integrantes.TabStop = False
        '
        'Puntos
        '
        Me.Puntos.Enabled = False
        Me.Puntos.Location = New System.Drawing.Point(106, 154)
        Me.Puntos.Name = "Puntos"
        Me.Puntos.Size = New System.Drawing.Size(64, 20)
        Me.Puntos.TabIndex = 575
        '
        'GuildName
        '
        Me.GuildName.Location = New System.Drawing.Point(10, 375)
        Me.GuildName.Name = "GuildName"
        Me.GuildName.Size = New System.Drawing.Size(142, 20)
        Me.GuildName.TabIndex = 576
        '
        'Tipo
        '
        Me.Tipo.Enabled = False
        Me.Tipo.Location = New System.Drawing.Point(106, 195)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(64, 20)
        Me.Tipo.TabIndex = 577
        Me.Tipo.Visible = False
        '
        'Noticia
        '
        Me.Noticia.Enabled = False
        Me.Noticia.Location = New System.Drawing.Point(10, 116)
        Me.Noticia.MaxLength = 60
        Me.Noticia.Name = "Noticia"
        Me.Noticia.Size = New System.Drawing.Size(282, 20)
        Me.Noticia.TabIndex = 582
        '
        'GL1
        '
        Me.GL1.AutoSize = True
        Me.GL1.BackColor = System.Drawing.Color.Transparent
        Me.GL1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GL1.Enabled = False
        Me.GL1.ForeColor = System.Drawing.Color.DarkOrange
        Me.GL1.Location = New System.Drawing.Point(106, 220)
        Me.GL1.Name = "GL1"
        Me.GL1.Size = New System.Drawing.Size(96, 17)
        Me.GL1.TabIndex = 583
        Me.GL1.TabStop = True
        Me.GL1.Text = "Guild Master"
        Me.GL1.UseVisualStyleBackColor = False
        '
        'GL4
        '
        Me.GL4.AutoSize = True
        Me.GL4.BackColor = System.Drawing.Color.Transparent
        Me.GL4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GL4.Enabled = False
        Me.GL4.ForeColor = System.Drawing.Color.DarkOrange
        Me.GL4.Location = New System.Drawing.Point(106, 268)
        Me.GL4.Name = "GL4"
        Me.GL4.Size = New System.Drawing.Size(69, 17)
        Me.GL4.TabIndex = 584
        Me.GL4.TabStop = True
        Me.GL4.Text = "Member"
        Me.GL4.UseVisualStyleBackColor = False
        '
        'GL3
        '
        Me.GL3.AutoSize = True
        Me.GL3.BackColor = System.Drawing.Color.Transparent
        Me.GL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GL3.Enabled = False
        Me.GL3.ForeColor = System.Drawing.Color.DarkOrange
        Me.GL3.Location = New System.Drawing.Point(106, 252)
        Me.GL3.Name = "GL3"
        Me.GL3.Size = New System.Drawing.Size(100, 17)
        Me.GL3.TabIndex = 585
        Me.GL3.TabStop = True
        Me.GL3.Text = "Battle Master"
        Me.GL3.UseVisualStyleBackColor = False
        '
        'GL2
        '
        Me.GL2.AutoSize = True
        Me.GL2.BackColor = System.Drawing.Color.Transparent
        Me.GL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GL2.Enabled = False
        Me.GL2.ForeColor = System.Drawing.Color.DarkOrange
        Me.GL2.Location = New System.Drawing.Point(106, 236)
        Me.GL2.Name = "GL2"
        Me.GL2.Size = New System.Drawing.Size(76, 17)
        Me.GL2.TabIndex = 586
        Me.GL2.TabStop = True
        Me.GL2.Text = "Assistant"
        Me.GL2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1.Location = New System.Drawing.Point(120, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 587
        Me.Label1.Text = "Score"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label2.Location = New System.Drawing.Point(105, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 588
        Me.Label2.Text = "Guild Type"
        Me.Label2.Visible = False
        '
        'CL1
        '
        Me.CL1.BackColor = System.Drawing.Color.Transparent
        Me.CL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL1.Location = New System.Drawing.Point(245, 331)
        Me.CL1.Margin = New System.Windows.Forms.Padding(0)
        Me.CL1.Name = "CL1"
        Me.CL1.Size = New System.Drawing.Size(9, 9)
        Me.CL1.TabIndex = 589
        Me.CL1.Tag = "0"
        '
        'CL64
        '
        Me.CL64.BackColor = System.Drawing.Color.Transparent
        Me.CL64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL64.Location = New System.Drawing.Point(301, 387)
        Me.CL64.Margin = New System.Windows.Forms.Padding(0)
        Me.CL64.Name = "CL64"
        Me.CL64.Size = New System.Drawing.Size(9, 9)
        Me.CL64.TabIndex = 652
        Me.CL64.Tag = "0"
        '
        'CL2
        '
        Me.CL2.BackColor = System.Drawing.Color.Transparent
        Me.CL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL2.Location = New System.Drawing.Point(253, 331)
        Me.CL2.Margin = New System.Windows.Forms.Padding(0)
        Me.CL2.Name = "CL2"
        Me.CL2.Size = New System.Drawing.Size(9, 9)
        Me.CL2.TabIndex = 590
        Me.CL2.Tag = "0"
        '
        'CL56
        '
        Me.CL56.BackColor = System.Drawing.Color.Transparent
        Me.CL56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL56.Location = New System.Drawing.Point(301, 379)
        Me.CL56.Margin = New System.Windows.Forms.Padding(0)
        Me.CL56.Name = "CL56"
        Me.CL56.Size = New System.Drawing.Size(9, 9)
        Me.CL56.TabIndex = 651
        Me.CL56.Tag = "0"
        '
        'CL3
        '
        Me.CL3.BackColor = System.Drawing.Color.Transparent
        Me.CL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL3.Location = New System.Drawing.Point(261, 331)
        Me.CL3.Margin = New System.Windows.Forms.Padding(0)
        Me.CL3.Name = "CL3"
        Me.CL3.Size = New System.Drawing.Size(9, 9)
        Me.CL3.TabIndex = 591
        Me.CL3.Tag = "0"
        '
        'CL48
        '
        Me.CL48.BackColor = System.Drawing.Color.Transparent
        Me.CL48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL48.Location = New System.Drawing.Point(301, 371)
        Me.CL48.Margin = New System.Windows.Forms.Padding(0)
        Me.CL48.Name = "CL48"
        Me.CL48.Size = New System.Drawing.Size(9, 9)
        Me.CL48.TabIndex = 650
        Me.CL48.Tag = "0"
        '
        'CL4
        '
        Me.CL4.BackColor = System.Drawing.Color.Transparent
        Me.CL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL4.Location = New System.Drawing.Point(269, 331)
        Me.CL4.Margin = New System.Windows.Forms.Padding(0)
        Me.CL4.Name = "CL4"
        Me.CL4.Size = New System.Drawing.Size(9, 9)
        Me.CL4.TabIndex = 592
        Me.CL4.Tag = "0"
        '
        'CL40
        '
        Me.CL40.BackColor = System.Drawing.Color.Transparent
        Me.CL40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL40.Location = New System.Drawing.Point(301, 363)
        Me.CL40.Margin = New System.Windows.Forms.Padding(0)
        Me.CL40.Name = "CL40"
        Me.CL40.Size = New System.Drawing.Size(9, 9)
        Me.CL40.TabIndex = 649
        Me.CL40.Tag = "0"
        '
        'CL5
        '
        Me.CL5.BackColor = System.Drawing.Color.Transparent
        Me.CL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL5.Location = New System.Drawing.Point(277, 331)
        Me.CL5.Margin = New System.Windows.Forms.Padding(0)
        Me.CL5.Name = "CL5"
        Me.CL5.Size = New System.Drawing.Size(9, 9)
        Me.CL5.TabIndex = 593
        Me.CL5.Tag = "0"
        '
        'CL32
        '
        Me.CL32.BackColor = System.Drawing.Color.Transparent
        Me.CL32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL32.Location = New System.Drawing.Point(301, 355)
        Me.CL32.Margin = New System.Windows.Forms.Padding(0)
        Me.CL32.Name = "CL32"
        Me.CL32.Size = New System.Drawing.Size(9, 9)
        Me.CL32.TabIndex = 648
        Me.CL32.Tag = "0"
        '
        'CL6
        '
        Me.CL6.BackColor = System.Drawing.Color.Transparent
        Me.CL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL6.Location = New System.Drawing.Point(285, 331)
        Me.CL6.Margin = New System.Windows.Forms.Padding(0)
        Me.CL6.Name = "CL6"
        Me.CL6.Size = New System.Drawing.Size(9, 9)
        Me.CL6.TabIndex = 594
        Me.CL6.Tag = "0"
        '
        'CL24
        '
        Me.CL24.BackColor = System.Drawing.Color.Transparent
        Me.CL24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL24.Location = New System.Drawing.Point(301, 347)
        Me.CL24.Margin = New System.Windows.Forms.Padding(0)
        Me.CL24.Name = "CL24"
        Me.CL24.Size = New System.Drawing.Size(9, 9)
        Me.CL24.TabIndex = 647
        Me.CL24.Tag = "0"
        '
        'CL7
        '
        Me.CL7.BackColor = System.Drawing.Color.Transparent
        Me.CL7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL7.Location = New System.Drawing.Point(293, 331)
        Me.CL7.Margin = New System.Windows.Forms.Padding(0)
        Me.CL7.Name = "CL7"
        Me.CL7.Size = New System.Drawing.Size(9, 9)
        Me.CL7.TabIndex = 595
        Me.CL7.Tag = "0"
        '
        'CL16
        '
        Me.CL16.BackColor = System.Drawing.Color.Transparent
        Me.CL16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL16.Location = New System.Drawing.Point(301, 339)
        Me.CL16.Margin = New System.Windows.Forms.Padding(0)
        Me.CL16.Name = "CL16"
        Me.CL16.Size = New System.Drawing.Size(9, 9)
        Me.CL16.TabIndex = 646
        Me.CL16.Tag = "0"
        '
        'CL9
        '
        Me.CL9.BackColor = System.Drawing.Color.Transparent
        Me.CL9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL9.Location = New System.Drawing.Point(245, 339)
        Me.CL9.Margin = New System.Windows.Forms.Padding(0)
        Me.CL9.Name = "CL9"
        Me.CL9.Size = New System.Drawing.Size(9, 9)
        Me.CL9.TabIndex = 596
        Me.CL9.Tag = "0"
        '
        'CL8
        '
        Me.CL8.BackColor = System.Drawing.Color.Transparent
        Me.CL8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL8.Location = New System.Drawing.Point(301, 331)
        Me.CL8.Margin = New System.Windows.Forms.Padding(0)
        Me.CL8.Name = "CL8"
        Me.CL8.Size = New System.Drawing.Size(9, 9)
        Me.CL8.TabIndex = 645
        Me.CL8.Tag = "0"
        '
        'CL10
        '
        Me.CL10.BackColor = System.Drawing.Color.Transparent
        Me.CL10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL10.Location = New System.Drawing.Point(253, 339)
        Me.CL10.Margin = New System.Windows.Forms.Padding(0)
        Me.CL10.Name = "CL10"
        Me.CL10.Size = New System.Drawing.Size(9, 9)
        Me.CL10.TabIndex = 597
        Me.CL10.Tag = "0"
        '
        'CL63
        '
        Me.CL63.BackColor = System.Drawing.Color.Transparent
        Me.CL63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL63.Location = New System.Drawing.Point(293, 387)
        Me.CL63.Margin = New System.Windows.Forms.Padding(0)
        Me.CL63.Name = "CL63"
        Me.CL63.Size = New System.Drawing.Size(9, 9)
        Me.CL63.TabIndex = 644
        Me.CL63.Tag = "0"
        '
        'CL11
        '
        Me.CL11.BackColor = System.Drawing.Color.Transparent
        Me.CL11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL11.Location = New System.Drawing.Point(261, 339)
        Me.CL11.Margin = New System.Windows.Forms.Padding(0)
        Me.CL11.Name = "CL11"
        Me.CL11.Size = New System.Drawing.Size(9, 9)
        Me.CL11.TabIndex = 598
        Me.CL11.Tag = "0"
        '
        'CL37
        '
        Me.CL37.BackColor = System.Drawing.Color.Transparent
        Me.CL37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL37.Location = New System.Drawing.Point(277, 363)
        Me.CL37.Margin = New System.Windows.Forms.Padding(0)
        Me.CL37.Name = "CL37"
        Me.CL37.Size = New System.Drawing.Size(9, 9)
        Me.CL37.TabIndex = 621
        Me.CL37.Tag = "0"
        '
        'CL62
        '
        Me.CL62.BackColor = System.Drawing.Color.Transparent
        Me.CL62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL62.Location = New System.Drawing.Point(285, 387)
        Me.CL62.Margin = New System.Windows.Forms.Padding(0)
        Me.CL62.Name = "CL62"
        Me.CL62.Size = New System.Drawing.Size(9, 9)
        Me.CL62.TabIndex = 643
        Me.CL62.Tag = "0"
        '
        'CL36
        '
        Me.CL36.BackColor = System.Drawing.Color.Transparent
        Me.CL36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL36.Location = New System.Drawing.Point(269, 363)
        Me.CL36.Margin = New System.Windows.Forms.Padding(0)
        Me.CL36.Name = "CL36"
        Me.CL36.Size = New System.Drawing.Size(9, 9)
        Me.CL36.TabIndex = 620
        Me.CL36.Tag = "0"
        '
        'CL12
        '
        Me.CL12.BackColor = System.Drawing.Color.Transparent
        Me.CL12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL12.Location = New System.Drawing.Point(269, 339)
        Me.CL12.Margin = New System.Windows.Forms.Padding(0)
        Me.CL12.Name = "CL12"
        Me.CL12.Size = New System.Drawing.Size(9, 9)
        Me.CL12.TabIndex = 599
        Me.CL12.Tag = "0"
        '
        'CL38
        '
        Me.CL38.BackColor = System.Drawing.Color.Transparent
        Me.CL38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL38.Location = New System.Drawing.Point(285, 363)
        Me.CL38.Margin = New System.Windows.Forms.Padding(0)
        Me.CL38.Name = "CL38"
        Me.CL38.Size = New System.Drawing.Size(9, 9)
        Me.CL38.TabIndex = 622
        Me.CL38.Tag = "0"
        '
        'CL61
        '
        Me.CL61.BackColor = System.Drawing.Color.Transparent
        Me.CL61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL61.Location = New System.Drawing.Point(277, 387)
        Me.CL61.Margin = New System.Windows.Forms.Padding(0)
        Me.CL61.Name = "CL61"
        Me.CL61.Size = New System.Drawing.Size(9, 9)
        Me.CL61.TabIndex = 642
        Me.CL61.Tag = "0"
        '
        'CL35
        '
        Me.CL35.BackColor = System.Drawing.Color.Transparent
        Me.CL35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL35.Location = New System.Drawing.Point(261, 363)
        Me.CL35.Margin = New System.Windows.Forms.Padding(0)
        Me.CL35.Name = "CL35"
        Me.CL35.Size = New System.Drawing.Size(9, 9)
        Me.CL35.TabIndex = 619
        Me.CL35.Tag = "0"
        '
        'CL13
        '
        Me.CL13.BackColor = System.Drawing.Color.Transparent
        Me.CL13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL13.Location = New System.Drawing.Point(277, 339)
        Me.CL13.Margin = New System.Windows.Forms.Padding(0)
        Me.CL13.Name = "CL13"
        Me.CL13.Size = New System.Drawing.Size(9, 9)
        Me.CL13.TabIndex = 600
        Me.CL13.Tag = "0"
        '
        'CL39
        '
        Me.CL39.BackColor = System.Drawing.Color.Transparent
        Me.CL39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL39.Location = New System.Drawing.Point(293, 363)
        Me.CL39.Margin = New System.Windows.Forms.Padding(0)
        Me.CL39.Name = "CL39"
        Me.CL39.Size = New System.Drawing.Size(9, 9)
        Me.CL39.TabIndex = 623
        Me.CL39.Tag = "0"
        '
        'CL60
        '
        Me.CL60.BackColor = System.Drawing.Color.Transparent
        Me.CL60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL60.Location = New System.Drawing.Point(269, 387)
        Me.CL60.Margin = New System.Windows.Forms.Padding(0)
        Me.CL60.Name = "CL60"
        Me.CL60.Size = New System.Drawing.Size(9, 9)
        Me.CL60.TabIndex = 641
        Me.CL60.Tag = "0"
        '
        'CL34
        '
        Me.CL34.BackColor = System.Drawing.Color.Transparent
        Me.CL34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL34.Location = New System.Drawing.Point(253, 363)
        Me.CL34.Margin = New System.Windows.Forms.Padding(0)
        Me.CL34.Name = "CL34"
        Me.CL34.Size = New System.Drawing.Size(9, 9)
        Me.CL34.TabIndex = 618
        Me.CL34.Tag = "0"
        '
        'CL14
        '
        Me.CL14.BackColor = System.Drawing.Color.Transparent
        Me.CL14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL14.Location = New System.Drawing.Point(285, 339)
        Me.CL14.Margin = New System.Windows.Forms.Padding(0)
        Me.CL14.Name = "CL14"
        Me.CL14.Size = New System.Drawing.Size(9, 9)
        Me.CL14.TabIndex = 601
        Me.CL14.Tag = "0"
        '
        'CL41
        '
        Me.CL41.BackColor = System.Drawing.Color.Transparent
        Me.CL41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL41.Location = New System.Drawing.Point(245, 371)
        Me.CL41.Margin = New System.Windows.Forms.Padding(0)
        Me.CL41.Name = "CL41"
        Me.CL41.Size = New System.Drawing.Size(9, 9)
        Me.CL41.TabIndex = 624
        Me.CL41.Tag = "0"
        '
        'CL59
        '
        Me.CL59.BackColor = System.Drawing.Color.Transparent
        Me.CL59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL59.Location = New System.Drawing.Point(261, 387)
        Me.CL59.Margin = New System.Windows.Forms.Padding(0)
        Me.CL59.Name = "CL59"
        Me.CL59.Size = New System.Drawing.Size(9, 9)
        Me.CL59.TabIndex = 640
        Me.CL59.Tag = "0"
        '
        'CL33
        '
        Me.CL33.BackColor = System.Drawing.Color.Transparent
        Me.CL33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL33.Location = New System.Drawing.Point(245, 363)
        Me.CL33.Margin = New System.Windows.Forms.Padding(0)
        Me.CL33.Name = "CL33"
        Me.CL33.Size = New System.Drawing.Size(9, 9)
        Me.CL33.TabIndex = 617
        Me.CL33.Tag = "0"
        '
        'PaletteSlot15
        '
        Me.PaletteSlot15.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot15.Location = New System.Drawing.Point(293, 339)
        Me.PaletteSlot15.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot15.Name = "CL15"
        Me.PaletteSlot15.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot15.TabIndex = 602
        Me.PaletteSlot15.Tag = "0"
        '
        'PaletteSlot42
        '
        Me.PaletteSlot42.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot42.Location = New System.Drawing.Point(253, 371)
        Me.PaletteSlot42.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot42.Name = "CL42"
        Me.PaletteSlot42.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot42.TabIndex = 625
        Me.PaletteSlot42.Tag = "0"
        '
        'PaletteSlot58
        '
        Me.PaletteSlot58.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot58.Location = New System.Drawing.Point(253, 387)
        Me.PaletteSlot58.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot58.Name = "CL58"
        Me.PaletteSlot58.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot58.TabIndex = 639
        Me.PaletteSlot58.Tag = "0"
        '
        'PaletteSlot31
        '
        Me.PaletteSlot31.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot31.Location = New System.Drawing.Point(293, 355)
        Me.PaletteSlot31.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot31.Name = "CL31"
        Me.PaletteSlot31.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot31.TabIndex = 616
        Me.PaletteSlot31.Tag = "0"
        '
        'PaletteSlot17
        '
        Me.PaletteSlot17.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot17.Location = New System.Drawing.Point(245, 347)
        Me.PaletteSlot17.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot17.Name = "CL17"
        Me.PaletteSlot17.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot17.TabIndex = 603
        Me.PaletteSlot17.Tag = "0"
        '
        'PaletteSlot43
        '
        Me.PaletteSlot43.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot43.Location = New System.Drawing.Point(261, 371)
        Me.PaletteSlot43.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot43.Name = "CL43"
        Me.PaletteSlot43.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot43.TabIndex = 626
        Me.PaletteSlot43.Tag = "0"
        '
        'PaletteSlot57
        '
        Me.PaletteSlot57.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot57.Location = New System.Drawing.Point(245, 387)
        Me.PaletteSlot57.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot57.Name = "CL57"
        Me.PaletteSlot57.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot57.TabIndex = 638
        Me.PaletteSlot57.Tag = "0"
        '
        'PaletteSlot30
        '
        Me.PaletteSlot30.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot30.Location = New System.Drawing.Point(285, 355)
        Me.PaletteSlot30.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot30.Name = "CL30"
        Me.PaletteSlot30.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot30.TabIndex = 615
        Me.PaletteSlot30.Tag = "0"
        '
        'PaletteSlot18
        '
        Me.PaletteSlot18.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot18.Location = New System.Drawing.Point(253, 347)
        Me.PaletteSlot18.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot18.Name = "CL18"
        Me.PaletteSlot18.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot18.TabIndex = 604
        Me.PaletteSlot18.Tag = "0"
        '
        'PaletteSlot44
        '
        Me.PaletteSlot44.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot44.Location = New System.Drawing.Point(269, 371)
        Me.PaletteSlot44.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot44.Name = "CL44"
        Me.PaletteSlot44.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot44.TabIndex = 627
        Me.PaletteSlot44.Tag = "0"
        '
        'PaletteSlot55
        '
        Me.PaletteSlot55.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot55.Location = New System.Drawing.Point(293, 379)
        Me.PaletteSlot55.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot55.Name = "CL55"
        Me.PaletteSlot55.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot55.TabIndex = 637
        Me.PaletteSlot55.Tag = "0"
        '
        'PaletteSlot29
        '
        Me.PaletteSlot29.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot29.Location = New System.Drawing.Point(277, 355)
        Me.PaletteSlot29.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot29.Name = "CL29"
        Me.PaletteSlot29.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot29.TabIndex = 614
        Me.PaletteSlot29.Tag = "0"
        '
        'PaletteSlot19
        '
        Me.PaletteSlot19.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot19.Location = New System.Drawing.Point(261, 347)
        Me.PaletteSlot19.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot19.Name = "CL19"
        Me.PaletteSlot19.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot19.TabIndex = 605
        Me.PaletteSlot19.Tag = "0"
        '
        'PaletteSlot45
        '
        Me.PaletteSlot45.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot45.Location = New System.Drawing.Point(277, 371)
        Me.PaletteSlot45.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot45.Name = "CL45"
        Me.PaletteSlot45.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot45.TabIndex = 628
        Me.PaletteSlot45.Tag = "0"
        '
        'PaletteSlot54
        '
        Me.PaletteSlot54.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot54.Location = New System.Drawing.Point(285, 379)
        Me.PaletteSlot54.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot54.Name = "CL54"
        Me.PaletteSlot54.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot54.TabIndex = 636
        Me.PaletteSlot54.Tag = "0"
        '
        'PaletteSlot28
        '
        Me.PaletteSlot28.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot28.Location = New System.Drawing.Point(269, 355)
        Me.PaletteSlot28.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot28.Name = "CL28"
        Me.PaletteSlot28.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot28.TabIndex = 613
        Me.PaletteSlot28.Tag = "0"
        '
        'PaletteSlot20
        '
        Me.PaletteSlot20.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot20.Location = New System.Drawing.Point(269, 347)
        Me.PaletteSlot20.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot20.Name = "CL20"
        Me.PaletteSlot20.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot20.TabIndex = 606
        Me.PaletteSlot20.Tag = "0"
        '
        'PaletteSlot46
        '
        Me.PaletteSlot46.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot46.Location = New System.Drawing.Point(285, 371)
        Me.PaletteSlot46.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot46.Name = "CL46"
        Me.PaletteSlot46.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot46.TabIndex = 629
        Me.PaletteSlot46.Tag = "0"
        '
        'PaletteSlot53
        '
        Me.PaletteSlot53.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot53.Location = New System.Drawing.Point(277, 379)
        Me.PaletteSlot53.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot53.Name = "CL53"
        Me.PaletteSlot53.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot53.TabIndex = 635
        Me.PaletteSlot53.Tag = "0"
        '
        'PaletteSlot27
        '
        Me.PaletteSlot27.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot27.Location = New System.Drawing.Point(261, 355)
        Me.PaletteSlot27.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot27.Name = "CL27"
        Me.PaletteSlot27.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot27.TabIndex = 612
        Me.PaletteSlot27.Tag = "0"
        '
        'PaletteSlot21
        '
        Me.PaletteSlot21.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot21.Location = New System.Drawing.Point(277, 347)
        Me.PaletteSlot21.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot21.Name = "CL21"
        Me.PaletteSlot21.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot21.TabIndex = 607
        Me.PaletteSlot21.Tag = "0"
        '
        'PaletteSlot47
        '
        Me.PaletteSlot47.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot47.Location = New System.Drawing.Point(293, 371)
        Me.PaletteSlot47.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot47.Name = "CL47"
        Me.PaletteSlot47.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot47.TabIndex = 630
        Me.PaletteSlot47.Tag = "0"
        '
        'PaletteSlot52
        '
        Me.PaletteSlot52.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot52.Location = New System.Drawing.Point(269, 379)
        Me.PaletteSlot52.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot52.Name = "CL52"
        Me.PaletteSlot52.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot52.TabIndex = 634
        Me.PaletteSlot52.Tag = "0"
        '
        'PaletteSlot26
        '
        Me.PaletteSlot26.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot26.Location = New System.Drawing.Point(253, 355)
        Me.PaletteSlot26.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot26.Name = "CL26"
        Me.PaletteSlot26.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot26.TabIndex = 611
        Me.PaletteSlot26.Tag = "0"
        '
        'PaletteSlot22
        '
        Me.PaletteSlot22.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot22.Location = New System.Drawing.Point(285, 347)
        Me.PaletteSlot22.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot22.Name = "CL22"
        Me.PaletteSlot22.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot22.TabIndex = 608
        Me.PaletteSlot22.Tag = "0"
        '
        'PaletteSlot49
        '
        Me.PaletteSlot49.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot49.Location = New System.Drawing.Point(245, 379)
        Me.PaletteSlot49.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot49.Name = "CL49"
        Me.PaletteSlot49.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot49.TabIndex = 631
        Me.PaletteSlot49.Tag = "0"
        '
        'PaletteSlot51
        '
        Me.PaletteSlot51.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot51.Location = New System.Drawing.Point(261, 379)
        Me.PaletteSlot51.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot51.Name = "CL51"
        Me.PaletteSlot51.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot51.TabIndex = 633
        Me.PaletteSlot51.Tag = "0"
        '
        'PaletteSlot25
        '
        Me.PaletteSlot25.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot25.Location = New System.Drawing.Point(245, 355)
        Me.PaletteSlot25.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot25.Name = "CL25"
        Me.PaletteSlot25.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot25.TabIndex = 610
        Me.PaletteSlot25.Tag = "0"
        '
        'PaletteSlot23
        '
        Me.PaletteSlot23.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot23.Location = New System.Drawing.Point(293, 347)
        Me.PaletteSlot23.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot23.Name = "CL23"
        Me.PaletteSlot23.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot23.TabIndex = 609
        Me.PaletteSlot23.Tag = "0"
        '
        'PaletteSlot50
        '
        Me.PaletteSlot50.BackColor = System.Drawing.Color.Transparent
        Me.PaletteSlot50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaletteSlot50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaletteSlot50.Location = New System.Drawing.Point(253, 379)
        Me.PaletteSlot50.Margin = New System.Windows.Forms.Padding(0)
        Me.PaletteSlot50.Name = "CL50"
        Me.PaletteSlot50.Size = New System.Drawing.Size(9, 9)
        Me.PaletteSlot50.TabIndex = 632
        Me.PaletteSlot50.Tag = "0"
        '
        'MasterGuild
        '
        Me.MasterGuild.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MasterGuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MasterGuild.Location = New System.Drawing.Point(10, 339)
        Me.MasterGuild.Name = "MasterGuild"
        Me.MasterGuild.Size = New System.Drawing.Size(142, 21)
        Me.MasterGuild.TabIndex = 653
        Me.MasterGuild.Text = " >> Guild Master << "
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label67.Location = New System.Drawing.Point(50, 325)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(78, 13)
        Me.Label67.TabIndex = 654
        Me.Label67.Text = "Guild Master"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label68.Location = New System.Drawing.Point(42, 362)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(72, 13)
        Me.Label68.TabIndex = 655
        Me.Label68.Text = "Guild Name"
        '
        'GuildsEnemy
        '
        Me.GuildsEnemy.BackColor = System.Drawing.SystemColors.Window
        Me.GuildsEnemy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildsEnemy.Enabled = False
        Me.GuildsEnemy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GuildsEnemy.Location = New System.Drawing.Point(287, 186)
        Me.GuildsEnemy.Name = "GuildsEnemy"
        Me.GuildsEnemy.Size = New System.Drawing.Size(84, 95)
        Me.GuildsEnemy.TabIndex = 657
        Me.GuildsEnemy.TabStop = False
        '
        'GuildsFriend
        '
        Me.GuildsFriend.BackColor = System.Drawing.SystemColors.Window
        Me.GuildsFriend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GuildsFriend.Enabled = False
        Me.GuildsFriend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GuildsFriend.Location = New System.Drawing.Point(203, 186)
        Me.GuildsFriend.Name = "GuildsFriend"
        Me.GuildsFriend.Size = New System.Drawing.Size(84, 95)
        Me.GuildsFriend.TabIndex = 658
        Me.GuildsFriend.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label69.Location = New System.Drawing.Point(207, 173)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(75, 13)
        Me.Label69.TabIndex = 659
        Me.Label69.Text = "Guild Friend"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label70.Location = New System.Drawing.Point(292, 173)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(77, 13)
        Me.Label70.TabIndex = 660
        Me.Label70.Text = "Guild Enemy"
        '
        'ColorSlot1
        '
        Me.ColorSlot1.BackColor = System.Drawing.Color.Transparent
        Me.ColorSlot1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot1.Location = New System.Drawing.Point(157, 375)
        Me.ColorSlot1.Name = "C1"
        Me.ColorSlot1.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot1.TabIndex = 661
        Me.ColorSlot1.Tag = "0"
        '
        'ColorSlot2
        '
        Me.ColorSlot2.BackColor = System.Drawing.Color.Black
        Me.ColorSlot2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot2.Location = New System.Drawing.Point(167, 375)
        Me.ColorSlot2.Name = "C2"
        Me.ColorSlot2.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot2.TabIndex = 662
        Me.ColorSlot2.Tag = "1"
        '
        'ColorSlot3
        '
        Me.ColorSlot3.BackColor = System.Drawing.Color.DarkGray
        Me.ColorSlot3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot3.Location = New System.Drawing.Point(177, 375)
        Me.ColorSlot3.Name = "C3"
        Me.ColorSlot3.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot3.TabIndex = 663
        Me.ColorSlot3.Tag = "2"
        '
        'ColorSlot4
        '
        Me.ColorSlot4.BackColor = System.Drawing.Color.White
        Me.ColorSlot4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot4.Location = New System.Drawing.Point(187, 375)
        Me.ColorSlot4.Name = "C4"
        Me.ColorSlot4.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot4.TabIndex = 664
        Me.ColorSlot4.Tag = "3"
        '
        'ColorSlot5
        '
        Me.ColorSlot5.BackColor = System.Drawing.Color.Red
        Me.ColorSlot5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot5.Location = New System.Drawing.Point(197, 375)
        Me.ColorSlot5.Name = "C5"
        Me.ColorSlot5.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot5.TabIndex = 665
        Me.ColorSlot5.Tag = "4"
        '
        'ColorSlot6
        '
        Me.ColorSlot6.BackColor = System.Drawing.Color.DarkOrange
        Me.ColorSlot6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot6.Location = New System.Drawing.Point(207, 375)
        Me.ColorSlot6.Name = "C6"
        Me.ColorSlot6.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot6.TabIndex = 666
        Me.ColorSlot6.Tag = "5"
        '
        'ColorSlot7
        '
        Me.ColorSlot7.BackColor = System.Drawing.Color.Yellow
        Me.ColorSlot7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot7.Location = New System.Drawing.Point(217, 375)
        Me.ColorSlot7.Name = "C7"
        Me.ColorSlot7.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot7.TabIndex = 667
        Me.ColorSlot7.Tag = "6"
        '
        'ColorSlot16
        '
        Me.ColorSlot16.BackColor = System.Drawing.Color.DeepPink
        Me.ColorSlot16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot16.Location = New System.Drawing.Point(227, 385)
        Me.ColorSlot16.Name = "C16"
        Me.ColorSlot16.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot16.TabIndex = 676
        Me.ColorSlot16.Tag = "F"
        '
        'ColorSlot9
        '
        Me.ColorSlot9.BackColor = System.Drawing.Color.Lime
        Me.ColorSlot9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot9.Location = New System.Drawing.Point(157, 385)
        Me.ColorSlot9.Name = "C9"
        Me.ColorSlot9.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot9.TabIndex = 668
        Me.ColorSlot9.Tag = "8"
        '
        'ColorSlot8
        '
        Me.ColorSlot8.BackColor = System.Drawing.Color.YellowGreen
        Me.ColorSlot8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot8.Location = New System.Drawing.Point(227, 375)
        Me.ColorSlot8.Name = "C8"
        Me.ColorSlot8.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot8.TabIndex = 675
        Me.ColorSlot8.Tag = "7"
        '
        'ColorSlot10
        '
        Me.ColorSlot10.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.ColorSlot10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot10.Location = New System.Drawing.Point(167, 385)
        Me.ColorSlot10.Name = "C10"
        Me.ColorSlot10.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot10.TabIndex = 669
        Me.ColorSlot10.Tag = "9"
        '
        'ColorSlot11
        '
        Me.ColorSlot11.BackColor = System.Drawing.Color.Aqua
        Me.ColorSlot11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot11.Location = New System.Drawing.Point(177, 385)
        Me.ColorSlot11.Name = "C11"
        Me.ColorSlot11.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot11.TabIndex = 670
        Me.ColorSlot11.Tag = "A"
        '
        'ColorSlot12
        '
        Me.ColorSlot12.BackColor = System.Drawing.Color.DodgerBlue
        Me.ColorSlot12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot12.Location = New System.Drawing.Point(187, 385)
        Me.ColorSlot12.Name = "C12"
        Me.ColorSlot12.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot12.TabIndex = 671
        Me.ColorSlot12.Tag = "B"
        '
        'ColorSlot13
        '
        Me.ColorSlot13.BackColor = System.Drawing.Color.Blue
        Me.ColorSlot13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot13.Location = New System.Drawing.Point(197, 385)
        Me.ColorSlot13.Name = "C13"
        Me.ColorSlot13.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot13.TabIndex = 672
        Me.ColorSlot13.Tag = "C"
        '
        'ColorSlot14
        '
        Me.ColorSlot14.BackColor = System.Drawing.Color.BlueViolet
        Me.ColorSlot14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot14.Location = New System.Drawing.Point(207, 385)
        Me.ColorSlot14.Name = "C14"
        Me.ColorSlot14.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot14.TabIndex = 673
        Me.ColorSlot14.Tag = "D"
        '
        'ColorSlot15
        '
        Me.ColorSlot15.BackColor = System.Drawing.Color.Violet
        Me.ColorSlot15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorSlot15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorSlot15.Location = New System.Drawing.Point(217, 385)
        Me.ColorSlot15.Name = "C15"
        Me.ColorSlot15.Size = New System.Drawing.Size(11, 11)
        Me.ColorSlot15.TabIndex = 674
        Me.ColorSlot15.Tag = "E"
        '
        'CurrentColor
        '
        Me.CurrentColor.BackColor = System.Drawing.Color.Transparent
        Me.CurrentColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentColor.Location = New System.Drawing.Point(190, 345)
        Me.CurrentColor.Name = "CurrentColor"
        Me.CurrentColor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CurrentColor.Size = New System.Drawing.Size(16, 16)
        Me.CurrentColor.TabIndex = 677
        Me.CurrentColor.Tag = "0"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label88.Location = New System.Drawing.Point(158, 328)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(81, 13)
        Me.Label88.TabIndex = 678
        Me.Label88.Text = "Current Color"
        '
        'NameGuild
        '
        Me.NameGuild.BackColor = System.Drawing.Color.Transparent
        Me.NameGuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameGuild.ForeColor = System.Drawing.Color.Red
        Me.NameGuild.Location = New System.Drawing.Point(10, 90)
        Me.NameGuild.Name = "NameGuild"
        Me.NameGuild.Size = New System.Drawing.Size(141, 22)
        Me.NameGuild.TabIndex = 679
        Me.NameGuild.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GuildMaster
        '
        Me.GuildMaster.BackColor = System.Drawing.Color.Transparent
        Me.GuildMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuildMaster.ForeColor = System.Drawing.Color.Red
        Me.GuildMaster.Location = New System.Drawing.Point(151, 90)
        Me.GuildMaster.Name = "GuildMaster"
        Me.GuildMaster.Size = New System.Drawing.Size(143, 22)
        Me.GuildMaster.TabIndex = 680
        Me.GuildMaster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aplicar
        '
        Me.Aplicar.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar.BackgroundImage = ButtonImages.aplicar2()
        Me.Aplicar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Aplicar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Aplicar.Enabled = False
        Me.Aplicar.FlatAppearance.BorderSize = 0
        Me.Aplicar.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Aplicar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Aplicar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Aplicar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Aplicar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aplicar.ForeColor = System.Drawing.Color.Transparent
        Me.Aplicar.Location = New System.Drawing.Point(316, 282)
        Me.Aplicar.Name = "Aplicar"
        Me.Aplicar.Size = New System.Drawing.Size(54, 30)
        Me.Aplicar.TabIndex = 681
        Me.Aplicar.TabStop = False
        Me.Aplicar.UseVisualStyleBackColor = False
        '
        'Reload
        '
        Me.Reload.BackColor = System.Drawing.Color.Transparent
        Me.Reload.BackgroundImage = ButtonImages.reload()
        Me.Reload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Reload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Reload.Enabled = False
        Me.Reload.FlatAppearance.BorderSize = 0
        Me.Reload.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Reload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Reload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Reload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reload.ForeColor = System.Drawing.Color.Transparent
        Me.Reload.Location = New System.Drawing.Point(250, 140)
        Me.Reload.Name = "Reload"
        Me.Reload.Size = New System.Drawing.Size(41, 31)
        Me.Reload.TabIndex = 682
        Me.Reload.TabStop = False
        Me.Reload.UseVisualStyleBackColor = False
        '
        'Buscar
        '
        Me.Buscar.BackColor = System.Drawing.Color.Transparent
        Me.Buscar.BackgroundImage = ButtonImages.buscar()
        Me.Buscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Buscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Buscar.FlatAppearance.BorderSize = 0
        Me.Buscar.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Buscar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Buscar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Buscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buscar.ForeColor = System.Drawing.Color.Transparent
        Me.Buscar.Location = New System.Drawing.Point(165, 29)
        Me.Buscar.Name = "Buscar"
        Me.Buscar.Size = New System.Drawing.Size(32, 21)
        Me.Buscar.TabIndex = 683
        Me.Buscar.TabStop = False
        Me.Buscar.UseVisualStyleBackColor = False
        '
        'BorrarDatos
        '
        Me.BorrarDatos.BackColor = System.Drawing.Color.Transparent
        Me.BorrarDatos.BackgroundImage = ButtonImages.BDatos()
        Me.BorrarDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BorrarDatos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorrarDatos.FlatAppearance.BorderSize = 0
        Me.BorrarDatos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BorrarDatos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BorrarDatos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BorrarDatos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorrarDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarDatos.ForeColor = System.Drawing.Color.Transparent
        Me.BorrarDatos.Location = New System.Drawing.Point(317, 328)
        Me.BorrarDatos.Name = "BorrarDatos"
        Me.BorrarDatos.Size = New System.Drawing.Size(52, 28)
        Me.BorrarDatos.TabIndex = 685
        Me.BorrarDatos.TabStop = False
        Me.BorrarDatos.UseVisualStyleBackColor = False
        '
        'Cerrar
        '
        Me.Cerrar.BackColor = System.Drawing.Color.Transparent
        Me.Cerrar.BackgroundImage = ButtonImages.xaktarj()
        Me.Cerrar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Cerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cerrar.FlatAppearance.BorderSize = 0
        Me.Cerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Cerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Cerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cerrar.ForeColor = System.Drawing.Color.Transparent
        Me.Cerrar.Location = New System.Drawing.Point(354, 6)
        Me.Cerrar.Name = "Cerrar"
        Me.Cerrar.Size = New System.Drawing.Size(13, 13)
        Me.Cerrar.TabIndex = 1897
        Me.Cerrar.TabStop = False
        Me.Cerrar.UseVisualStyleBackColor = False
        '
        'Minimizar
        '
        Me.Minimizar.BackColor = System.Drawing.Color.Transparent
        Me.Minimizar.BackgroundImage = ButtonImages.minibtn()
        Me.Minimizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Minimizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Minimizar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Minimizar.FlatAppearance.BorderSize = 0
        Me.Minimizar.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Minimizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Minimizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Minimizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Minimizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimizar.ForeColor = System.Drawing.Color.Transparent
        Me.Minimizar.Location = New System.Drawing.Point(8, 6)
        Me.Minimizar.Name = "Minimizar"
        Me.Minimizar.Size = New System.Drawing.Size(13, 13)
        Me.Minimizar.TabIndex = 1896
        Me.Minimizar.TabStop = False
        Me.Minimizar.UseVisualStyleBackColor = False
        '
        'Titulo
        '
        Me.Titulo.AutoSize = True
        Me.Titulo.BackColor = System.Drawing.Color.Transparent
        Me.Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.DarkOrange
        Me.Titulo.Location = New System.Drawing.Point(59, 6)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(0, 13)
        Me.Titulo.TabIndex = 1904
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GuildMaker
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = ButtonImages.FondoGuildNuevo()
        Me.ClientSize = New System.Drawing.Size(376, 405)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.Cerrar)
        Me.Controls.Add(Me.Minimizar)
        Me.Controls.Add(Me.BorrarDatos)
        Me.Controls.Add(Me.Buscar)
        Me.Controls.Add(Me.Reload)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.CurrentColor)
        Me.Controls.Add(Me.ColorSlot1)
        Me.Controls.Add(Me.ColorSlot2)
        Me.Controls.Add(Me.ColorSlot3)
        Me.Controls.Add(Me.ColorSlot4)
        Me.Controls.Add(Me.ColorSlot5)
        Me.Controls.Add(Me.ColorSlot6)
        Me.Controls.Add(Me.ColorSlot7)
        Me.Controls.Add(Me.ColorSlot9)
        Me.Controls.Add(Me.ColorSlot8)
        Me.Controls.Add(Me.ColorSlot10)
        Me.Controls.Add(Me.ColorSlot11)
        Me.Controls.Add(Me.ColorSlot12)
        Me.Controls.Add(Me.ColorSlot13)
        Me.Controls.Add(Me.ColorSlot14)
        Me.Controls.Add(Me.ColorSlot15)
        Me.Controls.Add(Me.MasterGuild)
        Me.Controls.Add(Me.Tipo)
        Me.Controls.Add(Me.GuildName)
        Me.Controls.Add(Me.Puntos)
        Me.Controls.Add(Me.GuildsFriend)
        Me.Controls.Add(Me.GuildsEnemy)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Integrantes)
        Me.Controls.Add(Me.GL2)
        Me.Controls.Add(Me.GL3)
        Me.Controls.Add(Me.GL4)
        Me.Controls.Add(Me.GL1)
        Me.Controls.Add(Me.Noticia)
        Me.Controls.Add(Me.MK64)
        Me.Controls.Add(Me.MK56)
        Me.Controls.Add(Me.MK48)
        Me.Controls.Add(Me.MK40)
        Me.Controls.Add(Me.MK32)
        Me.Controls.Add(Me.CreateGuild)
        Me.Controls.Add(Me.BorrarGuild)
        Me.Controls.Add(Me.MK24)
        Me.Controls.Add(Me.Personajes)
        Me.Controls.Add(Me.Guilds)
        Me.Controls.Add(Me.MK16)
        Me.Controls.Add(Me.PersonajeSearch)
        Me.Controls.Add(Me.GuildSearch)
        Me.Controls.Add(Me.MK8)
        Me.Controls.Add(Me.GuildsL)
        Me.Controls.Add(Me.GuildLabel63)
        Me.Controls.Add(Me.Chart)
        Me.Controls.Add(Me.GuildLabel62)
        Me.Controls.Add(Me.GuildLabel61)
        Me.Controls.Add(Me.GuildLabel60)
        Me.Controls.Add(Me.GuildLabel59)
        Me.Controls.Add(Me.GuildLabel58)
        Me.Controls.Add(Me.GuildLabel57)
        Me.Controls.Add(Me.GuildLabel55)
        Me.Controls.Add(Me.GuildLabel54)
        Me.Controls.Add(Me.GuildLabel53)
        Me.Controls.Add(Me.GuildLabel52)
        Me.Controls.Add(Me.GuildLabel51)
        Me.Controls.Add(Me.GuildLabel50)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.NameGuild)
        Me.Controls.Add(Me.GuildMaster)
        Me.Controls.Add(Me.CL64)
        Me.Controls.Add(Me.CL56)
        Me.Controls.Add(Me.CL48)
        Me.Controls.Add(Me.CL40)
        Me.Controls.Add(Me.CL32)
        Me.Controls.Add(Me.CL24)
        Me.Controls.Add(Me.CL16)
        Me.Controls.Add(Me.CL8)
        Me.Controls.Add(Me.CL63)
        Me.Controls.Add(Me.CL62)
        Me.Controls.Add(Me.CL61)
        Me.Controls.Add(Me.CL60)
        Me.Controls.Add(Me.CL59)
        Me.Controls.Add(Me.PaletteSlot58)
        Me.Controls.Add(Me.PaletteSlot57)
        Me.Controls.Add(Me.PaletteSlot55)
        Me.Controls.Add(Me.PaletteSlot54)
        Me.Controls.Add(Me.PaletteSlot53)
        Me.Controls.Add(Me.PaletteSlot47)
        Me.Controls.Add(Me.PaletteSlot52)
        Me.Controls.Add(Me.PaletteSlot51)
        Me.Controls.Add(Me.PaletteSlot50)
        Me.Controls.Add(Me.ColorSlot16)
        Me.Controls.Add(Me.PaletteSlot49)
        Me.Controls.Add(Me.PaletteSlot46)
        Me.Controls.Add(Me.PaletteSlot45)
        Me.Controls.Add(Me.PaletteSlot44)
        Me.Controls.Add(Me.PaletteSlot43)
        Me.Controls.Add(Me.PaletteSlot42)
        Me.Controls.Add(Me.CL41)
        Me.Controls.Add(Me.CL39)
        Me.Controls.Add(Me.CL38)
        Me.Controls.Add(Me.CL37)
        Me.Controls.Add(Me.CL36)
        Me.Controls.Add(Me.CL35)
        Me.Controls.Add(Me.CL34)
        Me.Controls.Add(Me.CL33)
        Me.Controls.Add(Me.PaletteSlot31)
        Me.Controls.Add(Me.PaletteSlot30)
        Me.Controls.Add(Me.PaletteSlot29)
        Me.Controls.Add(Me.PaletteSlot28)
        Me.Controls.Add(Me.PaletteSlot27)
        Me.Controls.Add(Me.PaletteSlot26)
        Me.Controls.Add(Me.PaletteSlot25)
        Me.Controls.Add(Me.PaletteSlot23)
        Me.Controls.Add(Me.PaletteSlot22)
        Me.Controls.Add(Me.PaletteSlot21)
        Me.Controls.Add(Me.PaletteSlot20)
        Me.Controls.Add(Me.PaletteSlot19)
        Me.Controls.Add(Me.PaletteSlot18)
        Me.Controls.Add(Me.PaletteSlot17)
        Me.Controls.Add(Me.PaletteSlot15)
        Me.Controls.Add(Me.CL14)
        Me.Controls.Add(Me.CL13)
        Me.Controls.Add(Me.CL12)
        Me.Controls.Add(Me.CL11)
        Me.Controls.Add(Me.CL10)
        Me.Controls.Add(Me.CL9)
        Me.Controls.Add(Me.CL7)
        Me.Controls.Add(Me.CL6)
        Me.Controls.Add(Me.CL5)
        Me.Controls.Add(Me.CL4)
        Me.Controls.Add(Me.CL3)
        Me.Controls.Add(Me.CL2)
        Me.Controls.Add(Me.CL1)
        Me.Controls.Add(Me.GuildLabel49)
        Me.Controls.Add(Me.GuildLabel47)
        Me.Controls.Add(Me.GuildLabel46)
        Me.Controls.Add(Me.GuildLabel45)
        Me.Controls.Add(Me.GuildLabel44)
        Me.Controls.Add(Me.GuildLabel43)
        Me.Controls.Add(Me.GuildLabel42)
        Me.Controls.Add(Me.GuildLabel41)
        Me.Controls.Add(Me.GuildLabel39)
        Me.Controls.Add(Me.GuildLabel38)
        Me.Controls.Add(Me.GuildLabel37)
        Me.Controls.Add(Me.GuildLabel36)
        Me.Controls.Add(Me.GuildLabel35)
        Me.Controls.Add(Me.GuildLabel34)
        Me.Controls.Add(Me.GuildLabel33)
        Me.Controls.Add(Me.GuildLabel31)
        Me.Controls.Add(Me.GuildLabel30)
        Me.Controls.Add(Me.GuildLabel29)
        Me.Controls.Add(Me.GuildLabel28)
        Me.Controls.Add(Me.GuildLabel27)
        Me.Controls.Add(Me.GuildLabel26)
        Me.Controls.Add(Me.GuildLabel25)
        Me.Controls.Add(Me.GuildLabel23)
        Me.Controls.Add(Me.GuildLabel22)
        Me.Controls.Add(Me.GuildLabel21)
        Me.Controls.Add(Me.GuildLabel20)
        Me.Controls.Add(Me.GuildLabel19)
        Me.Controls.Add(Me.GuildLabel18)
        Me.Controls.Add(Me.GuildLabel17)
        Me.Controls.Add(Me.GuildLabel15)
        Me.Controls.Add(Me.GuildLabel14)
        Me.Controls.Add(Me.GuildLabel13)
        Me.Controls.Add(Me.GuildLabel12)
        Me.Controls.Add(Me.GuildLabel11)
        Me.Controls.Add(Me.GuildLabel10)
        Me.Controls.Add(Me.GuildLabel9)
        Me.Controls.Add(Me.GuildLabel7)
        Me.Controls.Add(Me.GuildLabel6)
        Me.Controls.Add(Me.GuildLabel5)
        Me.Controls.Add(Me.MK4)
        Me.Controls.Add(Me.MK3)
        Me.Controls.Add(Me.MK2)
        Me.Controls.Add(Me.MK1)
        Me.Controls.Add(Me.Aplicar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(376, 405)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(376, 405)
        Me.Name = "GuildMaker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GuildMaker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
