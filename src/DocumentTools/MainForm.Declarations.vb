' Declares the controls of the main form's toolbar, option list, progress display and status
' labels as event-bound fields of the partial form class. It also defines two delegate types for
' reporting progress and per-item results.
Namespace DocumentTools
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Declarations"
   ''' <summary>
   ''' Being WithEvents, these fields can be named in Handles clauses in any part of this partial
   ''' class; each stays Nothing until a control is assigned to it.
   ''' </summary>
   Friend WithEvents ProcessStatusLabel As System.Windows.Forms.Label
   Friend WithEvents StopButton As System.Windows.Forms.Button
   Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
   Friend WithEvents OptionsListBox As System.Windows.Forms.ListBox
   Friend WithEvents MenuToolStrip As System.Windows.Forms.ToolStrip
   Friend WithEvents AddFilesButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents AddFolderButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents RemoveSelectedButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents ClearFileListButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents Separator10 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents OpenTargetButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents Separator11 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents SettingsButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents Separator12 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents SelectCommandSplitButton As System.Windows.Forms.ToolStripSplitButton
   Friend WithEvents AcceptRejectTrackMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents RemoveObjectsMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents Separator14 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents ChangePageSetupMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents SplitPagesMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents Separator15 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents ConvertButton As System.Windows.Forms.ToolStripButton
   Friend WithEvents Separator13 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents OpenTargetFolderButton As System.Windows.Forms.Button
   Friend WithEvents RemoveHeaderFooterMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents MergeAllFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
   Friend WithEvents FilesLabel As System.Windows.Forms.Label
   ''' <summary>
   ''' These few are Private, so unlike the Friend fields above they cannot be reached from
   ''' elsewhere in the assembly.
   ''' </summary>
   Private WithEvents OptionsPanel As System.Windows.Forms.Panel
   Private WithEvents Label3 As System.Windows.Forms.Label
   Private WithEvents Label8 As System.Windows.Forms.Label


#End Region

   ''' <summary>
   ''' Any method with this exact signature can stand in for it; it carries an integer progress
   ''' value plus a main and a secondary text line.
   ''' </summary>
   Public Delegate Sub ProgressCallback(sender As Object, Progress As Integer, strText As String, strSubText As String)

   ''' <summary>
   ''' The param value is typed Object, so a handler must cast it to whatever the caller passed;
   ''' result reports the outcome as a string.
   ''' </summary>
   Public Delegate Sub ItemCallback(sender As Object, param As Object, result As String)

End Class
End Namespace
