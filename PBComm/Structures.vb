''' <summary>Holds SIFDataStructure, the catalog data of a part and its chosen options.</summary>
Public Class cSifDataStructure
    ''' <summary>
    ''' A part's description, list price, weight, size, image, catalog group and volume, and its
    ''' options by group and level (1-based): code, description, group and level.
    ''' </summary>
    Public Structure SIFDataStructure
        Public PD, PL, WT, PZ, IM, CG, VO As String
        Public ONs, ODs, OGs, OLs As String(,)
    End Structure
End Class

''' <summary>Holds PriceLine, a priced catalog line.</summary>
Public Class cPriceLineInfoStructure
    ''' <summary>A part's description and list price with its options (0-based).</summary>
    Public Structure PriceLine
        Public PL, PD As String
        Public ON_Count As Integer
        Public ONs, ODs, OGs, OLs As String()
    End Structure
End Class

''' <summary>Holds PanelOptionPreviewType, the options table of a panel type's print page.</summary>
Public Class cPanelBuilder
    ''' <summary>One row an item: part number, option code and description, unit list, side.</summary>
    Public Structure PanelOptionPreviewType
        Public PN, OC, OD, UL, Side As String()
        Public IndexLevel As Integer()
        Public ItemCount As Integer
    End Structure
End Class
