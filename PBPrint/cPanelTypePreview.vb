''' <summary>The print preview and print of saved panel types (issue [print]).</summary>
Public Class cPanelTypePreview
    Public TotalPanelTypeToPrint As Integer
    Public SelectedTypesToPrint As String()

    Public Function LoadPrintPreview(ByVal panelTypeBitmaps As Bitmap(), ByVal labelsBelow As String, ByVal labelsAbove As String, ByVal panelTypes As String(),
                                     ByVal fabricLegend As String(,), ByVal pageWidth As Integer, ByVal surface As Bitmap, ByVal notes As String(,),
                                     ByVal maxOptionTypes As Integer, ByVal typeCount As Integer, ByVal descriptions As String(),
                                     ByVal options As PBComm.cPanelBuilder.PanelOptionPreviewType(), ByVal icon As Icon, ByVal ini As String,
                                     ByVal insideProjectSpec As Boolean, ByVal pageHeight As Integer, Optional ByVal landscape As Boolean = False) As Boolean
        Throw New NotImplementedException("[print]")
    End Function

    Public Function DoPrint(ByVal projectPath As String, ByVal icon As Icon) As Integer
        Throw New NotImplementedException("[print]")
    End Function
End Class
