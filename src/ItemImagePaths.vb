''' <summary>
''' Shared, module-wide state for item images: six paths start as Nothing until assigned, three hold
''' fixed relative paths, and two integers start at zero.
''' </summary>
Module ItemImagePaths
#Region "Vault Create Files"
    Public SelectedItemPath As String
    Public HoverItemPath As String
    Public DisabledItemPath As String
    Public BackgroundItemPath As String
    Public ThumbnailItemPath As String
    Public OverlayItemPath As String
#End Region

#Region "Items Funtion Files"
    Public SquareTilePath As String = "Img\Items\fondo\casilla.mmk"
    Public Tile32Path As String = "Img\Items\fondo\32x32.mmk"
    Public CleanTilePath As String = "Img\Items\fondo\clean.mmk"
    Public SelectedItemIndex As Integer
    Public ItemCount As Integer
#End Region
End Module
