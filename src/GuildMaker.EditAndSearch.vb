' Handles edits and lookups on the guild editor form: deleting a guild through a stored procedure,
' writing a member's G_Status, searching by guild or guild master, and painting cells from a color
' palette. Database work uses the shared DatabaseContext connection and command, placed between
' DatabaseGate.ConexionSql1 and DesconexionSql1. Palette swatches load CurrentColor, and each MK
' or CL cell click copies CurrentColor's BackColor and Tag into that cell, so a swatch is picked
' first and cells are painted after. Guild names picked in the enemy and friend lists, and the
' guild name used for deletion, pass through PlayerState.Current.
Imports System.Data.SqlClient

Partial Public Class GuildMaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the user answers Yes in the confirmation box. Any other answer leaves the
    ''' database and the form untouched. The guild removed is PlayerState.Current.GuildName, not a
    ''' value this handler reads from the form's controls.
    ''' </summary>
    Private Sub DeleteGuildButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarGuild.Click

        If (MsgBox("!!!!! Delete This Guild !!!!!", vbYesNo, "!!DELETE GUILD!!")) = vbYes Then

            ' ConexionSql1 must run before sqlConnection1 is opened, and DesconexionSql1 after
            ' the work is done. Every database step in this form keeps that order.
            DatabaseGate.ConexionSql1()
            ' ConexionSql1 and Open sit outside the Try, so an exception from either one is not
            ' shown by the MsgBox below and leaves this handler at once.
            DatabaseContext.sqlConnection1.Open()

            Try
                ' A new command object is built here instead of reusing
                ' DatabaseContext.sqlCommand1, so the shared command's text and parameters are
                ' left as they were.
                Dim setguilddelete As New SqlCommand("WZ_SetGuildDelete", DatabaseContext.sqlConnection1)

                setguilddelete.CommandType = CommandType.StoredProcedure

                ' The guild name goes out as a VarChar parameter declared with size 10, so
                ' SqlClient sends at most 10 characters of the value.
                setguilddelete.Parameters.Add(New SqlParameter("@GuildName", SqlDbType.VarChar, 10))
                setguilddelete.Parameters("@GuildName").Direction = ParameterDirection.Input
                ' The value is read when the command is built, so the name in PlayerState at
                ' confirmation time is the one deleted.
                setguilddelete.Parameters("@GuildName").Value = PlayerState.Current.GuildName

                ' ExecuteNonQuery discards any result set. The delete counts as done when no
                ' exception is raised, and only then does control reach the refresh calls after
                ' the Try.
                setguilddelete.ExecuteNonQuery()
                setguilddelete.Dispose()
            Catch ex As Exception
                ' Any exception from building or running the procedure is shown as its message
                ' text only.
                MsgBox(ex.Message)
                ' Returning here skips ResetMK and CargarGuilds. After a failed delete the form
                ' keeps showing the old data.
                DatabaseGate.DesconexionSql1()
                Exit Sub
            End Try

            ' Reached only when the procedure ran without an exception. The connection is released
            ' before the form is refreshed.
            DatabaseGate.DesconexionSql1()

            ' ResetMK runs before CargarGuilds, and both run only after a successful delete.
            Call ResetMK()
            Call CargarGuilds()

        End If

    End Sub

    Private Sub BorrarDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarDatos.Click

    End Sub

    ''' <summary>
    ''' Filters keystrokes for Puntos. Asc turns the character into its code, which is narrowed to
    ''' Short and passed to IniFile.KeyAscii. A return of 0 marks the key handled, so the control
    ''' never receives it. Any other return lets the key through unchanged.
    ''' </summary>
    Private Sub FilterKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Puntos.KeyPress

        If (IniFile.KeyAscii(CShort(Asc(e.KeyChar)))) = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' When focus leaves an emptied Puntos, text of length 0 becomes "0", the integer 0 converted
    ''' to text. Text of one or more characters, even only spaces, is kept as typed.
    ''' </summary>
    Private Sub PuntosLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Puntos.LostFocus

        If Puntos.Text.Length <= 0 Then

            Puntos.Text = 0

        End If

    End Sub

    ''' <summary>
    ''' Works like the Puntos check, but an empty Noticia becomes a single space instead of "0".
    ''' Existing text, including whitespace, is left alone.
    ''' </summary>
    Private Sub Noticia_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Noticia.LostFocus

        If Noticia.Text.Length <= 0 Then

            Noticia.Text = " "

        End If

    End Sub

    ''' <summary>
    ''' Writes G_Status 128 for the member selected in Integrantes. CheckedChanged fires when the
    ''' control is cleared as well as when it is set; clearing GL1 writes nothing.
    ''' </summary>
    Private Sub GL1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GL1.CheckedChanged

        If Not GL1.Checked Then Exit Sub

        Try

            ' Unlike the delete handler, ConexionSql1 and Open are inside the Try here. A failure
            ' to connect is therefore shown in a message box, and DesconexionSql1 below still
            ' runs.
            DatabaseGate.ConexionSql1()

            DatabaseContext.sqlConnection1.Open()
            ' sqlCommand1 is shared with the other handlers in this form. Its Connection,
            ' CommandText and parameters are all set again on each use instead of relying on what
            ' an earlier handler left.
            DatabaseContext.sqlCommand1.Connection = DatabaseContext.sqlConnection1

            DatabaseContext.sqlCommand1.CommandText = "UPDATE GuildMember SET G_Status=128 WHERE Name = @Name"
            ' Clearing first drops parameters left by an earlier use of the shared command, such
            ' as @Master from the search, so only @Name goes out with this statement.
            DatabaseContext.sqlCommand1.Parameters.Clear()
            ' The member name comes from the current Integrantes selection, converted to text. The
            ' UPDATE changes every GuildMember row whose Name equals it, and changes nothing when
            ' no row matches.
            DatabaseContext.sqlCommand1.Parameters.AddWithValue("@Name", Convert.ToString(Integrantes.SelectedItem))
            DatabaseContext.sqlCommand1.ExecuteReader()
        Catch ea As Exception

            MsgBox(ea.Message)

        End Try

        ' DesconexionSql1 sits after the Try block, so it runs on both the success path and the
        ' error path.
        DatabaseGate.DesconexionSql1()

    End Sub

    ''' <summary>
    ''' Same as GL1, but writes G_Status 64. It fires on both setting and clearing GL2, and writes
    ''' only on setting.
    ''' </summary>
    Private Sub GL2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GL2.CheckedChanged

        ' The four handlers write these values: GL1 128, GL2 64, GL3 32 and GL4 0. Only the
        ' constant in the SQL text differs between them.
        If Not GL2.Checked Then Exit Sub

        Try

            DatabaseGate.ConexionSql1()

            DatabaseContext.sqlConnection1.Open()
            DatabaseContext.sqlCommand1.Connection = DatabaseContext.sqlConnection1

            ' To change the value this box writes, edit only the number in this SQL. The
            ' connection and parameter steps match the GL1 handler line for line.
            DatabaseContext.sqlCommand1.CommandText = "UPDATE GuildMember SET G_Status=64 WHERE Name = @Name"
            DatabaseContext.sqlCommand1.Parameters.Clear()
            DatabaseContext.sqlCommand1.Parameters.AddWithValue("@Name", Convert.ToString(Integrantes.SelectedItem))
            DatabaseContext.sqlCommand1.ExecuteReader()
        Catch ea As Exception

            MsgBox(ea.Message)

        End Try

        DatabaseGate.DesconexionSql1()

    End Sub

    ''' <summary>
    ''' Same as GL1, but writes G_Status 32. It fires on both setting and clearing GL3, and writes
    ''' only on setting.
    ''' </summary>
    Private Sub GL3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GL3.CheckedChanged

        ' Setting GL3 writes, clearing it returns here with no database call and no
        ' DesconexionSql1.
        If Not GL3.Checked Then Exit Sub

        Try

            DatabaseGate.ConexionSql1()

            DatabaseContext.sqlConnection1.Open()
            DatabaseContext.sqlCommand1.Connection = DatabaseContext.sqlConnection1

            ' The member still comes from Integrantes, so the row updated depends on which member
            ' is selected when GL3 is set, not when the form loaded.
            DatabaseContext.sqlCommand1.CommandText = "UPDATE GuildMember SET G_Status=32 WHERE Name = @Name"
            DatabaseContext.sqlCommand1.Parameters.Clear()
            DatabaseContext.sqlCommand1.Parameters.AddWithValue("@Name", Convert.ToString(Integrantes.SelectedItem))
            DatabaseContext.sqlCommand1.ExecuteReader()
        Catch ea As Exception

            MsgBox(ea.Message)

        End Try

        DatabaseGate.DesconexionSql1()

    End Sub

    ''' <summary>
    ''' Same as GL1, but writes G_Status 0. It fires on both setting and clearing GL4, and writes
    ''' only on setting.
    ''' </summary>
    Private Sub GL4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GL4.CheckedChanged

        ' GL4 writes 0, the lowest of the four values. Clearing GL4 never resets the member to
        ' another value.
        If Not GL4.Checked Then Exit Sub

        Try

            DatabaseGate.ConexionSql1()

            DatabaseContext.sqlConnection1.Open()
            DatabaseContext.sqlCommand1.Connection = DatabaseContext.sqlConnection1

            ' The same WHERE clause as the other three handlers, so all four target the same
            ' member while the Integrantes selection stays unchanged.
            DatabaseContext.sqlCommand1.CommandText = "UPDATE GuildMember SET G_Status=0 WHERE Name = @Name"
            DatabaseContext.sqlCommand1.Parameters.Clear()
            DatabaseContext.sqlCommand1.Parameters.AddWithValue("@Name", Convert.ToString(Integrantes.SelectedItem))
            DatabaseContext.sqlCommand1.ExecuteReader()
        Catch ea As Exception

            MsgBox(ea.Message)

        End Try

        DatabaseGate.DesconexionSql1()

    End Sub

    Private Sub GuildsEnemy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuildsEnemy.SelectedIndexChanged

        ' Copies the selected guild into PlayerState each time the selection changes. The
        ' SelectedItem object is assigned directly, and it is Nothing when the selection is
        ' cleared.
        PlayerState.Current.EnemyGuild = GuildsEnemy.SelectedItem

    End Sub

    Private Sub GuildsFriend_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuildsFriend.SelectedIndexChanged

        ' Works like the enemy list: each change of selection replaces FriendGuild with the newly
        ' selected item.
        PlayerState.Current.FriendGuild = GuildsFriend.SelectedItem

    End Sub

    ''' <summary>
    ''' One click runs two independent searches. A non-empty GuildSearch selects that guild in
    ''' Guilds. A non-empty PersonajeSearch looks up the guild whose G_Master is that character,
    ''' writes its name into GuildSearch, and then selects both the guild and the character. When
    ''' both boxes are filled, the character lookup runs last, so its result sets the final Guilds
    ''' selection.
    ''' </summary>
    Private Sub SearchGuild(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buscar.Click
        If GuildSearch.Text.Length > 0 Then

            Guilds.SelectedItem = GuildSearch.Text

        End If

        If PersonajeSearch.Text.Length > 0 Then

            ' ConexionSql1 runs only when there is a character to look up, so a guild-only search
            ' never touches the database.
            DatabaseGate.ConexionSql1()

            Try

                DatabaseContext.sqlConnection1.Open()
                DatabaseContext.sqlCommand1.Connection = DatabaseContext.sqlConnection1

                ' G_Master is matched exactly against the typed character name, with no partial or
                ' wildcard matching.
                DatabaseContext.sqlCommand1.CommandText = "SELECT G_Name FROM Guild WHERE G_Master=@Master"
                DatabaseContext.sqlCommand1.Parameters.Clear()
                DatabaseContext.sqlCommand1.Parameters.AddWithValue("@Master", PersonajeSearch.Text)
                DatabaseContext.sqlDataReader1 = DatabaseContext.sqlCommand1.ExecuteReader()
                ' Each row read overwrites GuildSearch.Text. With several matching guilds the last
                ' row read wins: rows A then B leave B. With no rows, the box keeps what the user
                ' typed.
                While DatabaseContext.sqlDataReader1.Read()
                    GuildSearch.Text = DatabaseContext.sqlDataReader1(0).ToString()
                End While
                DatabaseContext.sqlDataReader1.Close()

            Catch ea As Exception

                MsgBox(ea.Message)

            End Try

            ' The connection is released after the lookup, whether or not the query raised an
            ' error.
            DatabaseGate.DesconexionSql1()

            ' These selections run even when the query failed, using whatever GuildSearch holds at
            ' this point.
            Guilds.SelectedItem = GuildSearch.Text
            ' The character is selected by the typed text, not by a value returned from the query.
            Personajes.SelectedItem = PersonajeSearch.Text
        End If
    End Sub

    ''' <summary>
    ''' Each palette handler copies its swatch's BackColor and Tag into CurrentColor, which then
    ''' acts as the brush for the MK and CL cells. ColorSlot1 through ColorSlot16 each have a
    ''' handler of this form.
    ''' </summary>
    Private Sub C16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot16.Click

        CurrentColor.BackColor = ColorSlot16.BackColor
        ' Tag is copied along with the color, so a later cell paint carries the same pair this
        ' swatch holds.
        CurrentColor.Tag = ColorSlot16.Tag

    End Sub

    Private Sub C15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot15.Click

        CurrentColor.BackColor = ColorSlot15.BackColor
        CurrentColor.Tag = ColorSlot15.Tag

    End Sub

    Private Sub C14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot14.Click

        CurrentColor.BackColor = ColorSlot14.BackColor
        CurrentColor.Tag = ColorSlot14.Tag

    End Sub

    Private Sub C13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot13.Click

        CurrentColor.BackColor = ColorSlot13.BackColor
        CurrentColor.Tag = ColorSlot13.Tag

    End Sub

    Private Sub C12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot12.Click

        CurrentColor.BackColor = ColorSlot12.BackColor
        CurrentColor.Tag = ColorSlot12.Tag

    End Sub

    Private Sub C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot11.Click

        CurrentColor.BackColor = ColorSlot11.BackColor
        CurrentColor.Tag = ColorSlot11.Tag

    End Sub

    Private Sub C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot10.Click

        CurrentColor.BackColor = ColorSlot10.BackColor
        CurrentColor.Tag = ColorSlot10.Tag

    End Sub

    Private Sub C9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot9.Click

        CurrentColor.BackColor = ColorSlot9.BackColor
        CurrentColor.Tag = ColorSlot9.Tag

    End Sub

    Private Sub C8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot8.Click

        CurrentColor.BackColor = ColorSlot8.BackColor
        CurrentColor.Tag = ColorSlot8.Tag

    End Sub

    Private Sub C7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot7.Click

        CurrentColor.BackColor = ColorSlot7.BackColor
        CurrentColor.Tag = ColorSlot7.Tag

    End Sub

    Private Sub C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot6.Click

        CurrentColor.BackColor = ColorSlot6.BackColor
        CurrentColor.Tag = ColorSlot6.Tag

    End Sub

    Private Sub C5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot5.Click

        CurrentColor.BackColor = ColorSlot5.BackColor
        CurrentColor.Tag = ColorSlot5.Tag

    End Sub

    Private Sub C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot4.Click

        CurrentColor.BackColor = ColorSlot4.BackColor
        CurrentColor.Tag = ColorSlot4.Tag

    End Sub

    Private Sub C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot3.Click

        CurrentColor.BackColor = ColorSlot3.BackColor
        CurrentColor.Tag = ColorSlot3.Tag

    End Sub

    Private Sub C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot2.Click

        CurrentColor.BackColor = ColorSlot2.BackColor
        CurrentColor.Tag = ColorSlot2.Tag

    End Sub

    ''' <summary>
    ''' The last slot clicked wins. CurrentColor keeps that slot's color and Tag until another slot
    ''' is clicked.
    ''' </summary>
    Private Sub C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSlot1.Click

        CurrentColor.BackColor = ColorSlot1.BackColor
        CurrentColor.Tag = ColorSlot1.Tag

    End Sub

    ''' <summary>
    ''' Paints MK1 with the current brush. Each of MK1 through MK64 has its own handler of this
    ''' form. Painting before any slot is clicked copies CurrentColor's initial BackColor and Tag.
    ''' </summary>
    Private Sub MK1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK1.Click

        MK1.BackColor = CurrentColor.BackColor
        ' Copying Tag along with BackColor keeps the cell's stored value and its shown color in
        ' step. Copying only one of them would let the two disagree.
        MK1.Tag = CurrentColor.Tag

    End Sub


    Private Sub MK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK2.Click

        MK2.BackColor = CurrentColor.BackColor
        MK2.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK3.Click

        MK3.BackColor = CurrentColor.BackColor
        MK3.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK4.Click

        MK4.BackColor = CurrentColor.BackColor
        MK4.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK5.Click

        MK5.BackColor = CurrentColor.BackColor
        MK5.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK6.Click

        MK6.BackColor = CurrentColor.BackColor
        MK6.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK7.Click

        MK7.BackColor = CurrentColor.BackColor
        MK7.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' This run of handlers jumps past every multiple of 8. MK8, MK16 and the rest up to MK64 are
    ''' handled further down with the same two assignments.
    ''' </summary>
    Private Sub MK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK9.Click

        MK9.BackColor = CurrentColor.BackColor
        MK9.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK10.Click

        MK10.BackColor = CurrentColor.BackColor
        MK10.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK11.Click

        MK11.BackColor = CurrentColor.BackColor
        MK11.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK12.Click

        MK12.BackColor = CurrentColor.BackColor
        MK12.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK13.Click

        MK13.BackColor = CurrentColor.BackColor
        MK13.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK14.Click

        MK14.BackColor = CurrentColor.BackColor
        MK14.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK15.Click

        MK15.BackColor = CurrentColor.BackColor
        MK15.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK17.Click

        MK17.BackColor = CurrentColor.BackColor
        MK17.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK18.Click

        MK18.BackColor = CurrentColor.BackColor
        MK18.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK19.Click

        MK19.BackColor = CurrentColor.BackColor
        MK19.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK20.Click

        MK20.BackColor = CurrentColor.BackColor
        MK20.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK21.Click

        MK21.BackColor = CurrentColor.BackColor
        MK21.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK22.Click

        MK22.BackColor = CurrentColor.BackColor
        MK22.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK23.Click

        MK23.BackColor = CurrentColor.BackColor
        MK23.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' Clicking a cell again with the same brush leaves it unchanged, since both assignments write
    ''' the values the cell already holds.
    ''' </summary>
    Private Sub MK25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK25.Click

        MK25.BackColor = CurrentColor.BackColor
        MK25.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK26.Click

        MK26.BackColor = CurrentColor.BackColor
        MK26.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK27.Click

        MK27.BackColor = CurrentColor.BackColor
        MK27.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK28.Click

        MK28.BackColor = CurrentColor.BackColor
        MK28.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK29.Click

        MK29.BackColor = CurrentColor.BackColor
        MK29.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK30.Click

        MK30.BackColor = CurrentColor.BackColor
        MK30.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK31.Click

        MK31.BackColor = CurrentColor.BackColor
        MK31.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' Only the clicked cell changes. Neighbouring cells and CurrentColor itself are never touched
    ''' by a cell click.
    ''' </summary>
    Private Sub MK33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK33.Click

        MK33.BackColor = CurrentColor.BackColor
        MK33.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK34.Click

        MK34.BackColor = CurrentColor.BackColor
        MK34.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK35.Click

        MK35.BackColor = CurrentColor.BackColor
        MK35.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK36.Click

        MK36.BackColor = CurrentColor.BackColor
        MK36.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK37.Click

        MK37.BackColor = CurrentColor.BackColor
        MK37.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK38.Click

        MK38.BackColor = CurrentColor.BackColor
        MK38.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK39.Click

        MK39.BackColor = CurrentColor.BackColor
        MK39.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK41.Click

        MK41.BackColor = CurrentColor.BackColor
        MK41.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK42.Click

        MK42.BackColor = CurrentColor.BackColor
        MK42.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK43.Click

        MK43.BackColor = CurrentColor.BackColor
        MK43.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK44.Click

        MK44.BackColor = CurrentColor.BackColor
        MK44.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK45.Click

        MK45.BackColor = CurrentColor.BackColor
        MK45.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK46.Click

        MK46.BackColor = CurrentColor.BackColor
        MK46.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK47.Click

        MK47.BackColor = CurrentColor.BackColor
        MK47.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK49.Click

        MK49.BackColor = CurrentColor.BackColor
        MK49.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK50.Click

        MK50.BackColor = CurrentColor.BackColor
        MK50.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK51.Click

        MK51.BackColor = CurrentColor.BackColor
        MK51.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK52.Click

        MK52.BackColor = CurrentColor.BackColor
        MK52.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK53.Click

        MK53.BackColor = CurrentColor.BackColor
        MK53.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK54.Click

        MK54.BackColor = CurrentColor.BackColor
        MK54.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK55.Click

        MK55.BackColor = CurrentColor.BackColor
        MK55.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK57.Click

        MK57.BackColor = CurrentColor.BackColor
        MK57.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK58.Click

        MK58.BackColor = CurrentColor.BackColor
        MK58.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK59.Click

        MK59.BackColor = CurrentColor.BackColor
        MK59.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK60.Click

        MK60.BackColor = CurrentColor.BackColor
        MK60.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK61.Click

        MK61.BackColor = CurrentColor.BackColor
        MK61.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK62.Click

        MK62.BackColor = CurrentColor.BackColor
        MK62.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK63.Click

        MK63.BackColor = CurrentColor.BackColor
        MK63.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' MK8 and the other multiples of 8 behave exactly like the cells above. Their place in the
    ''' file does not change what they do.
    ''' </summary>
    Private Sub MK8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK8.Click

        MK8.BackColor = CurrentColor.BackColor
        MK8.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK16.Click

        MK16.BackColor = CurrentColor.BackColor
        MK16.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK24.Click

        MK24.BackColor = CurrentColor.BackColor
        MK24.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK32.Click

        MK32.BackColor = CurrentColor.BackColor
        MK32.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK40.Click

        MK40.BackColor = CurrentColor.BackColor
        MK40.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK48.Click

        MK48.BackColor = CurrentColor.BackColor
        MK48.Tag = CurrentColor.Tag

    End Sub

    Private Sub MK56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK56.Click

        MK56.BackColor = CurrentColor.BackColor
        MK56.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' MK64 is the highest-numbered MK cell with a handler, and it follows the same copy as the
    ''' rest.
    ''' </summary>
    Private Sub MK64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MK64.Click

        MK64.BackColor = CurrentColor.BackColor
        MK64.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' The CL cells are painted from the same CurrentColor as the MK cells, so a swatch picked for
    ''' the MK cells also applies here.
    ''' </summary>
    Private Sub CL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL1.Click

        CL1.BackColor = CurrentColor.BackColor
        CL1.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL2.Click

        CL2.BackColor = CurrentColor.BackColor
        CL2.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL3.Click

        CL3.BackColor = CurrentColor.BackColor
        CL3.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL4.Click

        CL4.BackColor = CurrentColor.BackColor
        CL4.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL5.Click

        CL5.BackColor = CurrentColor.BackColor
        CL5.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL6.Click

        CL6.BackColor = CurrentColor.BackColor
        CL6.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL7.Click

        CL7.BackColor = CurrentColor.BackColor
        CL7.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL9.Click

        CL9.BackColor = CurrentColor.BackColor
        CL9.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL10.Click

        CL10.BackColor = CurrentColor.BackColor
        CL10.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL11.Click

        CL11.BackColor = CurrentColor.BackColor
        CL11.Tag = CurrentColor.Tag

    End Sub

    Private Sub CL12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL12.Click

        CL12.BackColor = CurrentColor.BackColor
        CL12.Tag = CurrentColor.Tag

    End Sub

    ''' <summary>
    ''' As with every cell, clicking with a different swatch replaces both BackColor and Tag.
    ''' Nothing here keeps the previous pair.
    ''' </summary>
    Private Sub CL13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL13.Click

        CL13.BackColor = CurrentColor.BackColor
        CL13.Tag = CurrentColor.Tag

    End Sub

End Class
