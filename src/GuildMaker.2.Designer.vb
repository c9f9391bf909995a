Partial Class GuildMaker
    Inherits System.Windows.Forms.Form

End Class
