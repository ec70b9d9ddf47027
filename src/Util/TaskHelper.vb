Namespace Util
''' <summary>
''' Declares no members, so it carries no state and exposes only what Object provides.
''' </summary>
Public Class TaskHelper
End Class
End Namespace
