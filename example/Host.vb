''' <summary>
''' An example host, standing in for the program that starts the panel builders: given a builder's
''' name (IXLEZO or RENSANIX) and a project folder, it writes the host's keys into that builder's
''' INI section and starts the builder unregistered, so that it runs in its DEMO MODE.
''' </summary>
Module Host
    <STAThread>
    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: PanelHost.exe IXLEZO|RENSANIX <project folder>")
            Return 2
        End If
        Dim builder As String = args(0).ToUpperInvariant()
        Dim project As String = Path.GetFullPath(args(1))
        Dim catalog As String
        Select Case builder
            Case "IXLEZO" : catalog = "OBMEVEX"
            Case "RENSANIX" : catalog = "CAP"
            Case Else
                Console.Error.WriteLine("unknown builder: " & args(0))
                Return 2
        End Select
        Dim sif As String = Path.Combine(project, "SIF"), sym As String = Path.Combine(project, "3DSym")
        Directory.CreateDirectory(sif)
        Directory.CreateDirectory(sym)

        Dim c As New PBComm.cComm
        Dim ini As String = c.iniPath(builder)
        c.INI_Write(builder, "Project Path", project, ini)
        c.INI_Write(builder, "Project Name", Path.GetFileName(project), ini)
        c.INI_Write(builder, "SIF Path", sif, ini)
        c.INI_Write(builder, "3DSym Path", sym, ini)
        c.INI_Write(builder, "Catalog Code", catalog, ini)

        Application.EnableVisualStyles()
        Select Case builder
            Case "IXLEZO" : Call New IXLEZO.cPBCNU().LaunchPanelBuilder(False, False, HostVersion)
            Case "RENSANIX" : Call New RENSANIX.cPBCAP().LaunchPanelBuilder(False, False, HostVersion)
        End Select
        Return 0
    End Function

    ''' <summary>The host's version, which the builder shows before its own in About.</summary>
    Private ReadOnly Property HostVersion As String
        Get
            Dim v As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
            Return v.Major & "." & v.Minor
        End Get
    End Property
End Module
