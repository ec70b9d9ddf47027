Imports System.Windows.Controls
Imports System.Windows
Imports System.Windows.Media.Animation

Namespace UserControls
    Partial Public Class LoadingControl
        Inherits UserControl

    End Class

End Namespace
