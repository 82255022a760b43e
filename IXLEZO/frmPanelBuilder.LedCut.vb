Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports C1.Win.C1Command
Imports System.Convert
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports PBCommon.logData
Imports PBCrypt
Imports PBCommon

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " LED Cut"
#End Region
End Class
