' Runs the WPF application from an explicit entry point and asks for confirmation each time the
' main window starts closing, ending the process only on a confirming answer.
Imports System.ComponentModel
Imports System.Windows
Imports MaxTool_Setup.MaxTool_Setup.Model
Imports MaxTool_Setup.MaxTool_Setup.Util
Class App
    Inherits System.Windows.Application

    Public Shared SetupType As SetupType

#Region "Startup"
    <STAThread>
    Public Shared Sub Main()
        Dim app As New App()
        Dim window As New MainWindow()
        AddHandler window.Closing, AddressOf app.BaseWindow_Closing
        app.Run(window)
    End Sub

    Private Sub BaseWindow_Closing(ByVal sender As Object, ByVal e As CancelEventArgs)
        Dim mbResult As MessageBoxResult = ResourceOperate.ShowMessage("Do you want to exit?", True)
        ' No, Cancel and None all cancel the close and keep the window open; any other result,
        ' such as Yes, falls through to the exit.
        If mbResult = MessageBoxResult.No OrElse mbResult = MessageBoxResult.None OrElse mbResult = MessageBoxResult.Cancel Then
            e.Cancel = True
            Return
        End If
        System.Environment.Exit(0)
    End Sub
#End Region


End Class
