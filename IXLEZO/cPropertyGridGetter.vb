' Adapts shared tile and panel records to a PropertyGrid: each class exposes a few fields as
' properties whose ComponentModel attributes set category, label and read-only state. Read-only
' values come from the shared mDeclare arrays or from constructor arguments. Editable properties
' write their values back into those arrays, so an edit in the grid changes the drawing data
' directly. OptionsList is a string converter that turns a fixed array into a drop-down list.
Imports PBComm
Imports System.ComponentModel

Public Class cPadProperty
	Private Index As Integer
	Private _height As String
	Private _Partnumber As String
	Private _name As String

    ''' <summary>
    ''' Height, part number and name are copied here, so they keep their construction-time values;
    ''' Color and Options instead read and write cTile(Index) on every access.
    ''' </summary>
    Public Sub New(ByVal i As Integer)
        Index = i
        _height = mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(i).tHeight)
        _Partnumber = mDeclare.cTile(i).PartNumber
        _name = mDeclare.cTile(i).TypeSTR
    End Sub

    <CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Name() As String
		Get
			Return _name
		End Get
	End Property

	<CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DisplayName("Part Number"), DefaultValue("")> Public ReadOnly Property PartNumber() As String
		Get
			Return _Partnumber
		End Get
	End Property

	''' <summary>
	''' this is how hight the board is made
	''' </summary>
	<CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Hight() As String
		Get
			Return _height
		End Get
	End Property

	<CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("xx")> Public ReadOnly Property Width() As String
		Get
			' Returns the fixed text "xx" for every tile.
			Return "xx"
		End Get
	End Property

	''' <summary>
	''' color property of a tile style panel
	''' </summary>
	''' <value>Must be color value</value>
	''' <returns>Returns color of the selected tile</returns>
	<CategoryAttribute("Pad"), Browsable(True), DefaultValue("Select Color")> Public Property Color() As Color
		Get
			Return mDeclare.cTile(Index).ButtonColor
		End Get
		Set(ByVal value As Color)
			mDeclare.cTile(Index).ButtonColor = value
		End Set
	End Property

	<CategoryAttribute("Pad"), Browsable(True), DefaultValue("Select Options")> Public Property Options() As String
		Get
			Return mDeclare.cTile(Index).TileOptions
		End Get
		Set(ByVal value As String)
			mDeclare.cTile(Index).TileOptions = value
		End Set
	End Property

End Class

Public Class cPanelFrameProperty
    Inherits PBComm.cPanelType

	Private x As Integer

    Private _options As String

    Private _t4 As String

    ''' <summary>
    ''' The tag string goes to the PBComm.cPanelType base; the part number, height and options
    ''' properties read cPanel(x) on each access, so the grid shows current panel data.
    ''' </summary>
    Public Sub New(ByVal sT4 As String, ByVal index As Integer)
        MyBase.New(sT4)

		_t4 = sT4

        x = index
        _options = mDeclare.cPanel(x).FrameOptions

    End Sub

    <CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DisplayName("Part Number"), DefaultValue("")> Public ReadOnly Property PartNumber() As String
        Get
            Return mDeclare.cPanel(x).PartNumber
        End Get
    End Property

	<CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Hight() As String
		Get
			' The stored enum height is turned into display text by mPanelInfo.
			Return mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(x).pHeight)
		End Get
	End Property

    <CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DefaultValue("xx")> Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property

	<CategoryAttribute("Panel Frame"), Browsable(True), DefaultValue("Select Product Options")> Public Property Options() As String
		Get
			Return mDeclare.cPanel(x).FrameOptions
		End Get
		Set(ByVal value As String)
			mDeclare.cPanel(x).FrameOptions = value
		End Set
	End Property

End Class

Public Class cTopTrimProperty
    Inherits PBComm.cPanelType

	Private _options As String

	Private _Partnumber As String

	Private _name As String

    ''' <summary>
    ''' All shown values come from the caller; the tag string goes to the cPanelType base.
    ''' </summary>
    Public Sub New(ByVal PO As String, ByVal PN As String, ByVal NM As String, ByVal tag4 As String)
		MyBase.New(tag4)

		_options = PO

		_Partnumber = PN
		_name = NM
	End Sub

	<CategoryAttribute("TopTrim"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Name() As String
		Get
			Return _name
		End Get
	End Property

	<CategoryAttribute("TopTrim"), Browsable(True), [ReadOnly](True), DisplayName("Part Number"), DefaultValue("")> Public ReadOnly Property PartNumber() As String
		Get
			Return _Partnumber
		End Get
	End Property

	<CategoryAttribute("TopTrim"), Browsable(True), [ReadOnly](True), DefaultValue("xx")> Public ReadOnly Property Width() As String
		Get
			Return "xx"
		End Get
	End Property

	<CategoryAttribute("TopTrim"), Browsable(True), DefaultValue(""), Description("Select Product Options")> Public Property Options() As String
		Get
			Return _options
		End Get
		Set(ByVal value As String)
			' The setter writes to the first panel's TopTrimOptions, not to _options, so the
			' getter keeps returning the value given to the constructor.
			mDeclare.cPanel(0).TopTrimOptions = value
		End Set
	End Property

End Class

''' <summary>
''' Supplies a fixed list of strings as the grid's standard values for any property that uses this
''' converter.
''' </summary>
Public Class OptionsList
	Inherits StringConverter

	Private _Options As String()
	Public Sub New(ByVal Opt As String())
		_Options = Opt
	End Sub

	Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
		' Returning True makes the grid show a drop-down for the property.
		Return True
	End Function
	Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
		' GetStandardValuesExclusive is not overridden, so the StringConverter default leaves the
		' list non-exclusive and typed text outside it is still accepted.
		Return New StandardValuesCollection(_Options)
	End Function

End Class
