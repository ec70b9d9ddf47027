' Declares SystemInfoUtil with one shared Date field, _referenceTime, and no other members.
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Windows
Imports MaxTool_Setup.MaxTool_Setup.Util
#Region "Namespace Info"

#End Region
Namespace Util


Public Class SystemInfoUtil
    Private Shared _referenceTime As Date
End Class
End Namespace
