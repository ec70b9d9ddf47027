Imports System.Windows

Namespace Util
Public Class ResourceOperate
    ''' <summary>
    ''' A question asks Yes or No; anything else is shown with OK.
    ''' </summary>
    Public Shared Function ShowMessage(message As String, isQuestion As Boolean) As MessageBoxResult
        If isQuestion Then
            Return MessageBox.Show(message, "Max Tool", MessageBoxButton.YesNo, MessageBoxImage.Question)
        End If
        Return MessageBox.Show(message, "Max Tool", MessageBoxButton.OK, MessageBoxImage.Information)
    End Function
End Class
End Namespace
