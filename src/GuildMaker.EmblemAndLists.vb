' Supports the guild editor form: the window can be dragged by its background, the guild-editing
' controls are switched on or off as a group, and two sets of 64 coloured cells are converted to
' and from an emblem string. It also fills the guild, master, friend, enemy and character lists
' from the Guild and Character tables. CargarGuilds is the reload path. It disables the editing
' controls through ExcepcionesOFF, clears every field, then runs two queries in turn on the
' connection, command and reader shared through DatabaseContext. MARCKA paints the MK cells and
' stores each cell's code character in its Tag. MARCK reads those Tags, or the CL cells' Tags,
' back in the same order, so the Tag and not the BackColor is what becomes the emblem string.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class GuildMaker
    Inherits Form

    ''' <summary>
    ''' Keeps the window from staying maximized and answers the hit test of the client area as the
    ''' caption's, so the window can be dragged by its background.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' This check runs before any message is handled, including WM_NCHITTEST, so a maximize is
        ' reverted on the next message the form receives.
        If WindowState = FormWindowState.Maximized Then WindowState = FormWindowState.Normal

        ' The base call comes first here because the hit-test result it writes into m.Result is
        ' what the HTCLIENT check below examines.
        If m.Msg = WM_NCHITTEST Then

            'Llamada base
            MyBase.WndProc(m)

            ' Only HTCLIENT is changed to HTCAPTION. Any other result is passed through untouched.
            If m.Result.ToInt32() = HTCLIENT Then m.Result = New IntPtr(HTCAPTION)
        Else
            'llamada base
            MyBase.WndProc(m)
        End If

    End Sub

    ''' <summary>
    ''' Enables the same controls that ExcepcionesOFF disables, in the same groups: the action
    ''' buttons, the guild detail fields and the four GL check boxes. It is declared without a
    ''' return type, so it returns True boxed as Object.
    ''' </summary>
    Function ExcepcionesON()
        BorrarGuild.Enabled = True
        Aplicar.Enabled = True
        Reload.Enabled = True

        Puntos.Enabled = True
        Noticia.Enabled = True
        Integrantes.Enabled = True
        GuildsFriend.Enabled = True
        GuildsEnemy.Enabled = True
        Tipo.Enabled = True

        GL1.Enabled = True
        GL2.Enabled = True
        GL3.Enabled = True
        GL4.Enabled = True
        Return True
    End Function

    ''' <summary>
    ''' Mirror of ExcepcionesON; a control added to one list should be added to the other, or it
    ''' will stay permanently enabled or disabled across reloads.
    ''' </summary>
    Function ExcepcionesOFF()
        BorrarGuild.Enabled = False
        Aplicar.Enabled = False
        Reload.Enabled = False

        Puntos.Enabled = False
        Noticia.Enabled = False
        Integrantes.Enabled = False
        GuildsFriend.Enabled = False
        GuildsEnemy.Enabled = False
        Tipo.Enabled = False

        GL1.Enabled = False
        GL2.Enabled = False
        GL3.Enabled = False
        GL4.Enabled = False
        Return True
    End Function

    ''' <summary>
    ''' Paints the MK cells from Valor, one character per cell starting at character 1 because Mid
    ''' is 1-based, so character i drives cell MKi. Valor is untyped and is used here as a string.
    ''' </summary>
    Function MARCKA(ByVal Valor)
        For i As Integer = 1 To 64
            Dim Conversion As String = Mid(Valor, i, 1).ToUpper
            ' Reset for every character so that no cell inherits the previous cell's colour.
            Dim Colorset As Color = Color.Transparent
            ' Example: a Valor starting with "13" compares "1" against the cases until it equals
            ' 1, giving Black; then "3" equals 3, giving White.
            Select Case Conversion
                Case Is = 0
                    Colorset = Color.Transparent
                Case Is = 1
                    Colorset = Color.Black
                Case Is = 2
                    Colorset = Color.Gray
                Case Is = 3
                    Colorset = Color.White
                Case Is = 4
                    Colorset = Color.Red
                Case Is = 5
                    Colorset = Color.DarkOrange
                Case Is = 6
                    Colorset = Color.Yellow
                Case Is = 7
                    Colorset = Color.YellowGreen
                Case Is = 8
                    Colorset = Color.Lime
                Case Is = 9
                    Colorset = Color.MediumSpringGreen
                Case Is = "A"
                    Colorset = Color.Aqua
                Case Is = "B"
                    Colorset = Color.DodgerBlue
                Case Is = "C"
                    Colorset = Color.Blue
                Case Is = "D"
                    Colorset = Color.BlueViolet
                Case Is = "E"
                    Colorset = Color.Violet
                Case Is = "F"
                    Colorset = Color.DeepPink
            End Select
            ' Maps the loop index to the control with the same number, setting the colour for
            ' display and the character in Tag so MARCK can rebuild the string later.
            Select Case i
                Case 1
                    MK1.BackColor = Colorset
                    MK1.Tag = Conversion
                Case 2
                    MK2.BackColor = Colorset
                    MK2.Tag = Conversion
                Case 3
                    MK3.BackColor = Colorset
                    MK3.Tag = Conversion
                Case 4
                    MK4.BackColor = Colorset
                    MK4.Tag = Conversion
                Case 5
                    MK5.BackColor = Colorset
                    MK5.Tag = Conversion
                Case 6
                    MK6.BackColor = Colorset
                    MK6.Tag = Conversion
                Case 7
                    MK7.BackColor = Colorset
                    MK7.Tag = Conversion
                Case 8
                    MK8.BackColor = Colorset
                    MK8.Tag = Conversion
                Case 9
                    MK9.BackColor = Colorset
                    MK9.Tag = Conversion
                Case 10
                    MK10.BackColor = Colorset
                    MK10.Tag = Conversion
                Case 11
                    MK11.BackColor = Colorset
                    MK11.Tag = Conversion
                Case 12
                    MK12.BackColor = Colorset
                    MK12.Tag = Conversion
                Case 13
                    MK13.BackColor = Colorset
                    MK13.Tag = Conversion
                Case 14
                    MK14.BackColor = Colorset
                    MK14.Tag = Conversion
                Case 15
                    MK15.BackColor = Colorset
                    MK15.Tag = Conversion
                Case 16
                    MK16.BackColor = Colorset
                    MK16.Tag = Conversion
                Case 17
                    MK17.BackColor = Colorset
                    MK17.Tag = Conversion
                Case 18
                    MK18.BackColor = Colorset
                    MK18.Tag = Conversion
                Case 19
                    MK19.BackColor = Colorset
                    MK19.Tag = Conversion
                Case 20
                    MK20.BackColor = Colorset
                    MK20.Tag = Conversion
                Case 21
                    MK21.BackColor = Colorset
                    MK21.Tag = Conversion
                Case 22
                    MK22.BackColor = Colorset
                    MK22.Tag = Conversion
                Case 23
                    MK23.BackColor = Colorset
                    MK23.Tag = Conversion
                Case 24
                    MK24.BackColor = Colorset
                    MK24.Tag = Conversion
                Case 25
                    MK25.BackColor = Colorset
                    MK25.Tag = Conversion
                Case 26
                    MK26.BackColor = Colorset
                    MK26.Tag = Conversion
                Case 27
                    MK27.BackColor = Colorset
                    MK27.Tag = Conversion
                Case 28
                    MK28.BackColor = Colorset
                    MK28.Tag = Conversion
                Case 29
                    MK29.BackColor = Colorset
                    MK29.Tag = Conversion
                Case 30
                    MK30.BackColor = Colorset
                    MK30.Tag = Conversion
                Case 31
                    MK31.BackColor = Colorset
                    MK31.Tag = Conversion
                Case 32
                    MK32.BackColor = Colorset
                    MK32.Tag = Conversion
                Case 33
                    MK33.BackColor = Colorset
                    MK33.Tag = Conversion
                Case 34
                    MK34.BackColor = Colorset
                    MK34.Tag = Conversion
                Case 35
                    MK35.BackColor = Colorset
                    MK35.Tag = Conversion
                Case 36
                    MK36.BackColor = Colorset
                    MK36.Tag = Conversion
                Case 37
                    MK37.BackColor = Colorset
                    MK37.Tag = Conversion
                Case 38
                    MK38.BackColor = Colorset
                    MK38.Tag = Conversion
                Case 39
                    MK39.BackColor = Colorset
                    MK39.Tag = Conversion
                Case 40
                    MK40.BackColor = Colorset
                    MK40.Tag = Conversion
                Case 41
                    MK41.BackColor = Colorset
                    MK41.Tag = Conversion
                Case 42
                    MK42.BackColor = Colorset
                    MK42.Tag = Conversion
                Case 43
                    MK43.BackColor = Colorset
                    MK43.Tag = Conversion
                Case 44
                    MK44.BackColor = Colorset
                    MK44.Tag = Conversion
                Case 45
                    MK45.BackColor = Colorset
                    MK45.Tag = Conversion
                Case 46
                    MK46.BackColor = Colorset
                    MK46.Tag = Conversion
                Case 47
                    MK47.BackColor = Colorset
                    MK47.Tag = Conversion
                Case 48
                    MK48.BackColor = Colorset
                    MK48.Tag = Conversion
                Case 49
                    MK49.BackColor = Colorset
                    MK49.Tag = Conversion
                Case 50
                    MK50.BackColor = Colorset
                    MK50.Tag = Conversion
                Case 51
                    MK51.BackColor = Colorset
                    MK51.Tag = Conversion
                Case 52
                    MK52.BackColor = Colorset
                    MK52.Tag = Conversion
                Case 53
                    MK53.BackColor = Colorset
                    MK53.Tag = Conversion
                Case 54
                    MK54.BackColor = Colorset
                    MK54.Tag = Conversion
                Case 55
                    MK55.BackColor = Colorset
                    MK55.Tag = Conversion
                Case 56
                    MK56.BackColor = Colorset
                    MK56.Tag = Conversion
                Case 57
                    MK57.BackColor = Colorset
                    MK57.Tag = Conversion
                Case 58
                    MK58.BackColor = Colorset
                    MK58.Tag = Conversion
                Case 59
                    MK59.BackColor = Colorset
                    MK59.Tag = Conversion
                Case 60
                    MK60.BackColor = Colorset
                    MK60.Tag = Conversion
                Case 61
                    MK61.BackColor = Colorset
                    MK61.Tag = Conversion
                Case 62
                    MK62.BackColor = Colorset
                    MK62.Tag = Conversion
                Case 63
                    MK63.BackColor = Colorset
                    MK63.Tag = Conversion
                Case 64
                    MK64.BackColor = Colorset
                    MK64.Tag = Conversion
            End Select
        Next
        ' Always returns True; the result carries no status.
        Return True
    End Function

    ''' <summary>
    ''' Builds the emblem string as "0x" plus one code per cell, in the same cell order that MARCKA
    ''' reads. Valor 0 reads the MK cells and Valor 1 reads the CL cells. Any other
    ''' value returns "0x" followed by 64 zeros.
    ''' </summary>
    Function MARCK(ByVal Valor)
        Dim Colortone As String = "0x0000000000000000000000000000000000000000000000000000000000000000"
        ' Each Tag is joined as text in cell order 1 to 64, so the result is "0x" followed by
        ' whatever characters MARCKA stored. For example, Tags "1" and "3" in the first two cells
        ' give "0x13…". A Tag that was never set adds nothing and shortens the string.
        If Valor = 0 Then Colortone = "0x" & MK1.Tag & MK2.Tag & MK3.Tag & MK4.Tag & MK5.Tag & MK6.Tag & MK7.Tag & MK8.Tag & MK9.Tag & MK10.Tag & MK11.Tag & MK12.Tag & MK13.Tag & MK14.Tag & MK15.Tag & MK16.Tag & MK17.Tag & MK18.Tag & MK19.Tag & MK20.Tag & MK21.Tag & MK22.Tag & MK23.Tag & MK24.Tag & MK25.Tag & MK26.Tag & MK27.Tag & MK28.Tag & MK29.Tag & MK30.Tag & MK31.Tag & MK32.Tag & MK33.Tag & MK34.Tag & MK35.Tag & MK36.Tag & MK37.Tag & MK38.Tag & MK39.Tag & MK40.Tag & MK41.Tag & MK42.Tag & MK43.Tag & MK44.Tag & MK45.Tag & MK46.Tag & MK47.Tag & MK48.Tag & MK49.Tag & MK50.Tag & MK51.Tag & MK52.Tag & MK53.Tag & MK54.Tag & MK55.Tag & MK56.Tag & MK57.Tag & MK58.Tag & MK59.Tag & MK60.Tag & MK61.Tag & MK62.Tag & MK63.Tag & MK64.Tag
        If Valor = 1 Then Colortone = "0x" & CL1.Tag & CL2.Tag & CL3.Tag & CL4.Tag & CL5.Tag & CL6.Tag & CL7.Tag & CL8.Tag & CL9.Tag & CL10.Tag & CL11.Tag & CL12.Tag & CL13.Tag & CL14.Tag & CL15.Tag & CL16.Tag & CL17.Tag & CL18.Tag & CL19.Tag & CL20.Tag & CL21.Tag & CL22.Tag & CL23.Tag & CL24.Tag & CL25.Tag & CL26.Tag & CL27.Tag & CL28.Tag & CL29.Tag & CL30.Tag & CL31.Tag & CL32.Tag & CL33.Tag & CL34.Tag & CL35.Tag & CL36.Tag & CL37.Tag & CL38.Tag & CL39.Tag & CL40.Tag & CL41.Tag & CL42.Tag & CL43.Tag & CL44.Tag & CL45.Tag & CL46.Tag & CL47.Tag & CL48.Tag & CL49.Tag & CL50.Tag & CL51.Tag & CL52.Tag & CL53.Tag & CL54.Tag & CL55.Tag & CL56.Tag & CL57.Tag & CL58.Tag & CL59.Tag & CL60.Tag & CL61.Tag & CL62.Tag & CL63.Tag & CL64.Tag
        Return Colortone
    End Function

    ''' <summary>
    ''' Reloads the whole guild view from the database. It runs two queries on the shared
    ''' DatabaseContext connection, command and reader, and the second query reuses the same command
    ''' object with new CommandText.
    ''' </summary>
    Function CargarGuilds()
        ' Disabled first because every detail field is cleared below and no guild is selected
        ' after the reload.
        ExcepcionesOFF()
        DatabaseGate.AbrirConex()
        Try
            ' An exception anywhere in this block jumps to the message box and skips the remaining
            ' steps, including the SelectedIndex settings on the friend and enemy lists.
            DatabaseContext.sqlConnection_1.Open()
            DatabaseContext.sqlCommand_1.Connection = DatabaseContext.sqlConnection_1
            ' Ordering by Number sets the order shared by all four lists filled in the loop below.
            DatabaseContext.sqlCommand_1.CommandText = "SELECT G_Name, G_Master, G_Score, G_Notice FROM Guild ORDER BY Number ASC"
            DatabaseContext.sqlDataReader_1 = DatabaseContext.sqlCommand_1.ExecuteReader()


            'Label Character
            Guilds.Text = " " & UiStrings.SelectGuildText & " "
            Personajes.Text = " " & UiStrings.SelectPersonPrompt & " "

            ' Clears the previously shown guild's details so nothing stale remains while no guild
            ' is selected.
            Noticia.Text = ""
            Puntos.Text = ""
            Tipo.Text = ""
            GL1.Checked = False
            GL2.Checked = False
            GL3.Checked = False
            GL4.Checked = False
            NameGuild.Text = ""
            GuildMaster.Text = ""

            'Clears
            Integrantes.Items.Clear()
            GuildsFriend.Items.Clear()
            GuildsEnemy.Items.Clear()
            Personajes.Items.Clear()
            Guilds.Items.Clear()

            'DefaultValue
            GuildsFriend.Items.Add("[ NONE ]")
            GuildsEnemy.Items.Add("[ NONE ]")


            ' Each row goes into four lists at once, keeping Guilds and Personajes aligned by
            ' index. With rows A (master X) and B (master Y), Guilds holds A,B, Personajes holds
            ' X,Y, and the friend and enemy lists each hold [ NONE ],A,B.
            While DatabaseContext.sqlDataReader_1.Read = True

                'Guilds & Personaje
                Guilds.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)
                Personajes.Items.Add(DatabaseContext.sqlDataReader_1("G_Master").ToString)
                'Hostilidades
                GuildsFriend.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)
                GuildsEnemy.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)


            End While

            DatabaseContext.sqlDataReader_1.Close()
            ' Index 0 is the [ NONE ] placeholder, so the default is no friend or enemy guild.
            GuildsFriend.SelectedIndex = 0
            GuildsEnemy.SelectedIndex = 0


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Called between the two queries; the next block calls Open on the same connection object
        ' again.
        DatabaseGate.CerrarConex()
        'MasterGuild
        Try
            DatabaseContext.sqlConnection_1.Open()
            DatabaseContext.sqlCommand_1.Connection = DatabaseContext.sqlConnection_1
            ' Lists every character alphabetically as a candidate guild master, independent of the
            ' guild rows read above.
            DatabaseContext.sqlCommand_1.CommandText = "SELECT Name FROM Character ORDER BY Name ASC"
            DatabaseContext.sqlDataReader_1 = DatabaseContext.sqlCommand_1.ExecuteReader()
            MasterGuild.Items.Clear()
            ' The placeholder at index 0 is the selection set below, so CreateGuild starts
            ' disabled with an empty GuildName until a real master is chosen.
            MasterGuild.Items.Add(" >> Guild Master << ")
            While DatabaseContext.sqlDataReader_1.Read = True
                MasterGuild.Items.Add(DatabaseContext.sqlDataReader_1("Name").ToString)
            End While
            MasterGuild.SelectedIndex = 0
            GuildName.Text = ""
            CreateGuild.Enabled = False
            DatabaseContext.sqlDataReader_1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs even when the query failed, since the Catch above only shows the message.
        DatabaseGate.CerrarConex()

        ' Returns True even when either query failed, because errors are caught and shown above
        ' instead of propagating.
        Return True
    End Function

End Class
