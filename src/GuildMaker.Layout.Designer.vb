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
        Me.MK5 = New System.Windows.Forms.Label
        Me.MK6 = New System.Windows.Forms.Label
        Me.MK7 = New System.Windows.Forms.Label
        Me.MK15 = New System.Windows.Forms.Label
        Me.MK14 = New System.Windows.Forms.Label
        Me.MK13 = New System.Windows.Forms.Label
        Me.MK12 = New System.Windows.Forms.Label
        Me.MK11 = New System.Windows.Forms.Label
        Me.MK10 = New System.Windows.Forms.Label
        Me.MK9 = New System.Windows.Forms.Label
        Me.MK23 = New System.Windows.Forms.Label
        Me.MK22 = New System.Windows.Forms.Label
        Me.MK21 = New System.Windows.Forms.Label
        Me.MK20 = New System.Windows.Forms.Label
        Me.MK19 = New System.Windows.Forms.Label
        Me.MK18 = New System.Windows.Forms.Label
        Me.MK17 = New System.Windows.Forms.Label
        Me.MK31 = New System.Windows.Forms.Label
        Me.MK30 = New System.Windows.Forms.Label
        Me.MK29 = New System.Windows.Forms.Label
        Me.MK28 = New System.Windows.Forms.Label
        Me.MK27 = New System.Windows.Forms.Label
        Me.MK26 = New System.Windows.Forms.Label
        Me.MK25 = New System.Windows.Forms.Label
        Me.MK39 = New System.Windows.Forms.Label
        Me.MK38 = New System.Windows.Forms.Label
        Me.MK37 = New System.Windows.Forms.Label
        Me.MK36 = New System.Windows.Forms.Label
        Me.MK35 = New System.Windows.Forms.Label
        Me.MK34 = New System.Windows.Forms.Label
        Me.MK33 = New System.Windows.Forms.Label
        Me.MK47 = New System.Windows.Forms.Label
        Me.MK46 = New System.Windows.Forms.Label
        Me.MK45 = New System.Windows.Forms.Label
        Me.MK44 = New System.Windows.Forms.Label
        Me.MK43 = New System.Windows.Forms.Label
        Me.MK42 = New System.Windows.Forms.Label
        Me.MK41 = New System.Windows.Forms.Label
        Me.MK55 = New System.Windows.Forms.Label
        Me.MK54 = New System.Windows.Forms.Label
        Me.MK53 = New System.Windows.Forms.Label
        Me.MK52 = New System.Windows.Forms.Label
        Me.MK51 = New System.Windows.Forms.Label
        Me.MK50 = New System.Windows.Forms.Label
        Me.MK49 = New System.Windows.Forms.Label
        Me.MK63 = New System.Windows.Forms.Label
        Me.MK62 = New System.Windows.Forms.Label
        Me.MK61 = New System.Windows.Forms.Label
        Me.MK60 = New System.Windows.Forms.Label
        Me.MK59 = New System.Windows.Forms.Label
        Me.MK58 = New System.Windows.Forms.Label
        Me.MK57 = New System.Windows.Forms.Label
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
        Me.CL15 = New System.Windows.Forms.Label
        Me.CL42 = New System.Windows.Forms.Label
        Me.CL58 = New System.Windows.Forms.Label
        Me.CL31 = New System.Windows.Forms.Label
        Me.CL17 = New System.Windows.Forms.Label
        Me.CL43 = New System.Windows.Forms.Label
        Me.CL57 = New System.Windows.Forms.Label
        Me.CL30 = New System.Windows.Forms.Label
        Me.CL18 = New System.Windows.Forms.Label
        Me.CL44 = New System.Windows.Forms.Label
        Me.CL55 = New System.Windows.Forms.Label
        Me.CL29 = New System.Windows.Forms.Label
        Me.CL19 = New System.Windows.Forms.Label
        Me.CL45 = New System.Windows.Forms.Label
        Me.CL54 = New System.Windows.Forms.Label
        Me.CL28 = New System.Windows.Forms.Label
        Me.CL20 = New System.Windows.Forms.Label
        Me.CL46 = New System.Windows.Forms.Label
        Me.CL53 = New System.Windows.Forms.Label
        Me.CL27 = New System.Windows.Forms.Label
        Me.CL21 = New System.Windows.Forms.Label
        Me.CL47 = New System.Windows.Forms.Label
        Me.CL52 = New System.Windows.Forms.Label
        Me.CL26 = New System.Windows.Forms.Label
        Me.CL22 = New System.Windows.Forms.Label
        Me.CL49 = New System.Windows.Forms.Label
        Me.CL51 = New System.Windows.Forms.Label
        Me.CL25 = New System.Windows.Forms.Label
        Me.CL23 = New System.Windows.Forms.Label
        Me.CL50 = New System.Windows.Forms.Label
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
        'MK5
        '
        Me.MK5.BackColor = System.Drawing.Color.Transparent
        Me.MK5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK5.Location = New System.Drawing.Point(332, 96)
        Me.MK5.Margin = New System.Windows.Forms.Padding(0)
        Me.MK5.Name = "MK5"
        Me.MK5.Size = New System.Drawing.Size(9, 9)
        Me.MK5.TabIndex = 513
        Me.MK5.Tag = "0"
        '
        'MK6
        '
        Me.MK6.BackColor = System.Drawing.Color.Transparent
        Me.MK6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK6.Location = New System.Drawing.Point(340, 96)
        Me.MK6.Margin = New System.Windows.Forms.Padding(0)
        Me.MK6.Name = "MK6"
        Me.MK6.Size = New System.Drawing.Size(9, 9)
        Me.MK6.TabIndex = 514
        Me.MK6.Tag = "0"
        '
        'MK7
        '
        Me.MK7.BackColor = System.Drawing.Color.Transparent
        Me.MK7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK7.Location = New System.Drawing.Point(348, 96)
        Me.MK7.Margin = New System.Windows.Forms.Padding(0)
        Me.MK7.Name = "MK7"
        Me.MK7.Size = New System.Drawing.Size(9, 9)
        Me.MK7.TabIndex = 515
        Me.MK7.Tag = "0"
        '
        'MK15
        '
        Me.MK15.BackColor = System.Drawing.Color.Transparent
        Me.MK15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK15.Location = New System.Drawing.Point(348, 104)
        Me.MK15.Margin = New System.Windows.Forms.Padding(0)
        Me.MK15.Name = "MK15"
        Me.MK15.Size = New System.Drawing.Size(9, 9)
        Me.MK15.TabIndex = 522
        Me.MK15.Tag = "0"
        '
        'MK14
        '
        Me.MK14.BackColor = System.Drawing.Color.Transparent
        Me.MK14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK14.Location = New System.Drawing.Point(340, 104)
        Me.MK14.Margin = New System.Windows.Forms.Padding(0)
        Me.MK14.Name = "MK14"
        Me.MK14.Size = New System.Drawing.Size(9, 9)
        Me.MK14.TabIndex = 521
        Me.MK14.Tag = "0"
        '
        'MK13
        '
        Me.MK13.BackColor = System.Drawing.Color.Transparent
        Me.MK13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK13.Location = New System.Drawing.Point(332, 104)
        Me.MK13.Margin = New System.Windows.Forms.Padding(0)
        Me.MK13.Name = "MK13"
        Me.MK13.Size = New System.Drawing.Size(9, 9)
        Me.MK13.TabIndex = 520
        Me.MK13.Tag = "0"
        '
        'MK12
        '
        Me.MK12.BackColor = System.Drawing.Color.Transparent
        Me.MK12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK12.Location = New System.Drawing.Point(324, 104)
        Me.MK12.Margin = New System.Windows.Forms.Padding(0)
        Me.MK12.Name = "MK12"
        Me.MK12.Size = New System.Drawing.Size(9, 9)
        Me.MK12.TabIndex = 519
        Me.MK12.Tag = "0"
        '
        'MK11
        '
        Me.MK11.BackColor = System.Drawing.Color.Transparent
        Me.MK11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK11.Location = New System.Drawing.Point(316, 104)
        Me.MK11.Margin = New System.Windows.Forms.Padding(0)
        Me.MK11.Name = "MK11"
        Me.MK11.Size = New System.Drawing.Size(9, 9)
        Me.MK11.TabIndex = 518
        Me.MK11.Tag = "0"
        '
        'MK10
        '
        Me.MK10.BackColor = System.Drawing.Color.Transparent
        Me.MK10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK10.Location = New System.Drawing.Point(308, 104)
        Me.MK10.Margin = New System.Windows.Forms.Padding(0)
        Me.MK10.Name = "MK10"
        Me.MK10.Size = New System.Drawing.Size(9, 9)
        Me.MK10.TabIndex = 517
        Me.MK10.Tag = "0"
        '
        'MK9
        '
        Me.MK9.BackColor = System.Drawing.Color.Transparent
        Me.MK9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK9.Location = New System.Drawing.Point(300, 104)
        Me.MK9.Margin = New System.Windows.Forms.Padding(0)
        Me.MK9.Name = "MK9"
        Me.MK9.Size = New System.Drawing.Size(9, 9)
        Me.MK9.TabIndex = 516
        Me.MK9.Tag = "0"
        '
        'MK23
        '
        Me.MK23.BackColor = System.Drawing.Color.Transparent
        Me.MK23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK23.Location = New System.Drawing.Point(348, 112)
        Me.MK23.Margin = New System.Windows.Forms.Padding(0)
        Me.MK23.Name = "MK23"
        Me.MK23.Size = New System.Drawing.Size(9, 9)
        Me.MK23.TabIndex = 529
        Me.MK23.Tag = "0"
        '
        'MK22
        '
        Me.MK22.BackColor = System.Drawing.Color.Transparent
        Me.MK22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK22.Location = New System.Drawing.Point(340, 112)
        Me.MK22.Margin = New System.Windows.Forms.Padding(0)
        Me.MK22.Name = "MK22"
        Me.MK22.Size = New System.Drawing.Size(9, 9)
        Me.MK22.TabIndex = 528
        Me.MK22.Tag = "0"
        '
        'MK21
        '
        Me.MK21.BackColor = System.Drawing.Color.Transparent
        Me.MK21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK21.Location = New System.Drawing.Point(332, 112)
        Me.MK21.Margin = New System.Windows.Forms.Padding(0)
        Me.MK21.Name = "MK21"
        Me.MK21.Size = New System.Drawing.Size(9, 9)
        Me.MK21.TabIndex = 527
        Me.MK21.Tag = "0"
        '
        'MK20
        '
        Me.MK20.BackColor = System.Drawing.Color.Transparent
        Me.MK20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK20.Location = New System.Drawing.Point(324, 112)
        Me.MK20.Margin = New System.Windows.Forms.Padding(0)
        Me.MK20.Name = "MK20"
        Me.MK20.Size = New System.Drawing.Size(9, 9)
        Me.MK20.TabIndex = 526
        Me.MK20.Tag = "0"
        '
        'MK19
        '
        Me.MK19.BackColor = System.Drawing.Color.Transparent
        Me.MK19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK19.Location = New System.Drawing.Point(316, 112)
        Me.MK19.Margin = New System.Windows.Forms.Padding(0)
        Me.MK19.Name = "MK19"
        Me.MK19.Size = New System.Drawing.Size(9, 9)
        Me.MK19.TabIndex = 525
        Me.MK19.Tag = "0"
        '
        'MK18
        '
        Me.MK18.BackColor = System.Drawing.Color.Transparent
        Me.MK18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK18.Location = New System.Drawing.Point(308, 112)
        Me.MK18.Margin = New System.Windows.Forms.Padding(0)
        Me.MK18.Name = "MK18"
        Me.MK18.Size = New System.Drawing.Size(9, 9)
        Me.MK18.TabIndex = 524
        Me.MK18.Tag = "0"
        '
        'MK17
        '
        Me.MK17.BackColor = System.Drawing.Color.Transparent
        Me.MK17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK17.Location = New System.Drawing.Point(300, 112)
        Me.MK17.Margin = New System.Windows.Forms.Padding(0)
        Me.MK17.Name = "MK17"
        Me.MK17.Size = New System.Drawing.Size(9, 9)
        Me.MK17.TabIndex = 523
        Me.MK17.Tag = "0"
        '
        'MK31
        '
        Me.MK31.BackColor = System.Drawing.Color.Transparent
        Me.MK31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK31.Location = New System.Drawing.Point(348, 120)
        Me.MK31.Margin = New System.Windows.Forms.Padding(0)
        Me.MK31.Name = "MK31"
        Me.MK31.Size = New System.Drawing.Size(9, 9)
        Me.MK31.TabIndex = 536
        Me.MK31.Tag = "0"
        '
        'MK30
        '
        Me.MK30.BackColor = System.Drawing.Color.Transparent
        Me.MK30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK30.Location = New System.Drawing.Point(340, 120)
        Me.MK30.Margin = New System.Windows.Forms.Padding(0)
        Me.MK30.Name = "MK30"
        Me.MK30.Size = New System.Drawing.Size(9, 9)
        Me.MK30.TabIndex = 535
        Me.MK30.Tag = "0"
        '
        'MK29
        '
        Me.MK29.BackColor = System.Drawing.Color.Transparent
        Me.MK29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK29.Location = New System.Drawing.Point(332, 120)
        Me.MK29.Margin = New System.Windows.Forms.Padding(0)
        Me.MK29.Name = "MK29"
        Me.MK29.Size = New System.Drawing.Size(9, 9)
        Me.MK29.TabIndex = 534
        Me.MK29.Tag = "0"
        '
        'MK28
        '
        Me.MK28.BackColor = System.Drawing.Color.Transparent
        Me.MK28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK28.Location = New System.Drawing.Point(324, 120)
        Me.MK28.Margin = New System.Windows.Forms.Padding(0)
        Me.MK28.Name = "MK28"
        Me.MK28.Size = New System.Drawing.Size(9, 9)
        Me.MK28.TabIndex = 533
        Me.MK28.Tag = "0"
        '
        'MK27
        '
        Me.MK27.BackColor = System.Drawing.Color.Transparent
        Me.MK27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK27.Location = New System.Drawing.Point(316, 120)
        Me.MK27.Margin = New System.Windows.Forms.Padding(0)
        Me.MK27.Name = "MK27"
        Me.MK27.Size = New System.Drawing.Size(9, 9)
        Me.MK27.TabIndex = 532
        Me.MK27.Tag = "0"
        '
        'MK26
        '
        Me.MK26.BackColor = System.Drawing.Color.Transparent
        Me.MK26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK26.Location = New System.Drawing.Point(308, 120)
        Me.MK26.Margin = New System.Windows.Forms.Padding(0)
        Me.MK26.Name = "MK26"
        Me.MK26.Size = New System.Drawing.Size(9, 9)
        Me.MK26.TabIndex = 531
        Me.MK26.Tag = "0"
        '
        'MK25
        '
        Me.MK25.BackColor = System.Drawing.Color.Transparent
        Me.MK25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK25.Location = New System.Drawing.Point(300, 120)
        Me.MK25.Margin = New System.Windows.Forms.Padding(0)
        Me.MK25.Name = "MK25"
        Me.MK25.Size = New System.Drawing.Size(9, 9)
        Me.MK25.TabIndex = 530
        Me.MK25.Tag = "0"
        '
        'MK39
        '
        Me.MK39.BackColor = System.Drawing.Color.Transparent
        Me.MK39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK39.Location = New System.Drawing.Point(348, 128)
        Me.MK39.Margin = New System.Windows.Forms.Padding(0)
        Me.MK39.Name = "MK39"
        Me.MK39.Size = New System.Drawing.Size(9, 9)
        Me.MK39.TabIndex = 543
        Me.MK39.Tag = "0"
        '
        'MK38
        '
        Me.MK38.BackColor = System.Drawing.Color.Transparent
        Me.MK38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK38.Location = New System.Drawing.Point(340, 128)
        Me.MK38.Margin = New System.Windows.Forms.Padding(0)
        Me.MK38.Name = "MK38"
        Me.MK38.Size = New System.Drawing.Size(9, 9)
        Me.MK38.TabIndex = 542
        Me.MK38.Tag = "0"
        '
        'MK37
        '
        Me.MK37.BackColor = System.Drawing.Color.Transparent
        Me.MK37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK37.Location = New System.Drawing.Point(332, 128)
        Me.MK37.Margin = New System.Windows.Forms.Padding(0)
        Me.MK37.Name = "MK37"
        Me.MK37.Size = New System.Drawing.Size(9, 9)
        Me.MK37.TabIndex = 541
        Me.MK37.Tag = "0"
        '
        'MK36
        '
        Me.MK36.BackColor = System.Drawing.Color.Transparent
        Me.MK36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK36.Location = New System.Drawing.Point(324, 128)
        Me.MK36.Margin = New System.Windows.Forms.Padding(0)
        Me.MK36.Name = "MK36"
        Me.MK36.Size = New System.Drawing.Size(9, 9)
        Me.MK36.TabIndex = 540
        Me.MK36.Tag = "0"
        '
        'MK35
        '
        Me.MK35.BackColor = System.Drawing.Color.Transparent
        Me.MK35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK35.Location = New System.Drawing.Point(316, 128)
        Me.MK35.Margin = New System.Windows.Forms.Padding(0)
        Me.MK35.Name = "MK35"
        Me.MK35.Size = New System.Drawing.Size(9, 9)
        Me.MK35.TabIndex = 539
        Me.MK35.Tag = "0"
        '
        'MK34
        '
        Me.MK34.BackColor = System.Drawing.Color.Transparent
        Me.MK34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK34.Location = New System.Drawing.Point(308, 128)
        Me.MK34.Margin = New System.Windows.Forms.Padding(0)
        Me.MK34.Name = "MK34"
        Me.MK34.Size = New System.Drawing.Size(9, 9)
        Me.MK34.TabIndex = 538
        Me.MK34.Tag = "0"
        '
        'MK33
        '
        Me.MK33.BackColor = System.Drawing.Color.Transparent
        Me.MK33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK33.Location = New System.Drawing.Point(300, 128)
        Me.MK33.Margin = New System.Windows.Forms.Padding(0)
        Me.MK33.Name = "MK33"
        Me.MK33.Size = New System.Drawing.Size(9, 9)
        Me.MK33.TabIndex = 537
        Me.MK33.Tag = "0"
        '
        'MK47
        '
        Me.MK47.BackColor = System.Drawing.Color.Transparent
        Me.MK47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK47.Location = New System.Drawing.Point(348, 136)
        Me.MK47.Margin = New System.Windows.Forms.Padding(0)
        Me.MK47.Name = "MK47"
        Me.MK47.Size = New System.Drawing.Size(9, 9)
        Me.MK47.TabIndex = 550
        Me.MK47.Tag = "0"
        '
        'MK46
        '
        Me.MK46.BackColor = System.Drawing.Color.Transparent
        Me.MK46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK46.Location = New System.Drawing.Point(340, 136)
        Me.MK46.Margin = New System.Windows.Forms.Padding(0)
        Me.MK46.Name = "MK46"
        Me.MK46.Size = New System.Drawing.Size(9, 9)
        Me.MK46.TabIndex = 549
        Me.MK46.Tag = "0"
        '
        'MK45
        '
        Me.MK45.BackColor = System.Drawing.Color.Transparent
        Me.MK45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK45.Location = New System.Drawing.Point(332, 136)
        Me.MK45.Margin = New System.Windows.Forms.Padding(0)
        Me.MK45.Name = "MK45"
        Me.MK45.Size = New System.Drawing.Size(9, 9)
        Me.MK45.TabIndex = 548
        Me.MK45.Tag = "0"
        '
        'MK44
        '
        Me.MK44.BackColor = System.Drawing.Color.Transparent
        Me.MK44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK44.Location = New System.Drawing.Point(324, 136)
        Me.MK44.Margin = New System.Windows.Forms.Padding(0)
        Me.MK44.Name = "MK44"
        Me.MK44.Size = New System.Drawing.Size(9, 9)
        Me.MK44.TabIndex = 547
        Me.MK44.Tag = "0"
        '
        'MK43
        '
        Me.MK43.BackColor = System.Drawing.Color.Transparent
        Me.MK43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK43.Location = New System.Drawing.Point(316, 136)
        Me.MK43.Margin = New System.Windows.Forms.Padding(0)
        Me.MK43.Name = "MK43"
        Me.MK43.Size = New System.Drawing.Size(9, 9)
        Me.MK43.TabIndex = 546
        Me.MK43.Tag = "0"
        '
        'MK42
        '
        Me.MK42.BackColor = System.Drawing.Color.Transparent
        Me.MK42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK42.Location = New System.Drawing.Point(308, 136)
        Me.MK42.Margin = New System.Windows.Forms.Padding(0)
        Me.MK42.Name = "MK42"
        Me.MK42.Size = New System.Drawing.Size(9, 9)
        Me.MK42.TabIndex = 545
        Me.MK42.Tag = "0"
        '
        'MK41
        '
        Me.MK41.BackColor = System.Drawing.Color.Transparent
        Me.MK41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK41.Location = New System.Drawing.Point(300, 136)
        Me.MK41.Margin = New System.Windows.Forms.Padding(0)
        Me.MK41.Name = "MK41"
        Me.MK41.Size = New System.Drawing.Size(9, 9)
        Me.MK41.TabIndex = 544
        Me.MK41.Tag = "0"
        '
        'MK55
        '
        Me.MK55.BackColor = System.Drawing.Color.Transparent
        Me.MK55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK55.Location = New System.Drawing.Point(348, 144)
        Me.MK55.Margin = New System.Windows.Forms.Padding(0)
        Me.MK55.Name = "MK55"
        Me.MK55.Size = New System.Drawing.Size(9, 9)
        Me.MK55.TabIndex = 557
        Me.MK55.Tag = "0"
        '
        'MK54
        '
        Me.MK54.BackColor = System.Drawing.Color.Transparent
        Me.MK54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK54.Location = New System.Drawing.Point(340, 144)
        Me.MK54.Margin = New System.Windows.Forms.Padding(0)
        Me.MK54.Name = "MK54"
        Me.MK54.Size = New System.Drawing.Size(9, 9)
        Me.MK54.TabIndex = 556
        Me.MK54.Tag = "0"
        '
        'MK53
        '
        Me.MK53.BackColor = System.Drawing.Color.Transparent
        Me.MK53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK53.Location = New System.Drawing.Point(332, 144)
        Me.MK53.Margin = New System.Windows.Forms.Padding(0)
        Me.MK53.Name = "MK53"
        Me.MK53.Size = New System.Drawing.Size(9, 9)
        Me.MK53.TabIndex = 555
        Me.MK53.Tag = "0"
        '
        'MK52
        '
        Me.MK52.BackColor = System.Drawing.Color.Transparent
        Me.MK52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK52.Location = New System.Drawing.Point(324, 144)
        Me.MK52.Margin = New System.Windows.Forms.Padding(0)
        Me.MK52.Name = "MK52"
        Me.MK52.Size = New System.Drawing.Size(9, 9)
        Me.MK52.TabIndex = 554
        Me.MK52.Tag = "0"
        '
        'MK51
        '
        Me.MK51.BackColor = System.Drawing.Color.Transparent
        Me.MK51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK51.Location = New System.Drawing.Point(316, 144)
        Me.MK51.Margin = New System.Windows.Forms.Padding(0)
        Me.MK51.Name = "MK51"
        Me.MK51.Size = New System.Drawing.Size(9, 9)
        Me.MK51.TabIndex = 553
        Me.MK51.Tag = "0"
        '
        'MK50
        '
        Me.MK50.BackColor = System.Drawing.Color.Transparent
        Me.MK50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK50.Location = New System.Drawing.Point(308, 144)
        Me.MK50.Margin = New System.Windows.Forms.Padding(0)
        Me.MK50.Name = "MK50"
        Me.MK50.Size = New System.Drawing.Size(9, 9)
        Me.MK50.TabIndex = 552
        Me.MK50.Tag = "0"
        '
        'MK49
        '
        Me.MK49.BackColor = System.Drawing.Color.Transparent
        Me.MK49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK49.Location = New System.Drawing.Point(300, 144)
        Me.MK49.Margin = New System.Windows.Forms.Padding(0)
        Me.MK49.Name = "MK49"
        Me.MK49.Size = New System.Drawing.Size(9, 9)
        Me.MK49.TabIndex = 551
        Me.MK49.Tag = "0"
        '
        'MK63
        '
        Me.MK63.BackColor = System.Drawing.Color.Transparent
        Me.MK63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK63.Location = New System.Drawing.Point(348, 152)
        Me.MK63.Margin = New System.Windows.Forms.Padding(0)
        Me.MK63.Name = "MK63"
        Me.MK63.Size = New System.Drawing.Size(9, 9)
        Me.MK63.TabIndex = 564
        Me.MK63.Tag = "0"
        '
        'MK62
        '
        Me.MK62.BackColor = System.Drawing.Color.Transparent
        Me.MK62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK62.Location = New System.Drawing.Point(340, 152)
        Me.MK62.Margin = New System.Windows.Forms.Padding(0)
        Me.MK62.Name = "MK62"
        Me.MK62.Size = New System.Drawing.Size(9, 9)
        Me.MK62.TabIndex = 563
        Me.MK62.Tag = "0"
        '
        'MK61
        '
        Me.MK61.BackColor = System.Drawing.Color.Transparent
        Me.MK61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK61.Location = New System.Drawing.Point(332, 152)
        Me.MK61.Margin = New System.Windows.Forms.Padding(0)
        Me.MK61.Name = "MK61"
        Me.MK61.Size = New System.Drawing.Size(9, 9)
        Me.MK61.TabIndex = 562
        Me.MK61.Tag = "0"
        '
        'MK60
        '
        Me.MK60.BackColor = System.Drawing.Color.Transparent
        Me.MK60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK60.Location = New System.Drawing.Point(324, 152)
        Me.MK60.Margin = New System.Windows.Forms.Padding(0)
        Me.MK60.Name = "MK60"
        Me.MK60.Size = New System.Drawing.Size(9, 9)
        Me.MK60.TabIndex = 561
        Me.MK60.Tag = "0"
        '
        'MK59
        '
        Me.MK59.BackColor = System.Drawing.Color.Transparent
        Me.MK59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK59.Location = New System.Drawing.Point(316, 152)
        Me.MK59.Margin = New System.Windows.Forms.Padding(0)
        Me.MK59.Name = "MK59"
        Me.MK59.Size = New System.Drawing.Size(9, 9)
        Me.MK59.TabIndex = 560
        Me.MK59.Tag = "0"
        '
        'MK58
        '
        Me.MK58.BackColor = System.Drawing.Color.Transparent
        Me.MK58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK58.Location = New System.Drawing.Point(308, 152)
        Me.MK58.Margin = New System.Windows.Forms.Padding(0)
        Me.MK58.Name = "MK58"
        Me.MK58.Size = New System.Drawing.Size(9, 9)
        Me.MK58.TabIndex = 559
        Me.MK58.Tag = "0"
        '
        'MK57
        '
        Me.MK57.BackColor = System.Drawing.Color.Transparent
        Me.MK57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MK57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MK57.Location = New System.Drawing.Point(300, 152)
        Me.MK57.Margin = New System.Windows.Forms.Padding(0)
        Me.MK57.Name = "MK57"
        Me.MK57.Size = New System.Drawing.Size(9, 9)
        Me.MK57.TabIndex = 558
        Me.MK57.Tag = "0"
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
        'CL15
        '
        Me.CL15.BackColor = System.Drawing.Color.Transparent
        Me.CL15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL15.Location = New System.Drawing.Point(293, 339)
        Me.CL15.Margin = New System.Windows.Forms.Padding(0)
        Me.CL15.Name = "CL15"
        Me.CL15.Size = New System.Drawing.Size(9, 9)
        Me.CL15.TabIndex = 602
        Me.CL15.Tag = "0"
        '
        'CL42
        '
        Me.CL42.BackColor = System.Drawing.Color.Transparent
        Me.CL42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL42.Location = New System.Drawing.Point(253, 371)
        Me.CL42.Margin = New System.Windows.Forms.Padding(0)
        Me.CL42.Name = "CL42"
        Me.CL42.Size = New System.Drawing.Size(9, 9)
        Me.CL42.TabIndex = 625
        Me.CL42.Tag = "0"
        '
        'CL58
        '
        Me.CL58.BackColor = System.Drawing.Color.Transparent
        Me.CL58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL58.Location = New System.Drawing.Point(253, 387)
        Me.CL58.Margin = New System.Windows.Forms.Padding(0)
        Me.CL58.Name = "CL58"
        Me.CL58.Size = New System.Drawing.Size(9, 9)
        Me.CL58.TabIndex = 639
        Me.CL58.Tag = "0"
        '
        'CL31
        '
        Me.CL31.BackColor = System.Drawing.Color.Transparent
        Me.CL31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL31.Location = New System.Drawing.Point(293, 355)
        Me.CL31.Margin = New System.Windows.Forms.Padding(0)
        Me.CL31.Name = "CL31"
        Me.CL31.Size = New System.Drawing.Size(9, 9)
        Me.CL31.TabIndex = 616
        Me.CL31.Tag = "0"
        '
        'CL17
        '
        Me.CL17.BackColor = System.Drawing.Color.Transparent
        Me.CL17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL17.Location = New System.Drawing.Point(245, 347)
        Me.CL17.Margin = New System.Windows.Forms.Padding(0)
        Me.CL17.Name = "CL17"
        Me.CL17.Size = New System.Drawing.Size(9, 9)
        Me.CL17.TabIndex = 603
        Me.CL17.Tag = "0"
        '
        'CL43
        '
        Me.CL43.BackColor = System.Drawing.Color.Transparent
        Me.CL43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL43.Location = New System.Drawing.Point(261, 371)
        Me.CL43.Margin = New System.Windows.Forms.Padding(0)
        Me.CL43.Name = "CL43"
        Me.CL43.Size = New System.Drawing.Size(9, 9)
        Me.CL43.TabIndex = 626
        Me.CL43.Tag = "0"
        '
        'CL57
        '
        Me.CL57.BackColor = System.Drawing.Color.Transparent
        Me.CL57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL57.Location = New System.Drawing.Point(245, 387)
        Me.CL57.Margin = New System.Windows.Forms.Padding(0)
        Me.CL57.Name = "CL57"
        Me.CL57.Size = New System.Drawing.Size(9, 9)
        Me.CL57.TabIndex = 638
        Me.CL57.Tag = "0"
        '
        'CL30
        '
        Me.CL30.BackColor = System.Drawing.Color.Transparent
        Me.CL30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL30.Location = New System.Drawing.Point(285, 355)
        Me.CL30.Margin = New System.Windows.Forms.Padding(0)
        Me.CL30.Name = "CL30"
        Me.CL30.Size = New System.Drawing.Size(9, 9)
        Me.CL30.TabIndex = 615
        Me.CL30.Tag = "0"
        '
        'CL18
        '
        Me.CL18.BackColor = System.Drawing.Color.Transparent
        Me.CL18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL18.Location = New System.Drawing.Point(253, 347)
        Me.CL18.Margin = New System.Windows.Forms.Padding(0)
        Me.CL18.Name = "CL18"
        Me.CL18.Size = New System.Drawing.Size(9, 9)
        Me.CL18.TabIndex = 604
        Me.CL18.Tag = "0"
        '
        'CL44
        '
        Me.CL44.BackColor = System.Drawing.Color.Transparent
        Me.CL44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL44.Location = New System.Drawing.Point(269, 371)
        Me.CL44.Margin = New System.Windows.Forms.Padding(0)
        Me.CL44.Name = "CL44"
        Me.CL44.Size = New System.Drawing.Size(9, 9)
        Me.CL44.TabIndex = 627
        Me.CL44.Tag = "0"
        '
        'CL55
        '
        Me.CL55.BackColor = System.Drawing.Color.Transparent
        Me.CL55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL55.Location = New System.Drawing.Point(293, 379)
        Me.CL55.Margin = New System.Windows.Forms.Padding(0)
        Me.CL55.Name = "CL55"
        Me.CL55.Size = New System.Drawing.Size(9, 9)
        Me.CL55.TabIndex = 637
        Me.CL55.Tag = "0"
        '
        'CL29
        '
        Me.CL29.BackColor = System.Drawing.Color.Transparent
        Me.CL29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL29.Location = New System.Drawing.Point(277, 355)
        Me.CL29.Margin = New System.Windows.Forms.Padding(0)
        Me.CL29.Name = "CL29"
        Me.CL29.Size = New System.Drawing.Size(9, 9)
        Me.CL29.TabIndex = 614
        Me.CL29.Tag = "0"
        '
        'CL19
        '
        Me.CL19.BackColor = System.Drawing.Color.Transparent
        Me.CL19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL19.Location = New System.Drawing.Point(261, 347)
        Me.CL19.Margin = New System.Windows.Forms.Padding(0)
        Me.CL19.Name = "CL19"
        Me.CL19.Size = New System.Drawing.Size(9, 9)
        Me.CL19.TabIndex = 605
        Me.CL19.Tag = "0"
        '
        'CL45
        '
        Me.CL45.BackColor = System.Drawing.Color.Transparent
        Me.CL45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL45.Location = New System.Drawing.Point(277, 371)
        Me.CL45.Margin = New System.Windows.Forms.Padding(0)
        Me.CL45.Name = "CL45"
        Me.CL45.Size = New System.Drawing.Size(9, 9)
        Me.CL45.TabIndex = 628
        Me.CL45.Tag = "0"
        '
        'CL54
        '
        Me.CL54.BackColor = System.Drawing.Color.Transparent
        Me.CL54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL54.Location = New System.Drawing.Point(285, 379)
        Me.CL54.Margin = New System.Windows.Forms.Padding(0)
        Me.CL54.Name = "CL54"
        Me.CL54.Size = New System.Drawing.Size(9, 9)
        Me.CL54.TabIndex = 636
        Me.CL54.Tag = "0"
        '
        'CL28
        '
        Me.CL28.BackColor = System.Drawing.Color.Transparent
        Me.CL28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL28.Location = New System.Drawing.Point(269, 355)
        Me.CL28.Margin = New System.Windows.Forms.Padding(0)
        Me.CL28.Name = "CL28"
        Me.CL28.Size = New System.Drawing.Size(9, 9)
        Me.CL28.TabIndex = 613
        Me.CL28.Tag = "0"
        '
        'CL20
        '
        Me.CL20.BackColor = System.Drawing.Color.Transparent
        Me.CL20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL20.Location = New System.Drawing.Point(269, 347)
        Me.CL20.Margin = New System.Windows.Forms.Padding(0)
        Me.CL20.Name = "CL20"
        Me.CL20.Size = New System.Drawing.Size(9, 9)
        Me.CL20.TabIndex = 606
        Me.CL20.Tag = "0"
        '
        'CL46
        '
        Me.CL46.BackColor = System.Drawing.Color.Transparent
        Me.CL46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL46.Location = New System.Drawing.Point(285, 371)
        Me.CL46.Margin = New System.Windows.Forms.Padding(0)
        Me.CL46.Name = "CL46"
        Me.CL46.Size = New System.Drawing.Size(9, 9)
        Me.CL46.TabIndex = 629
        Me.CL46.Tag = "0"
        '
        'CL53
        '
        Me.CL53.BackColor = System.Drawing.Color.Transparent
        Me.CL53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL53.Location = New System.Drawing.Point(277, 379)
        Me.CL53.Margin = New System.Windows.Forms.Padding(0)
        Me.CL53.Name = "CL53"
        Me.CL53.Size = New System.Drawing.Size(9, 9)
        Me.CL53.TabIndex = 635
        Me.CL53.Tag = "0"
        '
        'CL27
        '
        Me.CL27.BackColor = System.Drawing.Color.Transparent
        Me.CL27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL27.Location = New System.Drawing.Point(261, 355)
        Me.CL27.Margin = New System.Windows.Forms.Padding(0)
        Me.CL27.Name = "CL27"
        Me.CL27.Size = New System.Drawing.Size(9, 9)
        Me.CL27.TabIndex = 612
        Me.CL27.Tag = "0"
        '
        'CL21
        '
        Me.CL21.BackColor = System.Drawing.Color.Transparent
        Me.CL21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL21.Location = New System.Drawing.Point(277, 347)
        Me.CL21.Margin = New System.Windows.Forms.Padding(0)
        Me.CL21.Name = "CL21"
        Me.CL21.Size = New System.Drawing.Size(9, 9)
        Me.CL21.TabIndex = 607
        Me.CL21.Tag = "0"
        '
        'CL47
        '
        Me.CL47.BackColor = System.Drawing.Color.Transparent
        Me.CL47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL47.Location = New System.Drawing.Point(293, 371)
        Me.CL47.Margin = New System.Windows.Forms.Padding(0)
        Me.CL47.Name = "CL47"
        Me.CL47.Size = New System.Drawing.Size(9, 9)
        Me.CL47.TabIndex = 630
        Me.CL47.Tag = "0"
        '
        'CL52
        '
        Me.CL52.BackColor = System.Drawing.Color.Transparent
        Me.CL52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL52.Location = New System.Drawing.Point(269, 379)
        Me.CL52.Margin = New System.Windows.Forms.Padding(0)
        Me.CL52.Name = "CL52"
        Me.CL52.Size = New System.Drawing.Size(9, 9)
        Me.CL52.TabIndex = 634
        Me.CL52.Tag = "0"
        '
        'CL26
        '
        Me.CL26.BackColor = System.Drawing.Color.Transparent
        Me.CL26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL26.Location = New System.Drawing.Point(253, 355)
        Me.CL26.Margin = New System.Windows.Forms.Padding(0)
        Me.CL26.Name = "CL26"
        Me.CL26.Size = New System.Drawing.Size(9, 9)
        Me.CL26.TabIndex = 611
        Me.CL26.Tag = "0"
        '
        'CL22
        '
        Me.CL22.BackColor = System.Drawing.Color.Transparent
        Me.CL22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL22.Location = New System.Drawing.Point(285, 347)
        Me.CL22.Margin = New System.Windows.Forms.Padding(0)
        Me.CL22.Name = "CL22"
        Me.CL22.Size = New System.Drawing.Size(9, 9)
        Me.CL22.TabIndex = 608
        Me.CL22.Tag = "0"
        '
        'CL49
        '
        Me.CL49.BackColor = System.Drawing.Color.Transparent
        Me.CL49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL49.Location = New System.Drawing.Point(245, 379)
        Me.CL49.Margin = New System.Windows.Forms.Padding(0)
        Me.CL49.Name = "CL49"
        Me.CL49.Size = New System.Drawing.Size(9, 9)
        Me.CL49.TabIndex = 631
        Me.CL49.Tag = "0"
        '
        'CL51
        '
        Me.CL51.BackColor = System.Drawing.Color.Transparent
        Me.CL51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL51.Location = New System.Drawing.Point(261, 379)
        Me.CL51.Margin = New System.Windows.Forms.Padding(0)
        Me.CL51.Name = "CL51"
        Me.CL51.Size = New System.Drawing.Size(9, 9)
        Me.CL51.TabIndex = 633
        Me.CL51.Tag = "0"
        '
        'CL25
        '
        Me.CL25.BackColor = System.Drawing.Color.Transparent
        Me.CL25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL25.Location = New System.Drawing.Point(245, 355)
        Me.CL25.Margin = New System.Windows.Forms.Padding(0)
        Me.CL25.Name = "CL25"
        Me.CL25.Size = New System.Drawing.Size(9, 9)
        Me.CL25.TabIndex = 610
        Me.CL25.Tag = "0"
        '
        'CL23
        '
        Me.CL23.BackColor = System.Drawing.Color.Transparent
        Me.CL23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL23.Location = New System.Drawing.Point(293, 347)
        Me.CL23.Margin = New System.Windows.Forms.Padding(0)
        Me.CL23.Name = "CL23"
        Me.CL23.Size = New System.Drawing.Size(9, 9)
        Me.CL23.TabIndex = 609
        Me.CL23.Tag = "0"
        '
        'CL50
        '
        Me.CL50.BackColor = System.Drawing.Color.Transparent
        Me.CL50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CL50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CL50.Location = New System.Drawing.Point(253, 379)
        Me.CL50.Margin = New System.Windows.Forms.Padding(0)
        Me.CL50.Name = "CL50"
        Me.CL50.Size = New System.Drawing.Size(9, 9)
        Me.CL50.TabIndex = 632
        Me.CL50.Tag = "0"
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
        Me.Controls.Add(Me.MK63)
        Me.Controls.Add(Me.Chart)
        Me.Controls.Add(Me.MK62)
        Me.Controls.Add(Me.MK61)
        Me.Controls.Add(Me.MK60)
        Me.Controls.Add(Me.MK59)
        Me.Controls.Add(Me.MK58)
        Me.Controls.Add(Me.MK57)
        Me.Controls.Add(Me.MK55)
        Me.Controls.Add(Me.MK54)
        Me.Controls.Add(Me.MK53)
        Me.Controls.Add(Me.MK52)
        Me.Controls.Add(Me.MK51)
        Me.Controls.Add(Me.MK50)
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
        Me.Controls.Add(Me.CL58)
        Me.Controls.Add(Me.CL57)
        Me.Controls.Add(Me.CL55)
        Me.Controls.Add(Me.CL54)
        Me.Controls.Add(Me.CL53)
        Me.Controls.Add(Me.CL47)
        Me.Controls.Add(Me.CL52)
        Me.Controls.Add(Me.CL51)
        Me.Controls.Add(Me.CL50)
        Me.Controls.Add(Me.ColorSlot16)
        Me.Controls.Add(Me.CL49)
        Me.Controls.Add(Me.CL46)
        Me.Controls.Add(Me.CL45)
        Me.Controls.Add(Me.CL44)
        Me.Controls.Add(Me.CL43)
        Me.Controls.Add(Me.CL42)
        Me.Controls.Add(Me.CL41)
        Me.Controls.Add(Me.CL39)
        Me.Controls.Add(Me.CL38)
        Me.Controls.Add(Me.CL37)
        Me.Controls.Add(Me.CL36)
        Me.Controls.Add(Me.CL35)
        Me.Controls.Add(Me.CL34)
        Me.Controls.Add(Me.CL33)
        Me.Controls.Add(Me.CL31)
        Me.Controls.Add(Me.CL30)
        Me.Controls.Add(Me.CL29)
        Me.Controls.Add(Me.CL28)
        Me.Controls.Add(Me.CL27)
        Me.Controls.Add(Me.CL26)
        Me.Controls.Add(Me.CL25)
        Me.Controls.Add(Me.CL23)
        Me.Controls.Add(Me.CL22)
        Me.Controls.Add(Me.CL21)
        Me.Controls.Add(Me.CL20)
        Me.Controls.Add(Me.CL19)
        Me.Controls.Add(Me.CL18)
        Me.Controls.Add(Me.CL17)
        Me.Controls.Add(Me.CL15)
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
        Me.Controls.Add(Me.MK49)
        Me.Controls.Add(Me.MK47)
        Me.Controls.Add(Me.MK46)
        Me.Controls.Add(Me.MK45)
        Me.Controls.Add(Me.MK44)
        Me.Controls.Add(Me.MK43)
        Me.Controls.Add(Me.MK42)
        Me.Controls.Add(Me.MK41)
        Me.Controls.Add(Me.MK39)
        Me.Controls.Add(Me.MK38)
        Me.Controls.Add(Me.MK37)
        Me.Controls.Add(Me.MK36)
        Me.Controls.Add(Me.MK35)
        Me.Controls.Add(Me.MK34)
        Me.Controls.Add(Me.MK33)
        Me.Controls.Add(Me.MK31)
        Me.Controls.Add(Me.MK30)
        Me.Controls.Add(Me.MK29)
        Me.Controls.Add(Me.MK28)
        Me.Controls.Add(Me.MK27)
        Me.Controls.Add(Me.MK26)
        Me.Controls.Add(Me.MK25)
        Me.Controls.Add(Me.MK23)
        Me.Controls.Add(Me.MK22)
        Me.Controls.Add(Me.MK21)
        Me.Controls.Add(Me.MK20)
        Me.Controls.Add(Me.MK19)
        Me.Controls.Add(Me.MK18)
        Me.Controls.Add(Me.MK17)
        Me.Controls.Add(Me.MK15)
        Me.Controls.Add(Me.MK14)
        Me.Controls.Add(Me.MK13)
        Me.Controls.Add(Me.MK12)
        Me.Controls.Add(Me.MK11)
        Me.Controls.Add(Me.MK10)
        Me.Controls.Add(Me.MK9)
        Me.Controls.Add(Me.MK7)
        Me.Controls.Add(Me.MK6)
        Me.Controls.Add(Me.MK5)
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
