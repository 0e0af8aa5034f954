Namespace GetAllFiles
''' <summary>
''' The module that MainForm imports for its file helpers. None of them is called yet, so it
''' holds no members.
''' </summary>
Module GetAllFiles
End Module
End Namespace
