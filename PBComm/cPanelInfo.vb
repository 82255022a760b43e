''' <summary>
''' What every builder's panel frame holds: its part, options and colour, and its top trim.
''' </summary>
Public Class cPanelInfo
    Public sifData As cSifDataStructure.SIFDataStructure
    Public TopTrimOption As cSifDataStructure.SIFDataStructure

    Public Property Index As Integer
    Public Property Visible As Boolean
    Public Property Complete As Boolean
    Public Property PartNumber As String
    Public Property TypeDescription As String
    Public Property PanelColor As Color
    Public Property PanelACADColor As String
    Public Property StackOnCount As Integer

    Public Property FrameON_Counter As Integer
    Public Property GTable_Counter As Integer
    Public Property FrameON_Level As Integer()
    Public Property FrameOptions As String
    Public Property FrameOptionDescriptions As String

    Public Property TopTrimON_Counter As Integer
    Public Property TopTrim_Gtable_Counter As Integer
    Public Property TopTrimON_Level As Integer()
    Public Property TopTrimOptions As String
    Public Property TopTrimOptiondescriptions As String
End Class

''' <summary>The base of a property grid view that shows a SIF Tag 3 value.</summary>
Public Class cPanelType
    Private _tag3 As String

    Public Sub New(ByVal tag3 As String)
        _tag3 = tag3
    End Sub

    <ComponentModel.Category("SIF Tag"), ComponentModel.DisplayName("Tag3")>
    Public Property Tag3 As String
        Get
            Return _tag3
        End Get
        Set(ByVal value As String)
            _tag3 = value
        End Set
    End Property
End Class
