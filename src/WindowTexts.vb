''' <summary>
''' Texts of the GuildMaker window, read from the language file as UiStrings reads its texts.
''' </summary>
Module WindowTexts
    Public GuildMakerTitle As String = ReadIniFile(UiStrings.LanguageCode, "GuildMakerTitle")
End Module
