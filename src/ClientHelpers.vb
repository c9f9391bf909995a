Imports System.Data.SqlClient

Module ClientHelpers
    ''' <summary>
    ''' Puts the user's own text (key TextoPersonalizado in [Config] of Config.ini) on the open
    ''' window's title line; where none is set, the window's texts stay as they are.
    ''' </summary>
    Public Sub CargarTextoPersonalizado()
        Dim Texto As String = IniFile.ReadIniFile(IniFile.ArchivoConfig(), "Config", "TextoPersonalizado", "")
        If Texto <> "" Then GuildMaker.DefInstance.Titulo.Text = Texto
    End Sub

    ''' <summary>
    ''' Turns the "0x" + 64 hex digits that MARCK builds into the mark's 32 bytes and stores them in
    ''' MMK_GuildMark (Sql/MMK_GuildMaker.sql), on the open DatabaseContext.Connection, where the
    ''' stored procedure MMK_GuildMaker takes them to set the guild's G_Mark.
    ''' </summary>
    Public Sub ConvertirMARCS(ByVal Marcas As String)
        Try
            Dim Bytes(31) As Byte
            For i As Integer = 0 To 31
                Bytes(i) = Convert.ToByte(Mid(Marcas, 3 + i * 2, 2), 16)
            Next
            Using Cmd As New SqlCommand("DELETE FROM MMK_GuildMark; INSERT INTO MMK_GuildMark (G_Mark) VALUES (@mark)", DatabaseContext.Connection)
                Cmd.Parameters.Add("@mark", SqlDbType.VarBinary, 32).Value = Bytes
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Module
