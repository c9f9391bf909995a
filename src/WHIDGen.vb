Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Builds the id of this machine (Auth.WHID) from facts of the machine, without the network: the
''' same facts give the same id on every call.
''' </summary>
Module WHIDGen
    Public Function Value() As String
        Dim Datos As String = String.Join("|", Environment.MachineName, Environment.UserName, Environment.ProcessorCount, Environment.OSVersion.VersionString, Environment.Is64BitOperatingSystem)
        Using Sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(Sha.ComputeHash(Encoding.UTF8.GetBytes(Datos))).Replace("-", "")
        End Using
    End Function
End Module
