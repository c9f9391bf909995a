''' <summary>
''' Loads the guild of the chosen character into PlayerState.
''' </summary>
Module GuildSessionActions
    ''' <summary>
    ''' Finds the guild of PlayerState.Selection.CharacterName in GuildMember ("No Guild" when it has
    ''' none) and loads that guild's row into Selection: the name, G_Mark as 64 hex digits with no
    ''' "0x" (as MARCKA reads it), the notice, the score, and G_Union and G_Rival as the ally and
    ''' rival guild numbers. Current.GuildName becomes the loaded guild.
    ''' </summary>
    Public Sub CargarDatosGuildPlayer()
        Dim Sel As PlayerState.GuildSelection = PlayerState.Selection
        Sel.GuildName = "No Guild"
        Sel.GuildMark = New String("0"c, 64)
        Sel.GuildNotice = ""
        Sel.GuildScore = ""
        Sel.FriendGuildNumber = Nothing
        Sel.RivalGuildNumber = Nothing

        DatabaseGate.ConexionSql()
        Try
            DatabaseContext.Connection.Open()
            DatabaseContext.Command.Connection = DatabaseContext.Connection
            DatabaseContext.Command.CommandText = "SELECT G.G_Name, G.G_Mark, G.G_Notice, G.G_Score, G.G_Union, G.G_Rival FROM GuildMember M INNER JOIN Guild G ON G.G_Name = M.G_Name WHERE M.Name = @name"
            DatabaseContext.Command.Parameters.Clear()
            DatabaseContext.Command.Parameters.AddWithValue("@name", If(Sel.CharacterName, ""))
            DatabaseContext.Reader = DatabaseContext.Command.ExecuteReader()
            If DatabaseContext.Reader.Read() Then
                Sel.GuildName = DatabaseContext.Reader("G_Name").ToString()
                If Not IsDBNull(DatabaseContext.Reader("G_Mark")) Then
                    Sel.GuildMark = BitConverter.ToString(DatabaseContext.Reader("G_Mark")).Replace("-", "").PadRight(64, "0"c)
                End If
                Sel.GuildNotice = DatabaseContext.Reader("G_Notice").ToString()
                Sel.GuildScore = DatabaseContext.Reader("G_Score").ToString()
                If Not IsDBNull(DatabaseContext.Reader("G_Union")) Then Sel.FriendGuildNumber = DatabaseContext.Reader("G_Union")
                If Not IsDBNull(DatabaseContext.Reader("G_Rival")) Then Sel.RivalGuildNumber = DatabaseContext.Reader("G_Rival")
            End If
            DatabaseContext.Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DatabaseGate.DesconexionSql()
        PlayerState.Current.GuildName = Sel.GuildName
    End Sub
End Module
