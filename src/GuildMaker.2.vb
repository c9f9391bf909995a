Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class GuildMaker
    Inherits Form

    ''' <summary>
    ''' Keeps the window from staying maximized and rewrites one message's result so the window can
    ''' be dragged.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' This check runs for every message, so a maximized state is undone as soon as the next
        ' message arrives.
        If WindowState = FormWindowState.Maximized Then WindowState = FormWindowState.Normal

        ' The base handler runs first so that its result can be inspected and replaced.
        If m.Msg = MaxEntries Then

            'Llamada base
            MyBase.WndProc(m)

            ' Only a result of 1 is changed to 2. Any other result is passed through untouched.
            If m.Result.ToInt32() = 1 Then m.Result = New IntPtr(2)
        Else
            'llamada base
            MyBase.WndProc(m)
        End If

    End Sub

    ''' <summary>
    ''' Enables the guild editing controls. This list must match ExcepcionesOFF control for control,
    ''' or a control will stay stuck in one state. It always returns True.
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
    ''' Disables the same controls that ExcepcionesON enables, so they cannot be used while no guild
    ''' is loaded.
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
    ''' Paints the 64 emblem cells from a string of colour codes. Character i goes to cell i, so the
    ''' 8th, 16th, ... 64th characters land on the MK8, MK16, ... MK64 cells. Reading starts at
    ''' character 1, so the string must not carry a prefix such as the "0x" that MARCK adds.
    ''' </summary>
    Function MARCKA(ByVal Valor)
        For i As Integer = 1 To 64
            ' The code is upper-cased so that "a" and "A" pick the same colour.
            Dim Conversion As String = Mid(Valor, i, 1).ToUpper
            ' Transparent is the default for a code that matches no case.
            Dim Colorset As Color = Color.Transparent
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
            ' Tag keeps the upper-cased code, which lets MARCK rebuild the string without mapping
            ' colours back to codes. For example, "40..." makes cell 1 Red with Tag "4" and cell 2
            ' Transparent with Tag "0".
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
                    GuildLabel5.BackColor = Colorset
                    GuildLabel5.Tag = Conversion
                Case 6
                    GuildLabel6.BackColor = Colorset
                    GuildLabel6.Tag = Conversion
                Case 7
                    GuildLabel7.BackColor = Colorset
                    GuildLabel7.Tag = Conversion
                Case 8
                    MK8.BackColor = Colorset
                    MK8.Tag = Conversion
                Case 9
                    GuildLabel9.BackColor = Colorset
                    GuildLabel9.Tag = Conversion
                Case 10
                    GuildLabel10.BackColor = Colorset
                    GuildLabel10.Tag = Conversion
                Case 11
                    GuildLabel11.BackColor = Colorset
                    GuildLabel11.Tag = Conversion
                Case 12
                    GuildLabel12.BackColor = Colorset
                    GuildLabel12.Tag = Conversion
                Case 13
                    GuildLabel13.BackColor = Colorset
                    GuildLabel13.Tag = Conversion
                Case 14
                    GuildLabel14.BackColor = Colorset
                    GuildLabel14.Tag = Conversion
                Case 15
                    GuildLabel15.BackColor = Colorset
                    GuildLabel15.Tag = Conversion
                Case 16
                    MK16.BackColor = Colorset
                    MK16.Tag = Conversion
                Case 17
                    GuildLabel17.BackColor = Colorset
                    GuildLabel17.Tag = Conversion
                Case 18
                    GuildLabel18.BackColor = Colorset
                    GuildLabel18.Tag = Conversion
                Case 19
                    GuildLabel19.BackColor = Colorset
                    GuildLabel19.Tag = Conversion
                Case 20
                    GuildLabel20.BackColor = Colorset
                    GuildLabel20.Tag = Conversion
                Case 21
                    GuildLabel21.BackColor = Colorset
                    GuildLabel21.Tag = Conversion
                Case 22
                    GuildLabel22.BackColor = Colorset
                    GuildLabel22.Tag = Conversion
                Case 23
                    GuildLabel23.BackColor = Colorset
                    GuildLabel23.Tag = Conversion
                Case 24
                    MK24.BackColor = Colorset
                    MK24.Tag = Conversion
                Case 25
                    GuildLabel25.BackColor = Colorset
                    GuildLabel25.Tag = Conversion
                Case 26
                    GuildLabel26.BackColor = Colorset
                    GuildLabel26.Tag = Conversion
                Case 27
                    GuildLabel27.BackColor = Colorset
                    GuildLabel27.Tag = Conversion
                Case 28
                    GuildLabel28.BackColor = Colorset
                    GuildLabel28.Tag = Conversion
                Case 29
                    GuildLabel29.BackColor = Colorset
                    GuildLabel29.Tag = Conversion
                Case 30
                    GuildLabel30.BackColor = Colorset
                    GuildLabel30.Tag = Conversion
                Case 31
                    GuildLabel31.BackColor = Colorset
                    GuildLabel31.Tag = Conversion
                Case 32
                    MK32.BackColor = Colorset
                    MK32.Tag = Conversion
                Case 33
                    GuildLabel33.BackColor = Colorset
                    GuildLabel33.Tag = Conversion
                Case 34
                    GuildLabel34.BackColor = Colorset
                    GuildLabel34.Tag = Conversion
                Case 35
                    GuildLabel35.BackColor = Colorset
                    GuildLabel35.Tag = Conversion
                Case 36
                    GuildLabel36.BackColor = Colorset
                    GuildLabel36.Tag = Conversion
                Case 37
                    GuildLabel37.BackColor = Colorset
                    GuildLabel37.Tag = Conversion
                Case 38
                    GuildLabel38.BackColor = Colorset
                    GuildLabel38.Tag = Conversion
                Case 39
                    GuildLabel39.BackColor = Colorset
                    GuildLabel39.Tag = Conversion
                Case 40
                    MK40.BackColor = Colorset
                    MK40.Tag = Conversion
                Case 41
                    GuildLabel41.BackColor = Colorset
                    GuildLabel41.Tag = Conversion
                Case 42
                    GuildLabel42.BackColor = Colorset
                    GuildLabel42.Tag = Conversion
                Case 43
                    GuildLabel43.BackColor = Colorset
                    GuildLabel43.Tag = Conversion
                Case 44
                    GuildLabel44.BackColor = Colorset
                    GuildLabel44.Tag = Conversion
                Case 45
                    GuildLabel45.BackColor = Colorset
                    GuildLabel45.Tag = Conversion
                Case 46
                    GuildLabel46.BackColor = Colorset
                    GuildLabel46.Tag = Conversion
                Case 47
                    GuildLabel47.BackColor = Colorset
                    GuildLabel47.Tag = Conversion
                Case 48
                    MK48.BackColor = Colorset
                    MK48.Tag = Conversion
                Case 49
                    GuildLabel49.BackColor = Colorset
                    GuildLabel49.Tag = Conversion
                Case 50
                    GuildLabel50.BackColor = Colorset
                    GuildLabel50.Tag = Conversion
                Case 51
                    GuildLabel51.BackColor = Colorset
                    GuildLabel51.Tag = Conversion
                Case 52
                    GuildLabel52.BackColor = Colorset
                    GuildLabel52.Tag = Conversion
                Case 53
                    GuildLabel53.BackColor = Colorset
                    GuildLabel53.Tag = Conversion
                Case 54
                    GuildLabel54.BackColor = Colorset
                    GuildLabel54.Tag = Conversion
                Case 55
                    GuildLabel55.BackColor = Colorset
                    GuildLabel55.Tag = Conversion
                Case 56
                    MK56.BackColor = Colorset
                    MK56.Tag = Conversion
                Case 57
                    GuildLabel57.BackColor = Colorset
                    GuildLabel57.Tag = Conversion
                Case 58
                    GuildLabel58.BackColor = Colorset
                    GuildLabel58.Tag = Conversion
                Case 59
                    GuildLabel59.BackColor = Colorset
                    GuildLabel59.Tag = Conversion
                Case 60
                    GuildLabel60.BackColor = Colorset
                    GuildLabel60.Tag = Conversion
                Case 61
                    GuildLabel61.BackColor = Colorset
                    GuildLabel61.Tag = Conversion
                Case 62
                    GuildLabel62.BackColor = Colorset
                    GuildLabel62.Tag = Conversion
                Case 63
                    GuildLabel63.BackColor = Colorset
                    GuildLabel63.Tag = Conversion
                Case 64
                    MK64.BackColor = Colorset
                    MK64.Tag = Conversion
            End Select
        Next
        Return True
    End Function

    ''' <summary>
    ''' Builds the emblem string as "0x" plus one code per cell, in the same cell order that MARCKA
    ''' reads. Valor 0 reads the emblem cells and Valor 1 reads the CL/PaletteSlot cells. Any other
    ''' value returns "0x" followed by 64 zeros.
    ''' </summary>
    Function MARCK(ByVal Valor)
        Dim Colortone As String = "0x0000000000000000000000000000000000000000000000000000000000000000"
        ' An unset Tag adds nothing to the string, which shortens the result below the usual 66
        ' characters.
        If Valor = 0 Then Colortone = "0x" & MK1.Tag & MK2.Tag & MK3.Tag & MK4.Tag & GuildLabel5.Tag & GuildLabel6.Tag & GuildLabel7.Tag & MK8.Tag & GuildLabel9.Tag & GuildLabel10.Tag & GuildLabel11.Tag & GuildLabel12.Tag & GuildLabel13.Tag & GuildLabel14.Tag & GuildLabel15.Tag & MK16.Tag & GuildLabel17.Tag & GuildLabel18.Tag & GuildLabel19.Tag & GuildLabel20.Tag & GuildLabel21.Tag & GuildLabel22.Tag & GuildLabel23.Tag & MK24.Tag & GuildLabel25.Tag & GuildLabel26.Tag & GuildLabel27.Tag & GuildLabel28.Tag & GuildLabel29.Tag & GuildLabel30.Tag & GuildLabel31.Tag & MK32.Tag & GuildLabel33.Tag & GuildLabel34.Tag & GuildLabel35.Tag & GuildLabel36.Tag & GuildLabel37.Tag & GuildLabel38.Tag & GuildLabel39.Tag & MK40.Tag & GuildLabel41.Tag & GuildLabel42.Tag & GuildLabel43.Tag & GuildLabel44.Tag & GuildLabel45.Tag & GuildLabel46.Tag & GuildLabel47.Tag & MK48.Tag & GuildLabel49.Tag & GuildLabel50.Tag & GuildLabel51.Tag & GuildLabel52.Tag & GuildLabel53.Tag & GuildLabel54.Tag & GuildLabel55.Tag & MK56.Tag & GuildLabel57.Tag & GuildLabel58.Tag & GuildLabel59.Tag & GuildLabel60.Tag & GuildLabel61.Tag & GuildLabel62.Tag & GuildLabel63.Tag & MK64.Tag
        If Valor = 1 Then Colortone = "0x" & CL1.Tag & CL2.Tag & CL3.Tag & CL4.Tag & CL5.Tag & CL6.Tag & CL7.Tag & CL8.Tag & CL9.Tag & CL10.Tag & CL11.Tag & CL12.Tag & CL13.Tag & CL14.Tag & PaletteSlot15.Tag & CL16.Tag & PaletteSlot17.Tag & PaletteSlot18.Tag & PaletteSlot19.Tag & PaletteSlot20.Tag & PaletteSlot21.Tag & PaletteSlot22.Tag & PaletteSlot23.Tag & CL24.Tag & PaletteSlot25.Tag & PaletteSlot26.Tag & PaletteSlot27.Tag & PaletteSlot28.Tag & PaletteSlot29.Tag & PaletteSlot30.Tag & PaletteSlot31.Tag & CL32.Tag & CL33.Tag & CL34.Tag & CL35.Tag & CL36.Tag & CL37.Tag & CL38.Tag & CL39.Tag & CL40.Tag & CL41.Tag & PaletteSlot42.Tag & PaletteSlot43.Tag & PaletteSlot44.Tag & PaletteSlot45.Tag & PaletteSlot46.Tag & PaletteSlot47.Tag & CL48.Tag & PaletteSlot49.Tag & PaletteSlot50.Tag & PaletteSlot51.Tag & PaletteSlot52.Tag & PaletteSlot53.Tag & PaletteSlot54.Tag & PaletteSlot55.Tag & CL56.Tag & PaletteSlot57.Tag & PaletteSlot58.Tag & CL59.Tag & CL60.Tag & CL61.Tag & CL62.Tag & CL63.Tag & CL64.Tag
        Return Colortone
    End Function

    ''' <summary>
    ''' Reloads the guild list, master list and pickers. It resets every editing field and leaves
    ''' the editing controls disabled, because nothing here re-enables them.
    ''' </summary>
    Function CargarGuilds()
        ExcepcionesOFF()
        DatabaseGate.AbrirConex()
        Try
            DatabaseContext.sqlConnection_1.Open()
            DatabaseContext.sqlCommand_1.Connection = DatabaseContext.sqlConnection_1
            ' Sorting by Number keeps one fixed row order, so the same index lines up across the
            ' Guilds, Personajes, ally and rival lists.
            DatabaseContext.sqlCommand_1.CommandText = "SELECT G_Name, G_Master, G_Score, G_Notice FROM Guild ORDER BY Number ASC"
            DatabaseContext.sqlDataReader_1 = DatabaseContext.sqlCommand_1.ExecuteReader()


            'Label Character
            Guilds.Text = " " & UiStrings.SelectGuildText & " "
            Personajes.Text = " " & UiStrings.SelectPersonPrompt & " "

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


            ' A NULL column turns into an empty string through ToString, so every row still adds
            ' one entry to each list and the indexes stay aligned.
            While DatabaseContext.sqlDataReader_1.Read = True

                'Guilds & Personaje
                Guilds.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)
                Personajes.Items.Add(DatabaseContext.sqlDataReader_1("G_Master").ToString)
                'Hostilidades
                GuildsFriend.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)
                GuildsEnemy.Items.Add(DatabaseContext.sqlDataReader_1("G_Name").ToString)


            End While

            ' The reader has to be closed before the same command and connection can run the next
            ' query.
            DatabaseContext.sqlDataReader_1.Close()
            ' Index 0 always exists because of the placeholder, even when the table has no rows.
            GuildsFriend.SelectedIndex = 0
            GuildsEnemy.SelectedIndex = 0


        Catch ex As Exception
            ' Errors are only shown to the user. The connection is still closed and the character
            ' query still runs.
            MsgBox(ex.Message)
        End Try
        ' This call sits outside the Try, so it runs whether the guild query worked or failed.
        DatabaseGate.CerrarConex()
        'MasterGuild
        Try
            DatabaseContext.sqlConnection_1.Open()
            DatabaseContext.sqlCommand_1.Connection = DatabaseContext.sqlConnection_1
            ' Every character is listed by name, not only current guild masters.
            DatabaseContext.sqlCommand_1.CommandText = "SELECT Name FROM Character ORDER BY Name ASC"
            DatabaseContext.sqlDataReader_1 = DatabaseContext.sqlCommand_1.ExecuteReader()
            MasterGuild.Items.Clear()
            ' The placeholder takes index 0, so the character from row n sits at index n + 1.
            MasterGuild.Items.Add(" >> Guild Master << ")
            While DatabaseContext.sqlDataReader_1.Read = True
                MasterGuild.Items.Add(DatabaseContext.sqlDataReader_1("Name").ToString)
            End While
            MasterGuild.SelectedIndex = 0
            GuildName.Text = ""
            ' Creating a guild starts disabled, with an empty name and the placeholder selected.
            CreateGuild.Enabled = False
            DatabaseContext.sqlDataReader_1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DatabaseGate.CerrarConex()

        Return True
    End Function

End Class
