''' <summary>
''' The pictures of the window and its buttons. The art is missing: the window's background is a
''' blank, transparent placeholder, and each button's picture a plain opaque tile of the button's
''' size, in one shade when released and a lighter one for the pictures set while it is pressed.
''' </summary>
Module ButtonImages
    ''' <summary>
    ''' Every call builds a brand-new bitmap and nothing is cached, so each caller gets its own
    ''' image and is responsible for it.
    ''' </summary>
    Private Function Blank(ByVal Ancho As Integer, ByVal Alto As Integer) As System.Drawing.Image
        ' A width or height of zero or less makes the Bitmap constructor throw an
        ' ArgumentException, so every size passed in here must be positive.
        Return New System.Drawing.Bitmap(Ancho, Alto)
    End Function
    Private Function Tile(ByVal Ancho As Integer, ByVal Alto As Integer, ByVal Tono As System.Drawing.Color) As System.Drawing.Image
        Dim Imagen As System.Drawing.Image = Blank(Ancho, Alto)
        ' The Using block disposes the Graphics before the image is returned, so only the bitmap
        ' is left behind.
        Using Pintor As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Imagen)
            ' Clear paints every pixel with the given colour, replacing the transparent start, so
            ' the tile comes out fully opaque.
            Pintor.Clear(Tono)
        End Using
        Return Imagen
    End Function
    Private Function Released(ByVal Ancho As Integer, ByVal Alto As Integer) As System.Drawing.Image
        ' DimGray is RGB 105,105,105, darker than the pressed shade.
        Return Tile(Ancho, Alto, System.Drawing.Color.DimGray)
    End Function
    Private Function Pressed(ByVal Ancho As Integer, ByVal Alto As Integer) As System.Drawing.Image
        ' Silver is RGB 192,192,192, which makes it the lighter pressed shade.
        Return Tile(Ancho, Alto, System.Drawing.Color.Silver)
    End Function

    Public Function CGuild() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    Public Function BGuild() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    Public Function FondoGuildNuevo() As System.Drawing.Image
        ' Only the background skips Tile, so it stays transparent at 376×405.
        Return Blank(376, 405)
    End Function
    Public Function BDatos() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    Public Function aplicar2() As System.Drawing.Image
        Return Released(54, 30)
    End Function
    ''' <summary>
    ''' This pressed picture is 32×21, the same size as its released partner Desabillitado06.
    ''' </summary>
    Public Function buscar() As System.Drawing.Image
        Return Pressed(32, 21)
    End Function
    Public Function minibtn() As System.Drawing.Image
        Return Released(13, 13)
    End Function
    Public Function reload() As System.Drawing.Image
        Return Released(41, 31)
    End Function
    Public Function xaktarj() As System.Drawing.Image
        Return Released(13, 13)
    End Function
    Public Function Desabillitado05() As System.Drawing.Image
        Return Released(13, 13)
    End Function
    Public Function Desabillitado06() As System.Drawing.Image
        Return Released(32, 21)
    End Function
    ''' <summary>
    ''' This is 13×13, matching Desabillitado05, so swapping between the two keeps the same size.
    ''' </summary>
    Public Function Desabilitado05_2() As System.Drawing.Image
        Return Pressed(13, 13)
    End Function
    Public Function Reconectar() As System.Drawing.Image
        Return Released(41, 31)
    End Function
    Public Function Reconectar_Hover() As System.Drawing.Image
        Return Pressed(41, 31)
    End Function
    Public Function BorrarActivado() As System.Drawing.Image
        Return Pressed(52, 28)
    End Function
    Public Function BorrarDesactivado() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    Public Function BorrarON() As System.Drawing.Image
        Return Pressed(52, 28)
    End Function
    Public Function BorrarOFF() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    Public Function CreateGuildON() As System.Drawing.Image
        Return Pressed(52, 28)
    End Function
    Public Function CreateGuildOFF() As System.Drawing.Image
        Return Released(52, 28)
    End Function
    ''' <summary>
    ''' UpdateON and UpdateOFF are both 54×30, so switching between them on press and release never
    ''' changes the picture's size.
    ''' </summary>
    Public Function UpdateON() As System.Drawing.Image
        Return Pressed(54, 30)
    End Function
    Public Function UpdateOFF() As System.Drawing.Image
        Return Released(54, 30)
    End Function
    Public Function Minimizar01H() As System.Drawing.Image
        Return Released(13, 13)
    End Function
    Public Function Minimizar01O() As System.Drawing.Image
        Return Pressed(13, 13)
    End Function
End Module
