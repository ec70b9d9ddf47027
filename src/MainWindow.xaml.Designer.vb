Partial Class MainWindow
    Inherits System.Windows.Window
    
    Friend WithEvents AnimatedBorderGradient As System.Windows.Media.LinearGradientBrush
    
    Friend WithEvents BorderRotate As System.Windows.Media.RotateTransform
    
    Friend WithEvents lblWindowTitle As System.Windows.Controls.Label
    
    Friend WithEvents btn_Finish As System.Windows.Controls.Button
    
    Friend WithEvents lbl_PathTitle As System.Windows.Controls.Label
    
    Friend WithEvents tbox_Path As System.Windows.Controls.TextBox
    
    Friend WithEvents btn_Install As System.Windows.Controls.Button
    
    Friend WithEvents circularProgress As System.Windows.Controls.Grid
    
    Friend WithEvents circularProgressPath As System.Windows.Shapes.Path
    
    Friend WithEvents circularProgressFigure As System.Windows.Media.PathFigure
    
    Friend WithEvents circularProgressArc As System.Windows.Media.ArcSegment
    
    Friend WithEvents lbl_Percent As System.Windows.Controls.TextBlock
    
    Friend WithEvents imgLogo As System.Windows.Controls.Image
    
    Friend WithEvents lbl_Status As System.Windows.Controls.Label
    
    Friend WithEvents btnLanguage As System.Windows.Controls.Button
    
    Friend WithEvents btn_Remove As System.Windows.Controls.Button
    
    Friend WithEvents btn_Browse As System.Windows.Controls.Button
    
    Friend WithEvents Closeapp As System.Windows.Controls.Button
    
    Friend WithEvents lbl_PathTitle_Copy As System.Windows.Controls.Label
    
    Friend WithEvents PassBox As System.Windows.Controls.PasswordBox
    
    Friend WithEvents lbl_PathTitle_Copy1 As System.Windows.Controls.Label
    
    Friend WithEvents VersionPanel As System.Windows.Controls.Border
    
    Friend WithEvents lstVersions As System.Windows.Controls.ListBox
    
    Friend WithEvents PathRotateHost As System.Windows.Controls.Grid
    
    Friend WithEvents RotateCircle As System.Windows.Media.RotateTransform
    
    Private Sub InitializeComponent()
        lbl_Percent = New System.Windows.Controls.TextBlock()
        lstVersions = New System.Windows.Controls.ListBox()
        Dim panel As New System.Windows.Controls.StackPanel()
        panel.Children.Add(lbl_Percent)
        panel.Children.Add(lstVersions)
        Me.Content = panel
    End Sub
    
End Class
