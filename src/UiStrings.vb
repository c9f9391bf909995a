''' <summary>
''' Loads every interface label and message-box text once, when the module is first touched.
''' LanguageCode is read first from Config.ini in the application directory, with "Espanol" passed
''' as the last argument. It then drives a flag image path, a three-letter short code, and the first
''' argument of every two-argument ReadIniFile call that fills the label fields. Module field
''' initializers run once, top to bottom, so changing LanguageCode afterwards does not refresh
''' labels already read. Some texts are fixed literals and never go through ReadIniFile.
''' </summary>
Module UiStrings
    ''' <summary>
    ''' This must stay the first field, because initializers run in declaration order and every
    ''' field below that reads LanguageCode would see Nothing if this line moved beneath them. The
    ''' path joins the application directory with "/Config.ini" using +, which concatenates here
    ''' because both sides are strings.
    ''' </summary>
    Public LanguageCode As String = ReadIniFile(My.Application.Info.DirectoryPath + "/Config.ini", "Config", "Languaje", "Espanol")
    ''' <summary>
    ''' Built once from the initial language, so "Espanol" gives "Lang/Espanol.gif"; reassigning
    ''' LanguageCode later leaves this path unchanged.
    ''' </summary>
    Public LanguageFlagPath As String = "Lang/" & LanguageCode & ".gif"
    ''' <summary>
    ''' Mid counts from 1, so this keeps the first three characters, turning "Espanol" into "Esp"; a
    ''' shorter name is kept whole.
    ''' </summary>
    Public LanguageShortCode As String = Mid(LanguageCode, 1, 3)

#Region "Main Form"
    'Close
    Public CloseButtonText = ReadIniFile(LanguageCode, "Close")


    'Minimiz
    Public MinimizeButtonText = ReadIniFile(LanguageCode, "Minimize")


    'Idioma
    Public LanguageTitle = ReadIniFile(LanguageCode, "Idioma")
    ''' <summary>
    ''' Reads the same Idioma key as LanguageTitle, so both fields start with identical text; fields
    ''' declared without As are typed Object.
    ''' </summary>
    Public LanguageHeader = ReadIniFile(LanguageCode, "Idioma")

    'Search
    Public SearchText = ReadIniFile(LanguageCode, "Search")

    'Account
    Public AccountText = ReadIniFile(LanguageCode, "Account")

    'Chart
    Public ChartText = ReadIniFile(LanguageCode, "Chart")

    'SelecAcount
    Public SelectAccountPrompt = " " & ReadIniFile(LanguageCode, "SelecAcount") & " "

    'SelecPerson
    Public SelectPersonPrompt = " " & ReadIniFile(LanguageCode, "SelecPerson") & " "


    'Foto
    Public PhotoText = ReadIniFile(LanguageCode, "Foto")

    'Level
    Public LevelText = ReadIniFile(LanguageCode, "Level")

    'Opcion
    Public OptionText = ReadIniFile(LanguageCode, "Opcion")

    'Equipment
    Public EquipmentText = ReadIniFile(LanguageCode, "Equipment")

    'Invent
    Public InventoryText = ReadIniFile(LanguageCode, "Invent")

    'Vault
    Public VaultText = ReadIniFile(LanguageCode, "Vault")

    'Load
    Public LoadText = ReadIniFile(LanguageCode, "Load")

    ''' <summary>
    ''' Field names differ from their keys in places, such as NoInventoryText reading NoInvent, so
    ''' match entries by the key passed here rather than by the field name.
    ''' </summary>
    Public NoVaultText = ReadIniFile(LanguageCode, "NoVault")
    Public CreateVaultText = ReadIniFile(LanguageCode, "CreateVault")
    Public NoInventoryText = ReadIniFile(LanguageCode, "NoInvent")
    Public CreateInventoryText = ReadIniFile(LanguageCode, "CreateInvent")
    Public DeleteText = ReadIniFile(LanguageCode, "Delete")
    Public ClearText = ReadIniFile(LanguageCode, "Clear")
    Public InfractAccountText = ReadIniFile(LanguageCode, "InfracAccount")
    Public RelatedAccountText = ReadIniFile(LanguageCode, "RelatedAccount")
    Public AllText = ReadIniFile(LanguageCode, "All")
    Public SelectedText = ReadIniFile(LanguageCode, "Selected")
    Public AnySerialsText = ReadIniFile(LanguageCode, "AnySerials")

    ''' <summary>
    ''' These texts are fixed literals, not read through ReadIniFile, so they stay the same whatever
    ''' LanguageCode holds; suffixes 27 through 57 all carry the identical value.
    ''' </summary>
    Public NoEffectText27 As Object = "NO EFECT"
    Public NoEffectText28 As Object = "NO EFECT"
    Public NoEffectText29 As Object = "NO EFECT"
    Public NoEffectText30 As Object = "NO EFECT"
    Public NoEffectText31 As Object = "NO EFECT"
    Public NoEffectText32 As Object = "NO EFECT"
    Public NoEffectText33 As Object = "NO EFECT"
    Public NoEffectText34 As Object = "NO EFECT"
    Public NoEffectText35 As Object = "NO EFECT"
    Public NoEffectText36 As Object = "NO EFECT"
    Public NoEffectText37 As Object = "NO EFECT"
    Public NoEffectText38 As Object = "NO EFECT"
    Public NoEffectText39 As Object = "NO EFECT"
    Public NoEffectText40 As Object = "NO EFECT"
    Public NoEffectText41 As Object = "NO EFECT"
    Public NoEffectText42 As Object = "NO EFECT"
    Public NoEffectText43 As Object = "NO EFECT"
    Public NoEffectText44 As Object = "NO EFECT"
    Public NoEffectText45 As Object = "NO EFECT"
    Public NoEffectText46 As Object = "NO EFECT"
    Public NoEffectText47 As Object = "NO EFECT"
    Public NoEffectText48 As Object = "NO EFECT"
    Public NoEffectText49 As Object = "NO EFECT"
    Public NoEffectText50 As Object = "NO EFECT"
    Public NoEffectText51 As Object = "NO EFECT"
    Public NoEffectText52 As Object = "NO EFECT"
    Public NoEffectText53 As Object = "NO EFECT"
    Public NoEffectText54 As Object = "NO EFECT"
    Public NoEffectText55 As Object = "NO EFECT"
    Public NoEffectText56 As Object = "NO EFECT"
    Public NoEffectText57 As Object = "NO EFECT"
    ''' <summary>
    ''' Fourteen literals follow, alternating the first-option and second-option texts across
    ''' suffixes 58 to 71, seven of each; like the block above, they are not localized.
    ''' </summary>
    Public NoRefineryFirstOptions58 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions59 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions60 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions61 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions62 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions63 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions64 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions65 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions66 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions67 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions68 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions69 As Object = "No Refinery 2º Options"
    Public NoRefineryFirstOptions70 As Object = "No Refinery 1º Options"
    Public NoRefinerySecondOptions71 As Object = "No Refinery 2º Options"

    'SelecGuild
    Public SelectGuildText = ReadIniFile(LanguageCode, "SelecGuild")
    ''' <summary>
    ''' Lookups through LanguageCode resume here; note that the key for ApplyCoordText is spelled
    ''' AplyCoord.
    ''' </summary>
    Public ChartsText = ReadIniFile(LanguageCode, "Charts")
    Public MapsText = ReadIniFile(LanguageCode, "Maps")
    Public ApplyCoordText = ReadIniFile(LanguageCode, "AplyCoord")
#End Region

#Region "MSG Box"
    ''' <summary>
    ''' Message-box texts load the same way; keys carry Wr or Er prefixes matching the Warning and
    ''' Error field names.
    ''' </summary>
    Public WarningText = ReadIniFile(LanguageCode, "Warning")

    ' Others
    Public WarningSizeInsert = ReadIniFile(LanguageCode, "WrSizeIT")
    Public ErrorInsert = ReadIniFile(LanguageCode, "ErInsertIT")
    Public WarningDeleteItem = ReadIniFile(LanguageCode, "WrDeleteIT")
    Public ErrorDeleteItem = ReadIniFile(LanguageCode, "ErDeleteIT")

    ' Inventory :
    Public WarningInventory = ReadIniFile(LanguageCode, "WrInvent")
    Public WarningCreateInventory = ReadIniFile(LanguageCode, "WrCreateINV")
    Public ErrorCreateInventory = ReadIniFile(LanguageCode, "ErCreateINV")
    Public WarningResetInventory = ReadIniFile(LanguageCode, "WrResetINV")
    Public ErrorResetInventory = ReadIniFile(LanguageCode, "ErResetINV")

    ' Warehouse : 
    Public WarningVault = ReadIniFile(LanguageCode, "WrVault")
    Public WarningCreateVault = ReadIniFile(LanguageCode, "WrCreateVault")
    ''' <summary>
    ''' The vault group has an extra-vault warning with no matching error entry.
    ''' </summary>
    Public WarningCreateExtraVault = ReadIniFile(LanguageCode, "WrCreateExtraVault")
    Public ErrorCreateVault = ReadIniFile(LanguageCode, "ErCreateVault")
    Public WarningResetVault = ReadIniFile(LanguageCode, "WrResetVault")
    Public ErrorResetVault = ReadIniFile(LanguageCode, "ErResetVault")

    ' Skills :
    Public WarningSkills = ReadIniFile(LanguageCode, "WrSkills")
    ''' <summary>
    ''' Skills have the fullest set, with delete, create and reset each getting a warning and an
    ''' error.
    ''' </summary>
    Public WarningDeleteSkills = ReadIniFile(LanguageCode, "WrDeleteSkills")
    Public ErrorDeleteSkills = ReadIniFile(LanguageCode, "ErDeleteSkills")
    Public WarningCreateSkills = ReadIniFile(LanguageCode, "WrCreateSkills")
    Public ErrorCreateSkills = ReadIniFile(LanguageCode, "ErCreateSkills")
    Public WarningResetSkills = ReadIniFile(LanguageCode, "WrResetSkills")
    Public ErrorResetSkills = ReadIniFile(LanguageCode, "ErResetSkills")

    ' Maps :
    Public WarningMaps = ReadIniFile(LanguageCode, "WrMaps")

#End Region
End Module
