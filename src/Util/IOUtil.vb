#Region "Imports"

Imports System.Web.Script.Serialization
Imports System.Net.Http
#End Region

Namespace Util
''' <summary>
''' Declares no members, so it carries no state and exposes only what Object provides.
''' </summary>
Public Class IOUtil
End Class
End Namespace
