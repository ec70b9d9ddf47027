' Declares VersionUtil with a single shared Date field, _referenceDate.
Imports System.Management

Namespace Util
Public Class VersionUtil
    Private Shared _referenceDate As Date
End Class
End Namespace
