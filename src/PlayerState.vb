''' <summary>
''' The guild shown in the window: Selection as loaded from the database, Current as chosen for saving
''' and deleting.
''' </summary>
Module PlayerState
    Public Class GuildSelection
        Public GuildName As String
        Public CharacterName As String
        Public GuildMark As String
        Public GuildNotice As String
        Public GuildScore As String
        Public FriendGuildNumber As Object
        Public RivalGuildNumber As Object
    End Class

    Public Class GuildCurrent
        Public GuildName As String
        Public FriendGuild As String
        Public EnemyGuild As String
    End Class

    Public Selection As New GuildSelection
    Public Current As New GuildCurrent
End Module
