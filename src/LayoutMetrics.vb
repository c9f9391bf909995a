''' <summary>
''' Holds public integer layout sizes as mutable module fields, so any code can read or overwrite
''' them. The four offset and margin fields start at zero, and the rest start with fixed nonzero
''' sizes.
''' </summary>
Module LayoutMetrics

#Region "Calculate Coord"

    Public MaxGridWidth As Integer = 3840
    Public CellSize As Integer = 384
    Public MaxPanelWidth As Integer = 3072
    Public MaxPanelHeight As Integer = 3456
    Public WindowWidth As Integer = 360
    Public ButtonWidth As Integer = 120
    Public BorderThickness As Integer = 12
    Public IconSize As Integer = 96
    Public PanelHeight As Integer = 108
    Public RowHeight As Integer = 60

#End Region

#Region "Vault PX Files"
    Public OffsetX As Integer = 0
    Public OffsetY As Integer = 0
    Public MarginLeft As Integer = 0
    Public MarginTop As Integer = 0
#End Region

End Module
