' Runs a Windows form for picking a guild and its character, showing that guild's friend, rival,
' members, mark, notice and score, saving edits, and creating new guilds in a SQL Server database.
' Selecting in Guilds or Personajes keeps both lists on the same index and writes the choice into
' PlayerState.Selection. GuildSessionActions.CargarDatosGuildPlayer then fills the guild fields
' there, and the form copies them into its controls. The queries here share the connection,
' command and reader held in DatabaseContext, and the connection is opened again only after
' DatabaseGate.DesconexionSql has run. Saving and creating count their successful steps and, on
' full success, call ResetMK and CargarGuilds.
Partial Public Class GuildMaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs three queries in a row on the shared connection: the friend guild name, the rival guild
    ''' name, and the member list of PlayerState.Selection.GuildName. It must run after
    ''' PlayerState.Selection is filled, because it reads the friend and rival numbers from there.
    ''' Failures outside the two Try blocks, such as a failed Open, are not caught here and reach
    ''' the caller.
    ''' </summary>
    Public Function CargarDatosGuild()

        ' DatabaseGate.ConexionSql is called only once here; the second and third queries reopen
        ' DatabaseContext.Connection directly after each DesconexionSql.
        DatabaseGate.ConexionSql()
        DatabaseContext.Connection.Open()
        DatabaseContext.Command.Connection = DatabaseContext.Connection

        DatabaseContext.Command.CommandText = "SELECT G_Name FROM Guild WHERE Number=@number;"
        DatabaseContext.Command.Parameters.Clear()
        ' A Nothing guild number is sent as an empty string instead, so the parameter always
        ' carries a value.
        DatabaseContext.Command.Parameters.AddWithValue("@number", If(PlayerState.Selection.FriendGuildNumber, ""))
        DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
        Try
            ' When no guild has that number, Read returns False and reading G_Name throws, so the
            ' Catch below selects index 0 instead.
            DatabaseContext.Reader.Read()
            If DatabaseContext.Reader("G_Name").ToString() <> "" Then
                GuildsFriend.SelectedItem = DatabaseContext.Reader("G_Name").ToString()
            Else
                GuildsFriend.SelectedIndex = 0
            End If
        Catch
            GuildsFriend.SelectedIndex = 0
        End Try
        ' The reader is closed before the connection is reused, since a SqlConnection allows only
        ' one open reader at a time by default.
        DatabaseContext.Reader.Close()
        DatabaseGate.DesconexionSql()

        DatabaseContext.Connection.Open()
        DatabaseContext.Command.Connection = DatabaseContext.Connection

        DatabaseContext.Command.CommandText = "SELECT G_Name FROM Guild WHERE Number=@number;"
        DatabaseContext.Command.Parameters.Clear()
        ' Same lookup as the friend guild above, but it uses the rival number and sets
        ' GuildsEnemy.
        DatabaseContext.Command.Parameters.AddWithValue("@number", If(PlayerState.Selection.RivalGuildNumber, ""))
        DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
        Try
            DatabaseContext.Reader.Read()
            If DatabaseContext.Reader("G_Name").ToString() <> "" Then
                GuildsEnemy.SelectedItem = DatabaseContext.Reader("G_Name").ToString()
            Else
                GuildsEnemy.SelectedIndex = 0
            End If
        Catch
            GuildsEnemy.SelectedIndex = 0
        End Try
        DatabaseContext.Reader.Close()
        DatabaseGate.DesconexionSql()

        DatabaseContext.Connection.Open()
        DatabaseContext.Command.Connection = DatabaseContext.Connection

        ' Sorting by G_Status descending puts higher ranks first, so a master set to 128 by
        ' CreateGuildClick heads the list, ahead of members with 64, 32 or 0.
        DatabaseContext.Command.CommandText = "SELECT Name, G_Status FROM GuildMember WHERE G_Name=@name ORDER BY G_Status DESC"
        DatabaseContext.Command.Parameters.Clear()
        DatabaseContext.Command.Parameters.AddWithValue("@name", If(PlayerState.Selection.GuildName, ""))

        DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
        ' Clearing first stops a previously shown guild's members from staying in the list; a
        ' guild with no members leaves it empty.
        Integrantes.Items.Clear()
        While DatabaseContext.Reader.Read()
            ' Only names are listed; each member's status is read again by
            ' Integrantes_SelectedIndexChanged when that member is picked.
            Integrantes.Items.Add(DatabaseContext.Reader("Name").ToString)
        End While

        DatabaseContext.Reader.Close()
        DatabaseGate.DesconexionSql()
        ' Returns True on every path that gets this far; callers here ignore the result.
        Return (True)
    End Function

    ''' <summary>
    ''' Sets every MK and CL control back to transparent with Tag 0: 64 in the first set and 64 in
    ''' the second. A control added to either set needs its own line here. Called only after a save
    ''' or create reports success.
    ''' </summary>
    Public Function ResetMK()

        MK1.BackColor = Color.Transparent
        MK1.Tag = 0

        MK2.BackColor = Color.Transparent
        MK2.Tag = 0

        MK3.BackColor = Color.Transparent
        MK3.Tag = 0

        MK4.BackColor = Color.Transparent
        MK4.Tag = 0

        MK5.BackColor = Color.Transparent
        MK5.Tag = 0

        MK6.BackColor = Color.Transparent
        MK6.Tag = 0

        MK7.BackColor = Color.Transparent
        MK7.Tag = 0

        MK8.BackColor = Color.Transparent
        MK8.Tag = 0

        MK9.BackColor = Color.Transparent
        MK9.Tag = 0

        MK10.BackColor = Color.Transparent
        MK10.Tag = 0

        MK11.BackColor = Color.Transparent
        MK11.Tag = 0

        MK12.BackColor = Color.Transparent
        MK12.Tag = 0

        MK13.BackColor = Color.Transparent
        MK13.Tag = 0

        MK14.BackColor = Color.Transparent
        MK14.Tag = 0

        MK15.BackColor = Color.Transparent
        MK15.Tag = 0

        MK16.BackColor = Color.Transparent
        MK16.Tag = 0

        MK17.BackColor = Color.Transparent
        MK17.Tag = 0

        MK18.BackColor = Color.Transparent
        MK18.Tag = 0

        MK19.BackColor = Color.Transparent
        MK19.Tag = 0

        MK20.BackColor = Color.Transparent
        MK20.Tag = 0

        MK21.BackColor = Color.Transparent
        MK21.Tag = 0

        MK22.BackColor = Color.Transparent
        MK22.Tag = 0

        MK23.BackColor = Color.Transparent
        MK23.Tag = 0

        MK24.BackColor = Color.Transparent
        MK24.Tag = 0

        MK25.BackColor = Color.Transparent
        MK25.Tag = 0

        MK26.BackColor = Color.Transparent
        MK26.Tag = 0

        MK27.BackColor = Color.Transparent
        MK27.Tag = 0

        MK28.BackColor = Color.Transparent
        MK28.Tag = 0

        MK29.BackColor = Color.Transparent
        MK29.Tag = 0

        MK30.BackColor = Color.Transparent
        MK30.Tag = 0

        MK31.BackColor = Color.Transparent
        MK31.Tag = 0

        MK32.BackColor = Color.Transparent
        MK32.Tag = 0

        MK33.BackColor = Color.Transparent
        MK33.Tag = 0

        MK34.BackColor = Color.Transparent
        MK34.Tag = 0

        MK35.BackColor = Color.Transparent
        MK35.Tag = 0

        MK36.BackColor = Color.Transparent
        MK36.Tag = 0

        MK37.BackColor = Color.Transparent
        MK37.Tag = 0

        MK38.BackColor = Color.Transparent
        MK38.Tag = 0

        MK39.BackColor = Color.Transparent
        MK39.Tag = 0

        MK40.BackColor = Color.Transparent
        MK40.Tag = 0

        MK41.BackColor = Color.Transparent
        MK41.Tag = 0

        MK42.BackColor = Color.Transparent
        MK42.Tag = 0

        MK43.BackColor = Color.Transparent
        MK43.Tag = 0

        MK44.BackColor = Color.Transparent
        MK44.Tag = 0

        MK45.BackColor = Color.Transparent
        MK45.Tag = 0

        MK46.BackColor = Color.Transparent
        MK46.Tag = 0

        MK47.BackColor = Color.Transparent
        MK47.Tag = 0

        MK48.BackColor = Color.Transparent
        MK48.Tag = 0

        MK49.BackColor = Color.Transparent
        MK49.Tag = 0

        MK50.BackColor = Color.Transparent
        MK50.Tag = 0

        MK51.BackColor = Color.Transparent
        MK51.Tag = 0

        MK52.BackColor = Color.Transparent
        MK52.Tag = 0

        MK53.BackColor = Color.Transparent
        MK53.Tag = 0

        MK54.BackColor = Color.Transparent
        MK54.Tag = 0

        MK55.BackColor = Color.Transparent
        MK55.Tag = 0

        MK56.BackColor = Color.Transparent
        MK56.Tag = 0

        MK57.BackColor = Color.Transparent
        MK57.Tag = 0

        MK58.BackColor = Color.Transparent
        MK58.Tag = 0

        MK59.BackColor = Color.Transparent
        MK59.Tag = 0

        MK60.BackColor = Color.Transparent
        MK60.Tag = 0

        MK61.BackColor = Color.Transparent
        MK61.Tag = 0

        MK62.BackColor = Color.Transparent
        MK62.Tag = 0

        MK63.BackColor = Color.Transparent
        MK63.Tag = 0

        MK64.BackColor = Color.Transparent
        MK64.Tag = 0

        CL1.BackColor = Color.Transparent
        CL1.Tag = 0

        CL2.BackColor = Color.Transparent
        CL2.Tag = 0

        CL3.BackColor = Color.Transparent
        CL3.Tag = 0

        CL4.BackColor = Color.Transparent
        CL4.Tag = 0

        CL5.BackColor = Color.Transparent
        CL5.Tag = 0

        CL6.BackColor = Color.Transparent
        CL6.Tag = 0

        CL7.BackColor = Color.Transparent
        CL7.Tag = 0

        CL8.BackColor = Color.Transparent
        CL8.Tag = 0

        CL9.BackColor = Color.Transparent
        CL9.Tag = 0

        CL10.BackColor = Color.Transparent
        CL10.Tag = 0

        CL11.BackColor = Color.Transparent
        CL11.Tag = 0

        CL12.BackColor = Color.Transparent
        CL12.Tag = 0

        CL13.BackColor = Color.Transparent
        CL13.Tag = 0

        CL14.BackColor = Color.Transparent
        CL14.Tag = 0

        CL15.BackColor = Color.Transparent
        CL15.Tag = 0

        CL16.BackColor = Color.Transparent
        CL16.Tag = 0

        CL17.BackColor = Color.Transparent
        CL17.Tag = 0

        CL18.BackColor = Color.Transparent
        CL18.Tag = 0

        CL19.BackColor = Color.Transparent
        CL19.Tag = 0

        CL20.BackColor = Color.Transparent
        CL20.Tag = 0

        CL21.BackColor = Color.Transparent
        CL21.Tag = 0

        CL22.BackColor = Color.Transparent
        CL22.Tag = 0

        CL23.BackColor = Color.Transparent
        CL23.Tag = 0

        CL24.BackColor = Color.Transparent
        CL24.Tag = 0

        CL25.BackColor = Color.Transparent
        CL25.Tag = 0

        CL26.BackColor = Color.Transparent
        CL26.Tag = 0

        CL27.BackColor = Color.Transparent
        CL27.Tag = 0

        CL28.BackColor = Color.Transparent
        CL28.Tag = 0

        CL29.BackColor = Color.Transparent
        CL29.Tag = 0

        CL30.BackColor = Color.Transparent
        CL30.Tag = 0

        CL31.BackColor = Color.Transparent
        CL31.Tag = 0

        CL32.BackColor = Color.Transparent
        CL32.Tag = 0

        CL33.BackColor = Color.Transparent
        CL33.Tag = 0

        CL34.BackColor = Color.Transparent
        CL34.Tag = 0

        CL35.BackColor = Color.Transparent
        CL35.Tag = 0

        CL36.BackColor = Color.Transparent
        CL36.Tag = 0

        CL37.BackColor = Color.Transparent
        CL37.Tag = 0

        CL38.BackColor = Color.Transparent
        CL38.Tag = 0

        CL39.BackColor = Color.Transparent
        CL39.Tag = 0

        CL40.BackColor = Color.Transparent
        CL40.Tag = 0

        CL41.BackColor = Color.Transparent
        CL41.Tag = 0

        CL42.BackColor = Color.Transparent
        CL42.Tag = 0

        CL43.BackColor = Color.Transparent
        CL43.Tag = 0

        CL44.BackColor = Color.Transparent
        CL44.Tag = 0

        CL45.BackColor = Color.Transparent
        CL45.Tag = 0

        CL46.BackColor = Color.Transparent
        CL46.Tag = 0

        CL47.BackColor = Color.Transparent
        CL47.Tag = 0

        CL48.BackColor = Color.Transparent
        CL48.Tag = 0

        CL49.BackColor = Color.Transparent
        CL49.Tag = 0

        CL50.BackColor = Color.Transparent
        CL50.Tag = 0

        CL51.BackColor = Color.Transparent
        CL51.Tag = 0

        CL52.BackColor = Color.Transparent
        CL52.Tag = 0

        CL53.BackColor = Color.Transparent
        CL53.Tag = 0

        CL54.BackColor = Color.Transparent
        CL54.Tag = 0

        CL55.BackColor = Color.Transparent
        CL55.Tag = 0

        CL56.BackColor = Color.Transparent
        CL56.Tag = 0

        CL57.BackColor = Color.Transparent
        CL57.Tag = 0

        CL58.BackColor = Color.Transparent
        CL58.Tag = 0

        CL59.BackColor = Color.Transparent
        CL59.Tag = 0

        CL60.BackColor = Color.Transparent
        CL60.Tag = 0

        CL61.BackColor = Color.Transparent
        CL61.Tag = 0

        CL62.BackColor = Color.Transparent
        CL62.Tag = 0

        CL63.BackColor = Color.Transparent
        CL63.Tag = 0

        CL64.BackColor = Color.Transparent
        CL64.Tag = 0

        ' Both callers ignore this result.
        Return (True)

    End Function


    ''' <summary>
    ''' Pads the two list captions with a space on each side and adds the window title to the
    ''' existing form caption. Titulo then mirrors it. Each call appends another suffix to Me.Text,
    ''' so only the single call from GuildMaker_Load leaves one.
    ''' </summary>
    Public Function Traducir()

        Guilds.Text = " " & UiStrings.SelectGuildText & " "
        Personajes.Text = " " & UiStrings.SelectPersonPrompt & " "
        Me.Text = Me.Text & " - " & WindowTexts.GuildMakerTitle
        Titulo.Text = Me.Text

        Return (True)

    End Function


    Private Sub GuildMaker_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The progress window is shown before any loading and hidden only after the last step,
        ' with fixed values set between the steps.
        VentanaBarraLoad.DefInstance.Show()

        IniFile.IniciarDefaultOptions()
        VentanaBarraLoad.DefInstance.Carga.Value = 10

        VentanaBarraLoad.DefInstance.Carga.Value = 40

        ' CargarGuilds runs before Traducir, so the captions Traducir sets are applied after the
        ' lists are loaded.
        CargarGuilds()

        VentanaBarraLoad.DefInstance.Carga.Value = 60

        Traducir()

        VentanaBarraLoad.DefInstance.Carga.Value = 80

        ClientHelpers.CargarTextoPersonalizado()

        VentanaBarraLoad.DefInstance.Carga.Value = 100

        VentanaBarraLoad.DefInstance.Hide()
        ' Focus followed by Select leaves the cursor in Buscar once loading ends.
        Buscar.Focus()
        Buscar.Select()

    End Sub

    Private Sub Guilds_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Guilds.SelectedIndexChanged
        ' Guilds and Personajes are paired by index. Setting Personajes here raises its handler,
        ' which sets Guilds back to the same index, and that assignment raises no further event
        ' because the index does not change.
        Personajes.SelectedIndex = Guilds.SelectedIndex
        ' ExcepcionesON runs only after the Personajes handler raised by the line above has
        ' finished, including any ExcepcionesOFF it called.
        ExcepcionesON()
    End Sub

    Private Sub Personajes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Personajes.SelectedIndexChanged
        Guilds.SelectedIndex = Personajes.SelectedIndex

        ' These two texts are provisional; NameGuild is overwritten below with
        ' PlayerState.Selection.GuildName once CargarDatosGuildPlayer has run.
        NameGuild.Text = Guilds.SelectedItem
        GuildMaster.Text = Personajes.SelectedItem

        PlayerState.Selection.GuildName = Guilds.SelectedItem
        PlayerState.Selection.CharacterName = Personajes.SelectedItem

        ' This call must come after the two assignments above and before the reads below, because
        ' the mark, notice and score shown next are taken from PlayerState.Selection.
        GuildSessionActions.CargarDatosGuildPlayer()

        ' The comparison is exact and case-sensitive, so only the literal "No Guild" turns the
        ' exceptions off.
        If PlayerState.Selection.GuildName = "No Guild" Then
            ExcepcionesOFF()
        End If

        NameGuild.Text = PlayerState.Selection.GuildName
        ' MARCKA receives the mark held in PlayerState.Selection.GuildMark after the load above.
        MARCKA(PlayerState.Selection.GuildMark)
        Noticia.Text = PlayerState.Selection.GuildNotice
        Puntos.Text = PlayerState.Selection.GuildScore

        ' Runs last, so the friend, rival and member queries use the numbers and guild name just
        ' loaded.
        CargarDatosGuild()
        Buscar.Focus()
        Buscar.Select()


    End Sub

    ''' <summary>
    ''' Maps the picked member's G_Status to a rank button: 128 checks GL1, 64 GL2, 32 GL3 and 0
    ''' GL4. Any other value leaves the current check as it is. The lookup filters by member name
    ''' only, so if several rows share that name, each is read in turn and the last match wins.
    ''' </summary>
    Private Sub Integrantes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Integrantes.SelectedIndexChanged
        DatabaseGate.ConexionSql()
        Try
            DatabaseContext.Connection.Open()
            DatabaseContext.Command.Connection = DatabaseContext.Connection

            DatabaseContext.Command.CommandText = "SELECT G_Status FROM GuildMember WHERE Name=@name"
            DatabaseContext.Command.Parameters.Clear()
            ' With nothing selected, CStr gives Nothing, and the name is sent as an empty string
            ' instead.
            DatabaseContext.Command.Parameters.AddWithValue("@name", If(CStr(Integrantes.SelectedItem), ""))
            DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
            While DatabaseContext.Reader.Read()
                If DatabaseContext.Reader("G_Status") = 128 Then
                    GL1.Checked = True
                End If
                If DatabaseContext.Reader("G_Status") = 64 Then
                    GL2.Checked = True
                End If
                If DatabaseContext.Reader("G_Status") = 32 Then
                    GL3.Checked = True
                End If
                If DatabaseContext.Reader("G_Status") = 0 Then
                    GL4.Checked = True
                End If
            End While
            DatabaseContext.Reader.Close()
        Catch ex As Exception
            ' Errors are shown and not rethrown; DesconexionSql below still runs.
            MsgBox(ex.Message)
        End Try
        DatabaseGate.DesconexionSql()
    End Sub

    Private Sub MasterGuild_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MasterGuild.SelectedIndexChanged
        ' Nothing in this file disables the button again once a master has been picked.
        CreateGuild.Enabled = True
    End Sub

    'BOTON MINIMIZAR
    Private Sub MinimizeWindow(ByVal sender As Object, ByVal e As EventArgs) Handles Minimizar.Click
        ' Acts on DefInstance, not Me.
        DefInstance.WindowState = FormWindowState.Minimized
    End Sub

    'BOTON CERRAR
    Private Sub CloseWindow(ByVal sender As Object, ByVal e As EventArgs) Handles Cerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the Personajes selection steps for the current index, so the shown guild is re-read
    ''' from the database without changing the selection. If Guilds was on a different index, the
    ''' first assignment also raises the Guilds handler.
    ''' </summary>
    Private Sub ReloadGuild(ByVal sender As Object, ByVal e As EventArgs) Handles Reload.Click
        Guilds.SelectedIndex = Personajes.SelectedIndex

        NameGuild.Text = Guilds.SelectedItem
        GuildMaster.Text = Personajes.SelectedItem

        PlayerState.Selection.GuildName = Guilds.SelectedItem
        PlayerState.Selection.CharacterName = Personajes.SelectedItem

        GuildSessionActions.CargarDatosGuildPlayer()

        If PlayerState.Selection.GuildName = "No Guild" Then
            ExcepcionesOFF()
        End If

        NameGuild.Text = PlayerState.Selection.GuildName
        MARCKA(PlayerState.Selection.GuildMark)
        Noticia.Text = PlayerState.Selection.GuildNotice
        Puntos.Text = PlayerState.Selection.GuildScore

        CargarDatosGuild()
        Buscar.Focus()
        Buscar.Select()
    End Sub

    ''' <summary>
    ''' Saves the notice and score, then the marks. StepsOk gains 1 for each step that succeeds and
    ''' loses 1 for each that fails. A failure in the first step leaves the method at once. After
    ''' that, 3 means all three steps worked and 1 means exactly one of the last two failed.
    ''' </summary>
    Private Sub SaveGuild(ByVal sender As Object, ByVal e As EventArgs) Handles Aplicar.Click

        Dim StepsOk As Integer

        ' Counter trace: the first step takes it to 1. Each later step then adds or subtracts 1,
        ' so it ends at 3, 1 or -1.
        StepsOk = 0

        'StepsOk ********************************************************************************

        DatabaseGate.ConexionSql()

        Try
            DatabaseContext.Connection.Open()
            DatabaseContext.Command.Connection = DatabaseContext.Connection

            ' The row is found by the text in NameGuild, so a guild shown under a changed name
            ' updates nothing.
            DatabaseContext.Command.CommandText = "UPDATE Guild SET G_Notice=@notice, G_Score=@score WHERE G_Name = @name"
            DatabaseContext.Command.Parameters.Clear()
            DatabaseContext.Command.Parameters.AddWithValue("@notice", Noticia.Text)
            ' The score goes as the text in Puntos, so the server converts it to the column type;
            ' if that conversion fails, the step throws and the method exits.
            DatabaseContext.Command.Parameters.AddWithValue("@score", Puntos.Text)
            DatabaseContext.Command.Parameters.AddWithValue("@name", NameGuild.Text)
            DatabaseContext.Command.ExecuteReader()
            StepsOk = StepsOk + 1
        Catch ex As Exception
            StepsOk = StepsOk - 1
            MsgBox(ex.Message)
            ' Closing the connection here keeps it from staying open for the next Open elsewhere
            ' on this form.
            DatabaseGate.DesconexionSql()
            Exit Sub
        End Try

        Try
            ' Exceptions from TransactionHelpers are counted as the second step and do not stop
            ' the mark step that follows.
            TransactionHelpers.ConectarBBDD()
            TransactionHelpers.ActualizarBBDD()
            StepsOk = StepsOk + 1
        Catch ex As Exception
            StepsOk = StepsOk - 1
            MsgBox(ex.Message)
        End Try

        ' The mark string is taken before the connection is closed and reopened for the mark step.
        Dim marks As String = MARCK(0)
        DatabaseGate.DesconexionSql()
        ' This Open is outside any Try, so if it fails the exception leaves the handler and no
        ' message is shown.
        DatabaseContext.Connection.Open()
        ' ConvertirMARCS runs on the reopened connection before the procedure, which itself is
        ' given only the guild name.
        ClientHelpers.ConvertirMARCS(marks)

        Try
            Dim cmd1 As New SqlClient.SqlCommand("MMK_GuildMaker", DatabaseContext.Connection) With {
                .CommandType = CommandType.StoredProcedure
            }

            ' The size of 10 cuts longer names; for example, "ABCDEFGHIJKL" is sent as
            ' "ABCDEFGHIJ".
            cmd1.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar, 10)).Direction = ParameterDirection.Input
            cmd1.Parameters("@Name").Value = NameGuild.Text

            cmd1.ExecuteNonQuery()
            cmd1.Dispose()
            StepsOk = StepsOk + 1

        Catch ex As Exception
            StepsOk = StepsOk - 1
            MsgBox(ex.Message)
        End Try

        DatabaseGate.DesconexionSql()

        ' With both later steps failing, StepsOk ends at -1 and neither message is shown.
        If StepsOk = 1 Then
            MsgBox("!! MARK ERROR !!")
        End If

        ' Only full success clears the mark grid and reloads the lists; a partial result keeps the
        ' marks on screen.
        If StepsOk = 3 Then
            MsgBox("!! ALL OK !!")
            ResetMK()
            CargarGuilds()
        End If

    End Sub


    ''' <summary>
    ''' Creates a guild in three stages: a name check, the create procedure with master status, and
    ''' the marks. NameTaken = 1 blocks creation. StagesOk counts the successful stages, so 2 means
    ''' everything succeeded.
    ''' </summary>
    Private Sub CreateGuildClick(ByVal sender As Object, ByVal e As EventArgs) Handles CreateGuild.Click

        Dim NameTaken As Integer
        Dim StagesOk As Integer

        ' Both counters start at 0; NameTaken becomes 1 on a matching name or on a read error.
        NameTaken = 0
        StagesOk = 0

        ' An empty name goes straight to the message at the end, with no database access.
        If Me.GuildName.Text.Length > 0 Then

            ' The returned string is discarded here; MARCK(1) is called again before the marks are
            ' sent.
            MARCK(1)

            DatabaseGate.ConexionSql()
            Try
                DatabaseContext.Connection.Open()
                DatabaseContext.Command.Connection = DatabaseContext.Connection

                ' Every guild name is read and compared in upper case, so typing "alpha" when
                ' "ALPHA" exists counts as taken. The comparison uses the full typed text, while
                ' the create call below cuts it to 8 characters.
                DatabaseContext.Command.CommandText = "SELECT G_Name FROM Guild;"
                DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
                While DatabaseContext.Reader.Read()
                    If DatabaseContext.Reader("G_Name").ToString().ToUpper = GuildName.Text.ToUpper Then
                        NameTaken = 1
                    End If
                End While
                DatabaseContext.Reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' A failed read also sets NameTaken, so nothing is created and the "already exist"
                ' message is shown.
                NameTaken = 1
            End Try
            DatabaseGate.DesconexionSql()

            If NameTaken <> 1 Then

                '     CREAR EN SERVER

                DatabaseGate.ConexionSql()
                ' This Open is outside the Try below, so if it fails the exception leaves the
                ' handler.
                DatabaseContext.Connection.Open()

                Try
                    Dim cmd1 As New SqlClient.SqlCommand("WZ_GuildCreate", DatabaseContext.Connection) With {
                        .CommandType = CommandType.StoredProcedure
                    }

                    ' Parameter sizes cut the values: the guild name to 8 characters and the
                    ' master name to 10.
                    cmd1.Parameters.Add(New SqlClient.SqlParameter("@GuildName", SqlDbType.VarChar, 8)).Direction = ParameterDirection.Input
                    cmd1.Parameters.Add(New SqlClient.SqlParameter("@MasterName", SqlDbType.VarChar, 10)).Direction = ParameterDirection.Input

                    cmd1.Parameters("@GuildName").Value = GuildName.Text
                    cmd1.Parameters("@MasterName").Value = MasterGuild.Text

                    cmd1.ExecuteNonQuery()
                    cmd1.Dispose()

                    DatabaseContext.Command.Connection = DatabaseContext.Connection
                    ' Sets status 128 on every GuildMember row with the master's name; this is the
                    ' value Integrantes_SelectedIndexChanged maps to GL1 and the member query
                    ' sorts first.
                    DatabaseContext.Command.CommandText = "UPDATE GuildMember SET G_Status=128 WHERE Name = @name"
                    DatabaseContext.Command.Parameters.Clear()
                    DatabaseContext.Command.Parameters.AddWithValue("@name", MasterGuild.Text)
                    ' Any failure in creating the guild or setting the master closes the connection
                    ' and leaves the method before the marks are written.
                    DatabaseContext.Command.ExecuteReader()
                    ' Creating the guild and setting the master count together as one stage.
                    StagesOk = StagesOk + 1
                Catch ex As Exception
                    MsgBox(ex.Message)
                    DatabaseGate.DesconexionSql()
                    Exit Sub
                End Try
                DatabaseGate.DesconexionSql()

                ' Repeats the outer test and is always true here, since NameTaken is not changed
                ' in between.
                If NameTaken <> 1 Then
                    DatabaseGate.ConexionSql()
                    DatabaseContext.Connection.Open()
                    ' Marks are written only after the guild exists, under the name typed in
                    ' GuildName, cut to 8 characters as the guild was created.
                    ClientHelpers.ConvertirMARCS(MARCK(1))
                    Try

                        Dim cmd1 As New SqlClient.SqlCommand("MMK_GuildMaker", DatabaseContext.Connection) With {
                            .CommandType = CommandType.StoredProcedure
                        }

                        ' The size of 8 matches the create call, so the marks go to the same cut
                        ' name as the guild.
                        cmd1.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar, 8)).Direction = ParameterDirection.Input
                        cmd1.Parameters("@Name").Value = GuildName.Text

                        cmd1.ExecuteNonQuery()
                        cmd1.Dispose()
                        StagesOk = StagesOk + 1

                    Catch ex As Exception
                        ' A failure here takes StagesOk from 1 to 0, so no success message appears.
                        StagesOk = StagesOk - 1
                        MsgBox(ex.Message)
                    End Try
                    DatabaseGate.DesconexionSql()
                End If


                If StagesOk = 1 Then
                    MsgBox("!! MARK ERROR !!")
                End If

                ' 2 is reached only when both stages succeeded; the grid is then cleared and the
                ' lists reloaded.
                If StagesOk = 2 Then
                    MsgBox("!! ALL OK !!")
                    ResetMK()
                    CargarGuilds()
                End If
            Else
                ' Shown both for a matching name and for a failed name check.
                MsgBox("Guild Name Already Exist" & vbLf & "Use Other Guild Name")
            End If
        Else
            ' Style 0 gives a message box with only an OK button, titled "!!GuildMaker!!".
            MsgBox("!!NEED ONE GUILD NAME!!", 0, "!!GuildMaker!!")
        End If

    End Sub

End Class
