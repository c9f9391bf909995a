Imports System.Data.SqlClient

''' <summary>
''' Points the shared connections of DatabaseContext at the server named in Config.ini and closes
''' them: ConexionSql/DesconexionSql for Connection, ConexionSql1/DesconexionSql1 for sqlConnection1,
''' AbrirConex/CerrarConex for sqlConnection_1. The callers open the connection themselves.
''' </summary>
Module DatabaseGate
    ''' <summary>
    ''' The connection string to the server in Config.ini (IniFile.IniciarDefaultOptions).
    ''' </summary>
    Public Function CadenaConexion() As String
        Return New SqlConnectionStringBuilder With {
            .DataSource = IniFile.Servidor,
            .InitialCatalog = IniFile.BaseDatos,
            .UserID = IniFile.Usuario,
            .Password = IniFile.Contrasena
        }.ConnectionString
    End Function

    ' A connection that a failed step left open is closed before it is pointed at the server again.
    Private Sub Apuntar(ByVal Conexion As SqlConnection)
        Conexion.Close()
        Conexion.ConnectionString = CadenaConexion()
    End Sub

    Public Sub ConexionSql()
        Apuntar(DatabaseContext.Connection)
    End Sub

    Public Sub DesconexionSql()
        DatabaseContext.Connection.Close()
    End Sub

    Public Sub ConexionSql1()
        Apuntar(DatabaseContext.sqlConnection1)
    End Sub

    Public Sub DesconexionSql1()
        DatabaseContext.sqlConnection1.Close()
    End Sub

    Public Sub AbrirConex()
        Apuntar(DatabaseContext.sqlConnection_1)
    End Sub

    Public Sub CerrarConex()
        DatabaseContext.sqlConnection_1.Close()
    End Sub
End Module
