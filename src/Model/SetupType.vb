' Defines the install and uninstall modes, held globally in App.SetupType.
Imports System.Windows

Namespace Model
Public Enum SetupType
    Install
    UnInstall
End Enum
End Namespace
