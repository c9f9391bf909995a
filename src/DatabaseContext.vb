Imports System.Data.SqlClient

''' <summary>
''' The shared connection, command and reader to the game server's database, under each of the three
''' sets of names that the window's files use. DatabaseGate points each connection at the server.
''' </summary>
Module DatabaseContext
    Public Connection As New SqlConnection
    Public Command As New SqlCommand
    Public Reader As SqlDataReader

    Public sqlConnection1 As New SqlConnection
    Public sqlCommand1 As New SqlCommand
    Public sqlDataReader1 As SqlDataReader

    Public sqlConnection_1 As New SqlConnection
    Public sqlCommand_1 As New SqlCommand
    Public sqlDataReader_1 As SqlDataReader
End Module
