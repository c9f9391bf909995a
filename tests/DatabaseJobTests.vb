Imports System.Drawing
Imports MuMaker

''' <summary>
''' The database jobs, run through the window's own handlers against the SQL Server stand-in with
''' its sample guilds: Lobos (Arkon 128, Belia 64, Ciro 0; ally Halcon, rival Sombra), Halcon (Dana
''' 128, Elric 32) and Sombra (Fenna 128).
''' </summary>
Public Class DatabaseJobTests
    Implements IDisposable

    ''' <summary>
    ''' A new instance is made for each test, so every test starts from freshly laid data and a
    ''' newly opened window.
    ''' </summary>
    Private Window As GuildMaker
    ''' <summary>
    ''' Texts of the message boxes shown while the window opened; an empty list means the start
    ''' raised no error.
    ''' </summary>
    Private ReadOnly Shown As List(Of String)

    ''' <summary>
    ''' The data is laid before the window opens, because opening it reads the guild and character
    ''' lists from the database.
    ''' </summary>
    Public Sub New()
        NewDatabase()
        Shown = Answer(Sub() Window = OpenWindow())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    ''' <summary>
    ''' Setting SelectedItem runs the handler that reads the guild. DoEvents then lets queued window
    ''' messages finish before the test reads the fields.
    ''' </summary>
    Private Sub ShowGuild(ByVal Name As String)
        Window.Guilds.SelectedItem = Name
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Personajes lists only the members with status 128 (Arkon, Dana, Fenna). MasterGuild lists
    ''' every character after its prompt, including Goran, who is in no guild. Editing stays off
    ''' until a guild is shown.
    ''' </summary>
    <Fact>
    Public Sub StartFillsTheListsWithEditingOff()
        Assert.Empty(Shown)
        Assert.Equal("GuildMaker - Editor de Guilds", Window.Text)
        Assert.False(VentanaBarraLoad.DefInstance.Visible)
        Assert.Equal({"Lobos", "Halcon", "Sombra"}, Window.Guilds.Items.Cast(Of String))
        Assert.Equal({"Arkon", "Dana", "Fenna"}, Window.Personajes.Items.Cast(Of String))
        Assert.Equal({" >> Guild Master << ", "Arkon", "Belia", "Ciro", "Dana", "Elric", "Fenna", "Goran"}, Window.MasterGuild.Items.Cast(Of String))
        Assert.Equal({"[ NONE ]", "Lobos", "Halcon", "Sombra"}, Window.GuildsFriend.Items.Cast(Of String))
        Assert.False(Window.Aplicar.Enabled)
        Assert.False(Window.BorrarGuild.Enabled)
        Assert.False(Window.GL1.Enabled)
        Assert.False(Window.CreateGuild.Enabled)
    End Sub

    ''' <summary>
    ''' The 16 red cells and the transparent 17th come from Lobos' stored emblem. The friend and
    ''' rival lists select the guilds stored as its ally and rival, and Aplicar turns on once a
    ''' guild is shown.
    ''' </summary>
    <Fact>
    Public Sub ChoosingAGuildShowsItFromTheDatabase()
        ShowGuild("Lobos")
        Assert.Equal("Lobos", Window.NameGuild.Text)
        Assert.Equal("Arkon", Window.GuildMaster.Text)
        Assert.Equal(Color.Red, Window.MK1.BackColor)
        Assert.Equal(Color.Red, Window.MK16.BackColor)
        Assert.Equal(Color.Transparent, Window.MK17.BackColor)
        Assert.Equal("Caza a las nueve", Window.Noticia.Text)
        Assert.Equal("120", Window.Puntos.Text)
        Assert.Equal("Halcon", Window.GuildsFriend.SelectedItem)
        Assert.Equal("Sombra", Window.GuildsEnemy.SelectedItem)
        Assert.Equal({"Arkon", "Belia", "Ciro"}, Window.Integrantes.Items.Cast(Of String))
        Assert.True(Window.Aplicar.Enabled)
    End Sub

    ''' <summary>
    ''' Fenna stays in Personajes because the lists were filled at start. Choosing her after her
    ''' membership is gone finds no guild and leaves editing off.
    ''' </summary>
    <Fact>
    Public Sub AMasterWithNoGuildShowsNoGuildWithEditingOff()
        Sql("DELETE FROM GuildMember WHERE Name = 'Fenna'")
        Window.Personajes.SelectedItem = "Fenna"
        Assert.Equal("No Guild", Window.NameGuild.Text)
        Assert.False(Window.Aplicar.Enabled)
        Assert.False(Window.BorrarGuild.Enabled)
    End Sub

    ''' <summary>
    ''' Status 64 checks GL2 and status 0 checks GL4. Pressing GL3 writes 32 for the selected member
    ''' at once, without Aplicar, and leaves Belia's 64 untouched.
    ''' </summary>
    <Fact>
    Public Sub ChoosingAMemberShowsItsRankAndARankButtonWritesIt()
        ShowGuild("Lobos")
        Window.Integrantes.SelectedItem = "Belia"
        Assert.True(Window.GL2.Checked)
        Window.Integrantes.SelectedItem = "Ciro"
        Assert.True(Window.GL4.Checked)
        Window.GL3.PerformClick()
        Assert.Equal(32L, CLng(Sql("SELECT G_Status FROM GuildMember WHERE Name = 'Ciro'")))
        Assert.Equal(64L, CLng(Sql("SELECT G_Status FROM GuildMember WHERE Name = 'Belia'")))

        ' The game lowers Ciro meanwhile; the lists' reload after a save clears GL3 and writes nothing.
        Sql("UPDATE GuildMember SET G_Status = 0 WHERE Name = 'Ciro'")
        ' Aplicar's message box is answered so that the click returns.
        Answer(Sub() Window.Aplicar.PerformClick())
        Assert.Equal(0L, CLng(Sql("SELECT G_Status FROM GuildMember WHERE Name = 'Ciro'")))
    End Sub
    ''' <summary>
    ''' ColorSlot11 then MK1 paints cell 1 with hex digit A, so the first 32 digits are A, then the
    ''' fifteen red 4s left in cells 2 to 16, then sixteen empty cells. Sombra is written as union 3
    ''' and "[ NONE ]" as rival 0. After a good save the fields are cleared and editing goes off.
    ''' </summary>
    <Fact>
    Public Sub AplicarWritesNoticeScoreAllyRivalAndEmblem()
        ShowGuild("Lobos")
        Window.Noticia.Text = "Nueva noticia"
        Window.Puntos.Text = "300"
        Window.GuildsFriend.SelectedItem = "Sombra"
        Window.GuildsEnemy.SelectedItem = "[ NONE ]"
        Raise(Window.ColorSlot11, "OnClick", EventArgs.Empty)
        Raise(Window.MK1, "OnClick", EventArgs.Empty)

        Assert.Equal({"!! ALL OK !!"}, Answer(Sub() Window.Aplicar.PerformClick()))
        Assert.Equal("Nueva noticia|300|3|0", Sql("SELECT G_Notice || '|' || G_Score || '|' || G_Union || '|' || G_Rival FROM Guild WHERE G_Name = 'Lobos'"))
        Assert.Equal("A4444444444444440000000000000000", Sql("SELECT hex(G_Mark) FROM Guild WHERE G_Name = 'Lobos'").ToString().Substring(0, 32))
        Assert.Equal("", Window.NameGuild.Text)
        Assert.False(Window.Aplicar.Enabled)
    End Sub

    <Fact>
    Public Sub AplicarShowsTheFailedStepAndMarkError()
        ' Without the MMK_GuildMaker procedure the emblem step fails. Its error shows first, then
        ' the mark error, yet the notice from the earlier step is still stored.
        Sql("DELETE FROM StandInProcedure WHERE Name = 'MMK_GuildMaker'")
        ShowGuild("Halcon")
        Window.Noticia.Text = "Otra"
        Dim Texts As List(Of String) = Answer(Sub() Window.Aplicar.PerformClick())
        Assert.Equal(2, Texts.Count)
        Assert.Contains("MMK_GuildMaker", Texts(0))
        Assert.Equal("!! MARK ERROR !!", Texts(1))
        Assert.Equal("Otra", Sql("SELECT G_Notice FROM Guild WHERE G_Name = 'Halcon'"))

        ' The server refuses the notice and score: only that error shows, and the connection is closed.
        Sql("CREATE TRIGGER Refuse BEFORE UPDATE OF G_Notice ON Guild BEGIN SELECT RAISE(ABORT, 'Refused'); END")
        ' Finally drops the trigger even if the click throws. NewDatabase deletes rows but keeps
        ' triggers, and the server lives for the whole run.
        Try
            Texts = Answer(Sub() Window.Aplicar.PerformClick())
        Finally
            Sql("DROP TRIGGER Refuse")
        End Try
        Assert.Contains("Refused", Texts.Single())
        Assert.Equal(Data.ConnectionState.Closed, DatabaseContext.Connection.State)
    End Sub

    ''' <summary>
    ''' ColorSlot6 gives hex digit 5, so painting CL1 and CL64 yields 5, 62 zeros, 5. Number comes
    ''' out 4 with the three sample guilds present, and the master becomes a member with status 128.
    ''' </summary>
    <Fact>
    Public Sub CreateGuildMakesItWithItsMasterAndEmblem()
        Window.GuildName.Text = "Nueva"
        Window.MasterGuild.SelectedItem = "Goran"
        Raise(Window.ColorSlot6, "OnClick", EventArgs.Empty)
        Raise(Window.CL1, "OnClick", EventArgs.Empty)
        Raise(Window.CL64, "OnClick", EventArgs.Empty)

        Assert.Equal({"!! ALL OK !!"}, Answer(Sub() Window.CreateGuild.PerformClick()))
        Assert.Equal("Goran|4", Sql("SELECT G_Master || '|' || Number FROM Guild WHERE G_Name = 'Nueva'"))
        Assert.Equal(128L, CLng(Sql("SELECT G_Status FROM GuildMember WHERE Name = 'Goran' AND G_Name = 'Nueva'")))
        Assert.Equal("5" & New String("0"c, 62) & "5", Sql("SELECT hex(G_Mark) FROM Guild WHERE G_Name = 'Nueva'"))
        Assert.Contains("Nueva", Window.Guilds.Items.Cast(Of String))

        ' A longer name is created cut to 8 characters, and the emblem goes to that guild.
        Window.GuildName.Text = "Guerreros"
        Window.MasterGuild.SelectedItem = "Elric"
        ' Only CL1 is painted again, with slot 6 still chosen. The result has no trailing 5, so
        ' the first creation emptied the CL grid but kept the chosen colour.
        Raise(Window.CL1, "OnClick", EventArgs.Empty)
        Assert.Equal({"!! ALL OK !!"}, Answer(Sub() Window.CreateGuild.PerformClick()))
        Assert.Equal("5" & New String("0"c, 63), Sql("SELECT hex(G_Mark) FROM Guild WHERE G_Name = 'Guerrero'"))
    End Sub

    ''' <summary>
    ''' "lOBOS" is refused as taken, so the name check ignores case. A missing WZ_GuildCreate shows
    ''' one box naming it and closes the connection. The counts show that none of the three attempts
    ''' added a guild or a membership for Goran.
    ''' </summary>
    <Fact>
    Public Sub CreateGuildRefusesATakenOrEmptyNameWritingNothing()
        Window.MasterGuild.SelectedItem = "Goran"
        Window.GuildName.Text = "lOBOS"
        Assert.Equal({"Guild Name Already Exist" & vbLf & "Use Other Guild Name"}, Answer(Sub() Window.CreateGuild.PerformClick()))
        Window.GuildName.Text = ""
        Assert.Equal({"!!NEED ONE GUILD NAME!!"}, Answer(Sub() Window.CreateGuild.PerformClick()))
        Sql("DELETE FROM StandInProcedure WHERE Name = 'WZ_GuildCreate'")
        Window.GuildName.Text = "Nueva"
        Assert.Contains("WZ_GuildCreate", Answer(Sub() Window.CreateGuild.PerformClick()).Single())
        Assert.Equal(Data.ConnectionState.Closed, DatabaseContext.Connection.State)
        Assert.Equal(3L, CLng(Sql("SELECT COUNT(*) FROM Guild")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM GuildMember WHERE Name = 'Goran'")))
    End Sub

    ''' <summary>
    ''' Answering No to the confirmation keeps the guild, its three members and the shown fields.
    ''' Yes removes the guild and its members and reloads the guild list.
    ''' </summary>
    <Fact>
    Public Sub BorrarGuildRemovesTheGuildOnYesOnly()
        ShowGuild("Lobos")
        Assert.Equal({"!!!!! Delete This Guild !!!!!"}, Answer(Sub() Window.BorrarGuild.PerformClick(), DialogResult.No))
        Assert.Equal(3L, CLng(Sql("SELECT COUNT(*) FROM GuildMember WHERE G_Name = 'Lobos'")))
        Assert.Equal("Lobos", Window.NameGuild.Text)

        Answer(Sub() Window.BorrarGuild.PerformClick(), DialogResult.Yes)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Guild WHERE G_Name = 'Lobos'")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM GuildMember WHERE G_Name = 'Lobos'")))
        Assert.Equal({"Halcon", "Sombra"}, Window.Guilds.Items.Cast(Of String))

        Sql("DELETE FROM StandInProcedure WHERE Name = 'WZ_SetGuildDelete'")
        ShowGuild("Halcon")
        ' Last is used because the confirmation box comes before the error box that names
        ' WZ_SetGuildDelete.
        Assert.Contains("WZ_SetGuildDelete", Answer(Sub() Window.BorrarGuild.PerformClick(), DialogResult.Yes).Last())
        Assert.Equal(Data.ConnectionState.Closed, DatabaseContext.sqlConnection1.State)
    End Sub

    ''' <summary>
    ''' A guild name in GuildSearch is found with Buscar. A member name in PersonajeSearch is found
    ''' with Enter (character 13), which also copies the found guild's name into GuildSearch.
    ''' </summary>
    <Fact>
    Public Sub BuscarFindsAGuildByItsNameOrItsMaster()
        Window.GuildSearch.Text = "Halcon"
        Window.Buscar.PerformClick()
        Assert.Equal("Halcon", Window.NameGuild.Text)
        Assert.Equal("Dana", Window.GuildMaster.Text)

        Window.GuildSearch.Text = ""
        Window.PersonajeSearch.Text = "Fenna"
        Raise(Window.PersonajeSearch, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("Sombra", Window.NameGuild.Text)
        Assert.Equal("Sombra", Window.GuildSearch.Text)
    End Sub

    ''' <summary>
    ''' The guild is changed behind the window, and Reload shows the new notice and score.
    ''' </summary>
    <Fact>
    Public Sub ReloadReadsTheGuildAgain()
        ShowGuild("Halcon")
        Sql("UPDATE Guild SET G_Notice = 'Cambiada', G_Score = 7 WHERE G_Name = 'Halcon'")
        Window.Reload.PerformClick()
        Assert.Equal("Cambiada", Window.Noticia.Text)
        Assert.Equal("7", Window.Puntos.Text)
    End Sub
    ''' <summary>
    ''' Pressing at (10,10) and moving to (40,30) with the left button held moves the window by
    ''' (30,20). Buscar's picture changes on press, then changes away from the pressed one on
    ''' release.
    ''' </summary>
    <Fact>
    Public Sub TheWindowDragsShowsPressedPicturesMinimisesAndCloses()
        Dim Before As Point = Window.Location
        Raise(Window, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(Window, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 30, 0))
        Assert.Equal(New Point(Before.X + 30, Before.Y + 20), Window.Location)

        Dim Released As Image = Window.Buscar.BackgroundImage
        Raise(Window.Buscar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Dim Pressed As Image = Window.Buscar.BackgroundImage
        Raise(Window.Buscar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.NotSame(Released, Pressed)
        Assert.NotSame(Pressed, Window.Buscar.BackgroundImage)

        Window.Minimizar.PerformClick()
        ' Messages are pumped for about half a second before the state is checked, giving the
        ' minimise time to finish.
        For i As Integer = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(25) : Next
        Assert.Equal(FormWindowState.Minimized, Window.WindowState)
        Window.Cerrar.PerformClick()
        Application.DoEvents()
        Assert.True(Window.IsDisposed)
    End Sub
    <Fact>
    Public Sub AnUnreachableDatabaseShowsTheErrorAndTheWindowStaysUsable()
        ' Port 0 takes a free port from the system. Stopping the listener leaves nothing listening
        ' there, so the connection is refused while the host part of Servidor stays the same.
        Dim Closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Closed.Start()
        Dim Servidor As String = IniFile.Servidor
        IniFile.Servidor = Servidor.Split(","c)(0) & "," & CType(Closed.LocalEndpoint, Net.IPEndPoint).Port
        Closed.Stop()
        Window.PersonajeSearch.Text = "Nadie"
        ' The failing search shows one non-empty error box. Restoring Servidor and then searching
        ' for Dana shows the window still works.
        Dim Texts As List(Of String) = Answer(Sub() Window.Buscar.PerformClick())
        Assert.Single(Texts)
        Assert.NotEqual("", Texts(0))

        IniFile.Servidor = Servidor
        Window.PersonajeSearch.Text = "Dana"
        Window.Buscar.PerformClick()
        Assert.Equal("Halcon", Window.NameGuild.Text)
    End Sub
End Class
