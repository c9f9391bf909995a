''' <summary>
''' The pictures of the window and its buttons. The art is missing, so each one is a blank,
''' transparent placeholder of the button's size.
''' </summary>
Module ButtonImages
    Private Function Blank(ByVal Ancho As Integer, ByVal Alto As Integer) As System.Drawing.Image
        Return New System.Drawing.Bitmap(Ancho, Alto)
    End Function

    Public Function CGuild() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function BGuild() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function FondoGuildNuevo() As System.Drawing.Image
        Return Blank(376, 405)
    End Function
    Public Function BDatos() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function aplicar2() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function buscar() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function minibtn() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
    Public Function reload() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function xaktarj() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
    Public Function Desabillitado05() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
    Public Function Desabillitado06() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function Desabilitado05_2() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
    Public Function Reconectar() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function Reconectar_Hover() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function BorrarActivado() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function BorrarDesactivado() As System.Drawing.Image
        Return Blank(24, 24)
    End Function
    Public Function BorrarON() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function BorrarOFF() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function CreateGuildON() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function CreateGuildOFF() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function UpdateON() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function UpdateOFF() As System.Drawing.Image
        Return Blank(52, 28)
    End Function
    Public Function Minimizar01H() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
    Public Function Minimizar01O() As System.Drawing.Image
        Return Blank(16, 16)
    End Function
End Module
