Imports System.Data.SqlClient

''' <summary>
''' Writes the ally and rival chosen in the window on a connection of its own, since the shared
''' Command may still hold an open reader when SaveGuild calls it.
''' </summary>
Module TransactionHelpers
    Private Conexion As SqlConnection

    ''' <summary>
    ''' Opens the connection of its own to the server in Config.ini.
    ''' </summary>
    Public Sub ConectarBBDD()
        Conexion = New SqlConnection(DatabaseGate.CadenaConexion())
        Conexion.Open()
    End Sub

    ''' <summary>
    ''' Writes PlayerState.Current.FriendGuild and EnemyGuild as guild numbers into G_Union and G_Rival
    ''' of Current.GuildName ("[ NONE ]", or any name no guild has, is 0), then closes the
    ''' connection. A failure throws.
    ''' </summary>
    Public Sub ActualizarBBDD()
        Try
            Using Cmd As New SqlCommand("UPDATE Guild SET G_Union = COALESCE((SELECT Number FROM Guild WHERE G_Name = @friend), 0), G_Rival = COALESCE((SELECT Number FROM Guild WHERE G_Name = @enemy), 0) WHERE G_Name = @name", Conexion)
                Cmd.Parameters.AddWithValue("@friend", If(PlayerState.Current.FriendGuild, ""))
                Cmd.Parameters.AddWithValue("@enemy", If(PlayerState.Current.EnemyGuild, ""))
                Cmd.Parameters.AddWithValue("@name", If(PlayerState.Current.GuildName, ""))
                Cmd.ExecuteNonQuery()
            End Using
        Finally
            Conexion.Close()
        End Try
    End Sub
End Module
