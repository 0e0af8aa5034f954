Namespace DocumentTools
''' <summary>
''' The progress dialog that MainForm keeps in _fetchDialog. Nothing opens it yet, so it is a
''' plain form with no controls of its own.
''' </summary>
Public Class ProgressDialog
    Inherits System.Windows.Forms.Form
End Class
End Namespace
