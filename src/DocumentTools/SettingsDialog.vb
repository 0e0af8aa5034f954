Namespace DocumentTools
''' <summary>
''' The settings dialog that MainForm keeps in _settingsDialog. Nothing opens it yet, so it is a
''' plain form with no controls of its own.
''' </summary>
Public Class SettingsDialog
    Inherits System.Windows.Forms.Form
End Class
End Namespace
