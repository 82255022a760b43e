' Loads the saved project settings from an INI file into shared fields, records the registration
' flag and the file version, then shows the panel builder form modally, so the call returns only
' once the form closes. Both LaunchPanelBuilder overloads repeat the same steps; the second also
' builds a combined CAD version string. The remaining members expose resources, version text and
' the shared closed flag.
Imports PBComm.mDeclare
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Graphics

Public Class cPBCNU

    ''' <summary>
    ''' Shared across all instances; nothing in this class reads or writes it.
    ''' </summary>
    Public Shared PrintPreviewClosed As Boolean

    Public Sub LaunchPanelBuilder(ByVal registed As Boolean, Optional ByVal ProjectSpec As Boolean = False)
        Dim c As New PBComm.cComm
        runInsideProjectSpec = ProjectSpec      'utilize when running inside ProjectSpec
        strPathINI = c.iniPath(iniFileName)     'Needs to be first for right Project Directory
        strTheProjectPath = c.INI_Read(iniFileName, "Project Path", strPathINI, "")
        strTheProjectName = c.INI_Read(iniFileName, "Project Name", strPathINI, "")

        strThe3DSym_Dir = c.INI_Read(iniFileName, "3DSym Path", strPathINI, "")
        strTheSIFFiles_Dir = c.INI_Read(iniFileName, "SIF Path", strPathINI, "")
        CatalogCode = c.INI_Read(iniFileName, "Catalog Code", strPathINI, "")

        PMRegistered = registed

        strVersion = FileVersionNumber()
        Dim o As New frmPanelBuilder
        o.ShowDialog()
    End Sub

    Public Sub LaunchPanelBuilder(ByVal registed As Boolean, Optional ByVal ProjectSpec As Boolean = False, Optional ByVal PBCADVersionNumber As String = "")
        Dim c As New PBComm.cComm
        runInsideProjectSpec = ProjectSpec      'utilize when running inside ProjectSpec
        strPathINI = c.iniPath(iniFileName)     'Needs to be first for right Project Directory
        strTheProjectPath = c.INI_Read(iniFileName, "Project Path", strPathINI, "")
        strTheProjectName = c.INI_Read(iniFileName, "Project Name", strPathINI, "")

        strThe3DSym_Dir = c.INI_Read(iniFileName, "3DSym Path", strPathINI, "")
        strTheSIFFiles_Dir = c.INI_Read(iniFileName, "SIF Path", strPathINI, "")
        CatalogCode = c.INI_Read(iniFileName, "Catalog Code", strPathINI, "")

        PMRegistered = registed

        strVersion = FileVersionNumber()
        pbCADVersion = PBCADVersionNumber & "." & strVersion
        Dim o As New frmPanelBuilder
        o.ShowDialog()
    End Sub

    Public Function VersionNumber() As String
        Dim v As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        Dim vrs As String = v.Major.ToString & "." & v.Minor.ToString

        Return vrs
    End Function

    Public Function FileVersionNumber() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' Reads the file version resource of the assembly file on disk, which can differ from the
        ' assembly version used by VersionNumber.
        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(asm.Location)

        Return fvi.FileVersion
    End Function

    Public Sub RefreshPanelBuilder()
        ' Shows a new non-modal instance and returns at once, unlike the modal launch.
        Dim PropGrid As New frmPanelBuilder
        PropGrid.Show()
    End Sub

    Public ReadOnly Property PanelBuilderIcon() As Icon
        Get
            Return My.Resources.IXLEZO
        End Get
    End Property

    Public ReadOnly Property PanelBuilderBitmap() As Bitmap
        Get
            Return My.Resources.splash
        End Get
    End Property

    Public ReadOnly Property PanelClosed() As Boolean
        Get
            Return PanelBuilderClosed
        End Get

    End Property

End Class
