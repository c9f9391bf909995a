Imports System.IO
Imports MuMaker

''' <summary>
''' The language and settings (job 13), and the machine id and rights checks (job 14).
''' </summary>
Public Class ModuleTests
    ''' <summary>
    ''' UiStrings and WindowTexts give the Espanol texts, and ReadIniFile with a section and key
    ''' gives "" for a missing key. After IniciarDefaultOptions, Servidor equals the server key of
    ''' Config.ini's CONFIG section.
    ''' </summary>
    <Fact>
    Public Sub TextsComeFromConfigAndTheLanguageFile()
        Dim Here As String = My.Application.Info.DirectoryPath
        Dim Config As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Config.ini")
        Assert.Equal("Espanol", UiStrings.LanguageCode)
        Assert.Equal(">> Seleccione Guild <<", UiStrings.SelectGuildText)
        Assert.Equal(" >> Seleccione Personaje << ", UiStrings.SelectPersonPrompt)
        Assert.Equal("Editor de Guilds", WindowTexts.GuildMakerTitle)
        Assert.Equal("", IniFile.ReadIniFile("Espanol", "NoSuchKey"))

        IniFile.IniciarDefaultOptions()
        Assert.Equal(IniFile.ReadIniFile(Config, "CONFIG", "server", "?"), IniFile.Servidor)
        Assert.StartsWith("127.0.0.1,", IniFile.Servidor)
        Assert.Equal("MuOnline", IniFile.BaseDatos)

        ' A missing file, section or key each gives back the default passed last.
        Assert.Equal("Espanol", IniFile.ReadIniFile(Path.Combine(Here, "missing.ini"), "Config", "Languaje", "Espanol"))
        Assert.Equal("Espanol", IniFile.ReadIniFile(Config, "Other", "Languaje", "Espanol"))
        Assert.Equal("x", IniFile.ReadIniFile(Config, "Config", "Missing", "x"))
    End Sub

    ''' <summary>
    ''' WHID is 64 uppercase hex digits and is the same on a second call. Every rights check gives
    ''' False when no licence server answers.
    ''' </summary>
    <Fact>
    Public Sub MachineIdIsStableAndRightsAreRefusedWithoutTheLicenceServer()
        Dim Id As String = Auth.WHID()
        Assert.Matches("^[0-9A-F]{64}$", Id)
        Assert.Equal(Id, Auth.WHID())
        Assert.False(Auth.Staffs())
        Assert.False(Auth.Admins())
        Assert.False(Auth.Owners())
        Assert.False(Auth.CRCVerify())
    End Sub
End Class
