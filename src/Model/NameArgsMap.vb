Namespace Model
''' <summary>
''' The item type of InstallUtil._dependencyEnumerator.
''' </summary>
Public Class NameArgsMap
End Class
End Namespace
