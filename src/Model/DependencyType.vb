' Names three kinds of dependency: a command, an MSI installer and an EXE installer.
Namespace Model
Public Enum DependencyType
    Command
    MsiInstaller
    ExeInstaller
End Enum
End Namespace
