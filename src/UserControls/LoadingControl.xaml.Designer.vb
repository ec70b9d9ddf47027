Namespace UserControls
Partial Public Class LoadingControl
    Inherits System.Windows.Controls.UserControl
    
    Friend WithEvents rec1 As System.Windows.Shapes.Rectangle
    
    Friend WithEvents rec2 As System.Windows.Shapes.Rectangle
    
    Friend WithEvents rec3 As System.Windows.Shapes.Rectangle
    
    Friend WithEvents rec4 As System.Windows.Shapes.Rectangle
    
    Friend WithEvents rec5 As System.Windows.Shapes.Rectangle
    
End Class
End Namespace
