' Holds shared installation state: a progress callback taking a Single, a result callback taking a
' String, and an enumerator over NameArgsMap entries.
#Region "Imports"
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.IO.Compression
Imports System.Web.Script.Serialization
Imports MaxTool_Setup.MaxTool_Setup.Model
#End Region
Namespace Util
Public Class InstallUtil

#Region "Events"

    Private Shared _installWithProgress As Action(Of Single)
    Private Shared _installWithResult As Action(Of String)

#End Region

    ''' <summary>
    ''' List(Of T).Enumerator is a structure, so each copy of it advances independently.
    ''' </summary>
    Private Shared _dependencyEnumerator As List(Of NameArgsMap).Enumerator

#Region "Member functions"

#End Region

#Region "Download Thread"

#End Region
End Class
End Namespace
