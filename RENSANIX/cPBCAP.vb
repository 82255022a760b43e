''' <summary>
''' The launcher through which the host program starts this builder.
''' </summary>
Public Class cPBCAP

    Public Shared PrintPreviewClosed As Boolean

    ''' <summary>
    ''' Reads the host's keys from the [RENSANIX] section of the builder's INI and shows the builder.
    ''' ShowDialog keeps the call from returning until the builder form is closed.
    ''' </summary>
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
        Dim o As New frmBuilder
        o.ShowDialog()
    End Sub

    Public Function FileVersionNumber() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Return FileVersionInfo.GetVersionInfo(asm.Location).FileVersion
    End Function

    Public ReadOnly Property PanelBuilderBitmap() As Bitmap
        Get
            Return My.Resources.splash
        End Get
    End Property

End Class
