Namespace Model
''' <summary>
''' Held in MainWindow._currentSetup_Option.
''' </summary>
Public Class SetupOption
End Class
End Namespace
