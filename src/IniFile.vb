Imports System.IO

''' <summary>
''' Reads the program's INI files (Config.ini and the language files) in managed code.
''' </summary>
Module IniFile
    ' Database settings from section [Config] of Config.ini, loaded by IniciarDefaultOptions.
    Public Servidor As String = ""
    Public BaseDatos As String = ""
    Public Usuario As String = ""
    Public Contrasena As String = ""

    ''' <summary>
    ''' Gives the value of key in [section] of file, or Defecto when the file, section or key is absent.
    ''' Names of sections and keys are matched in any letter case.
    ''' </summary>
    Public Function ReadIniFile(ByVal Archivo As String, ByVal Seccion As String, ByVal Clave As String, ByVal Defecto As String) As String
        If Not File.Exists(Archivo) Then Return Defecto
        Dim Actual As String = ""
        For Each Linea As String In File.ReadAllLines(Archivo)
            Linea = Linea.Trim()
            If Linea.StartsWith("[") AndAlso Linea.EndsWith("]") Then
                Actual = Linea.Substring(1, Linea.Length - 2).Trim()
            ElseIf Linea.Contains("=") AndAlso String.Equals(Actual, Seccion, StringComparison.OrdinalIgnoreCase) Then
                Dim Corte As Integer = Linea.IndexOf("="c)
                If String.Equals(Linea.Substring(0, Corte).Trim(), Clave, StringComparison.OrdinalIgnoreCase) Then
                    Return Linea.Substring(Corte + 1).Trim()
                End If
            End If
        Next
        Return Defecto
    End Function

    ''' <summary>
    ''' Gives key from section [Idioma] of Lang/Idioma.ini beside the program, or "" when it is absent.
    ''' </summary>
    Public Function ReadIniFile(ByVal Idioma As String, ByVal Clave As String) As String
        Return ReadIniFile(Path.Combine(My.Application.Info.DirectoryPath, "Lang", Idioma & ".ini"), Idioma, Clave, "")
    End Function

    ''' <summary>
    ''' Config.ini beside the program.
    ''' </summary>
    Public Function ArchivoConfig() As String
        Return Path.Combine(My.Application.Info.DirectoryPath, "Config.ini")
    End Function

    ''' <summary>
    ''' Loads the database settings (server, database, user, password) from Config.ini beside the program.
    ''' </summary>
    Public Sub IniciarDefaultOptions()
        Dim Config As String = ArchivoConfig()
        Servidor = ReadIniFile(Config, "Config", "Server", "")
        BaseDatos = ReadIniFile(Config, "Config", "Database", "")
        Usuario = ReadIniFile(Config, "Config", "User", "")
        Contrasena = ReadIniFile(Config, "Config", "Password", "")
    End Sub

    ''' <summary>
    ''' Gives the key back for the digits 0-9 and Backspace (8), and 0 for any other key.
    ''' </summary>
    Public Function KeyAscii(ByVal Key As Short) As Short
        If (Key >= 48 AndAlso Key <= 57) OrElse Key = 8 Then Return Key
        Return 0
    End Function
End Module
