' Prevents WmiUtil instances outside the class through its private constructor.
Imports System.Management

Namespace Util
Public Class WmiUtil

    Private Sub New()
    End Sub

End Class
End Namespace
