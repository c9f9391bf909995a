''' <summary>
''' Skill icon locations: an unset directory and a fixed fallback icon path.
''' </summary>
Module SkillImagePaths

    Public SkillIconDirectory As String
    Public DefaultSkillIconPath As String = "Img\Skills\999999.mmk"

End Module
