Imports System
Imports Force.Crc32
Imports System.Net
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO

Class Auth
    Public Shared Function WHID() As String
        Return WHIDGen.Value()
    End Function

    Public Shared Function Staffs() As Boolean
        Dim Result As Boolean = False
        Dim Dump As String = ""
        Try
            Dump = New System.Net.WebClient().DownloadString("http://auth-host.example/staffs.txt").Replace("\r\n", "").Replace("\n", "").Trim()
        Catch
            Return Result
        End Try
        ' Contains is a substring test, so the identifier can appear anywhere in the downloaded
        ' text and needs no separator around it.
        Result = Dump.Contains(Auth.WHID)
        Return Result
    End Function
    Public Shared Function Admins() As Boolean
        Dim Result As Boolean = False
        Dim Dump As String = ""
        Try
            Dump = New System.Net.WebClient().DownloadString("http://auth-host.example/admin.txt").Replace("\r\n", "").Replace("\n", "").Trim()
        Catch
            Return Result
        End Try
        Result = Dump.Contains(Auth.WHID)
        Return Result
    End Function
    Public Shared Function Owners() As Boolean
        Dim Result As Boolean = False
        Dim Dump As String = ""
        Try
            Dump = New System.Net.WebClient().DownloadString("http://auth-host.example/fsoc.txt").Replace("\r\n", "").Replace("\n", "").Trim()
        Catch
            Return Result
        End Try
        Result = Dump.Contains(Auth.WHID)
        Return Result
    End Function

    Public Shared Function CRCVerify() As Boolean
        Dim Result As Boolean = False
        Dim DumpData As String = String.Empty
        Dim LocalFileHash As String = String.Empty
        Try
            DumpData = New System.Net.WebClient().DownloadString("http://auth-host.example/maker.txt").Replace("\r\n", "").Replace("\n", "").Trim()
            Dim Crc32Inst As Crc32Algorithm = New Crc32Algorithm

            ' The path is relative, so it resolves against the current working directory; a
            ' missing or locked file goes to the Catch and yields False.
            Using fstream As Stream = File.Open("MuMaker.mdb", FileMode.Open)
                Using sreader As StreamReader = New StreamReader(fstream)
                    ' The first line is read and thrown away, so only the text after it is hashed,
                    ' and edits to that line do not change the checksum.
                    sreader.ReadLine()
                    Dim read As String = sreader.ReadToEnd
                    Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(read)
                    Dim Hash() As Byte = Crc32Inst.ComputeHash(bytes)

                    ' CRC-32 gives four bytes, so LocalFileHash becomes eight uppercase hex
                    ' digits, two per byte in array order.
                    For Each x As Byte In Hash
                        LocalFileHash += x.ToString("x2").ToUpper
                    Next
                End Using
            End Using
        Catch
            Return Result
        End Try
        Result = DumpData.Contains(LocalFileHash)
        Return Result
    End Function
End Class
