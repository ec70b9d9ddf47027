Imports System.Windows.Media.Animation
Imports System.Windows.Controls

''' <summary>
''' The lblCorel pair is handled like the others: a Title block and a Text block, both filled for
''' the window to show that check.
''' </summary>
Public Class RecommendationWindow
    Inherits System.Windows.Window

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblOsTitle As TextBlock
    Friend WithEvents lblOsText As TextBlock
    Friend WithEvents lblRamTitle As TextBlock
    Friend WithEvents lblRamText As TextBlock
    Friend WithEvents lblCorelTitle As TextBlock
    Friend WithEvents lblCorelText As TextBlock
    Friend WithEvents lblCpuTitle As TextBlock
    Friend WithEvents lblCpuText As TextBlock
    Friend WithEvents lblGpuTitle As TextBlock
    Friend WithEvents lblGpuText As TextBlock
    Friend WithEvents lblDiskTitle As TextBlock
    Friend WithEvents lblDiskText As TextBlock
    Friend WithEvents btnContinue As Button
    Friend WithEvents btnCancel As Button

    'Title: Custom Recommendation Window Reason: To show the recommended system 
    'information and proceed with user continue or user upgrade his machine.

End Class
