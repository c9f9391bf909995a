Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports MuMaker

''' <summary>
''' Test helpers: the SQL Server stand-in started in this process on the port of Config.ini, its
''' sample data laid anew, the window opened as the program opens it, and message boxes answered.
''' </summary>
Module Harness
    Private Server As SqlServerStandIn.TdsServer
    Private ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Schemas As String() = {"host-schema.sql", "MMK_GuildMaker.sql"}

    ''' <summary>
    ''' Starts the stand-in once, then lays the sample guilds, members and characters anew, and the
    ''' stored procedures of the schema files again.
    ''' </summary>
    Public Sub NewDatabase()
        IniFile.IniciarDefaultOptions()
        If Server Is Nothing Then
            Dim Db As String = Path.Combine(Path.GetTempPath(), "guildmaker-tests-" & Guid.NewGuid().ToString("N") & ".db")
            Server = New SqlServerStandIn.TdsServer(CInt(IniFile.Servidor.Split(","c)(1)), Db,
                Schemas.Select(Function(F) Path.Combine(Here, F)))
        End If
        For Each Batch As String In Schemas.SelectMany(Function(F) SqlServerStandIn.TdsServer.SchemaBatches(Path.Combine(Here, F))).Where(Function(B) B.Contains("CREATE PROCEDURE"))
            Sql(Batch)
        Next
        Sql("DELETE FROM Guild; DELETE FROM GuildMember; DELETE FROM Character; DELETE FROM MMK_GuildMark;" & File.ReadAllText(Path.Combine(Here, "sample-data.sql")))
    End Sub

    ''' <summary>
    ''' Runs SQL on a connection of the test's own and gives the first column of the first row.
    ''' </summary>
    Public Function Sql(ByVal Text As String) As Object
        Using Conexion As New SqlConnection(DatabaseGate.CadenaConexion())
            Conexion.Open()
            Using Cmd As New SqlCommand(Text, Conexion)
                Return Cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Opens a new GuildMaker window through DefInstance, as the program's start does.
    ''' </summary>
    Public Function OpenWindow(Optional ByVal Show As Boolean = True) As GuildMaker
        GuildMaker.DefInstance = Nothing
        Dim Window As GuildMaker = GuildMaker.DefInstance
        If Show Then
            Window.Show()
            Application.DoEvents()
        End If
        Return Window
    End Function

    ''' <summary>
    ''' Runs the action, closing every message box it shows with Reply, and gives their texts in order.
    ''' </summary>
    Public Function Answer(ByVal Action As Action, Optional ByVal Reply As DialogResult = DialogResult.OK) As List(Of String)
        Dim Texts As New List(Of String)
        Using Watch As New Timer With {.Interval = 50}
            AddHandler Watch.Tick, Sub()
                                       For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.GetType().Name = "MessageBoxForm").ToList()
                                           Texts.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                                           Box.DialogResult = Reply
                                       Next
                                   End Sub
            Watch.Start()
            Action()
        End Using
        Return Texts
    End Function

    ''' <summary>
    ''' Raises an event of a control as the control itself does (OnClick, OnKeyPress, ...).
    ''' </summary>
    Public Sub Raise(ByVal Target As Control, ByVal OnEvent As String, ByVal Args As EventArgs)
        GetType(Control).GetMethod(OnEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub
End Module
