' Lets the user pick files and lists each one in a list view, with a busy panel and progress bar
' covering the form while the list loads. The add-files handler fills _selectedFiles from the file
' dialog, sizes the progress bar to that count and calls UpdateFileListView. UpdateFileListView
' wraps LoadSelectedFiles in a list-view update block and then clears _selectedFiles. The progress
' bar's Maximum, set by the handler, must match the one Increment per file that LoadSelectedFiles
' makes. The many other fields hold state for search and replace, file counts, timing and
' automation objects, and the WithEvents fields are the form's controls and components.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports Strings
Imports System.Threading
Imports GetAllFiles.GetAllFiles
Namespace DocumentTools
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Dim _itemCount As Integer
    Dim _sourceText As String
    Dim _targetText As String
    Dim _searchMatch As Match
    Dim _searchText As String
    Dim _searchRegex As Regex
    Dim _replaceText As String
    Dim _failed As Boolean = False
    Dim _stamp As String
    ''' <summary>
    ''' Starts as a two-dimensional array with one row and one column, both at index 0, so it holds
    ''' a single element that is Nothing rather than being empty.
    ''' </summary>
    Dim _findReplacePairs(,) As String = New String(0, 0) {}
    Dim _outputFolder As String
    Dim _fileCount As Integer
    Dim _processedCount As Integer
    Dim _errorCount As Integer
    Public _dragOrigin As New Point
    Dim _statusText As String
    Dim _isBusy As Boolean = False
    ''' <summary>
    ''' These public flags can be read and set from outside the form; the methods here do not change
    ''' them.
    ''' </summary>
    Public IsExiting As Boolean = False
    Public _exitRequested As Boolean = False
    Public IsCancelled As Boolean = False
    Public IsPaused As Boolean = False
    Public IsCompleted As Boolean = False
    Dim _passIndex As Integer
    Dim _currentStep As Integer
    Dim _startTime As Date
    Dim _endTime As Date
    Dim _elapsedTime As TimeSpan
    Dim _logText As String
    Dim _settingsDialog As SettingsDialog

    Dim _isReady As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub UpdateFileListView()
        ' The status label shows a text from StringTable while the rows are being added.
        ProcessStatusLabel.Text = StringTable.GetString70
        ' Lets the process status label repaint before the list load holds up the UI thread.
        Application.DoEvents()
        ' Repainting is suspended while many items are added, then resumed by EndUpdate below,
        ' also when loading fails.
        FileListView.BeginUpdate()
        Try
            ' _selectedFiles must be set before this call, because it is Nothing after each load;
            ' OnAddFilesClick assigns it from the dialog each time. A length of zero skips loading
            ' altogether.
            If _selectedFiles.Length > 0 Then
                LoadSelectedFiles()
                ' Cleared after loading so the same selection is not added a second time by a
                ' later call.
                _selectedFiles = Nothing
            End If
        Finally
            FileListView.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the busy panel above the other controls, with the progress bar back at zero.
    ''' </summary>
    Sub EnterBusyMode()
        ' Resetting here matters because LoadSelectedFiles only increments; with Maximum equal to
        ' the file count, the bar reaches its end exactly when the last file has been handled.
        ProgressBar.Value = 0
        ProcessPanel.Visible = True
        ProcessPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' Hides the busy panel again.
    ''' </summary>
    Sub ExitBusyMode()
        ProcessPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Adds a row for each file in _selectedFiles: its name, its full path and an empty status.
    ''' The row's Name is the full path, so a file already in the list is not added again. The
    ''' progress bar moves one step per file.
    ''' </summary>
    Sub LoadSelectedFiles()
        ' Example: picking three files when one of them is already listed adds two rows, but the
        ' bar still steps three times and so reaches a Maximum of 3.
        For Each selectedFile As String In _selectedFiles
            If Not FileListView.Items.ContainsKey(selectedFile) Then
                ' The key is the full path and -1 means the row shows no image. The two subitems
                ' fill the path column and an empty status column. ListView key lookups ignore
                ' case, so two paths that differ only in case count as the same file.
                FileListView.Items.Add(selectedFile, IO.Path.GetFileName(selectedFile), -1).SubItems.AddRange({selectedFile, String.Empty})
            End If
            ' The increment sits outside the If, so files that are skipped still advance the bar.
            ProgressBar.Increment(1)
        Next
    End Sub

    ''' <summary>
    ''' The same handler serves both the toolbar button and the File menu item.
    ''' </summary>
    Private Sub OnAddFilesClick(sender As Object, e As EventArgs) Handles AddFilesButton.Click, AddFilesMenuItem.Click
        Try
            InputFileDialog.Multiselect = True
            InputFileDialog.Filter = StringTable.GetString71
            ' Clearing FileName keeps the dialog from offering the previous selection as the
            ' default.
            InputFileDialog.FileName = Nothing
            ' The dialog result is not checked. After Cancel, FileNames is an empty array, so the
            ' length test below ends the handler.
            InputFileDialog.ShowDialog()
            _selectedFiles = InputFileDialog.FileNames
            If _selectedFiles.Length = 0 Then Exit Sub

            ' One step for each selected file, matching the increments in LoadSelectedFiles.
            ProgressBar.Maximum = _selectedFiles.Length
            ' Busy mode is entered before the list reload and left after it, or in the Catch below.
            EnterBusyMode()
            UpdateFileListView()
            ExitBusyMode()
        Catch ex As Exception

            ' Any failure while picking or loading files is shown in the status line instead of
            ' being thrown out of the click handler.
            StatusTextLabel.Text = ex.Message
            ' The panel is hidden on failure too, so an error does not leave the form covered and
            ' unusable.
            ExitBusyMode()
        End Try
    End Sub
    Dim _isLoaded As Boolean = False
    Dim _selectedFiles() As String
    Dim _modeIndex As Integer
    ''' <summary>
    ''' The prefix, the suffix and _responseText all start from the same StringTable entry.
    ''' </summary>
    Dim _reportPrefix As String = StringTable.GetString37
    Dim _reportSuffix As String = StringTable.GetString37
    Dim _currentItem As ListViewItem = Nothing
    Dim _automationObject As Object
    Dim _currentFile As String
    Dim _totalPasses As Integer
    Dim _documentObject As Object
    Dim _rangeObject As Object
    Dim _selectionObject As Object
    Dim _findObject As Object
    Dim _replaceObject As Object
    Dim _optionsObject As Object
    Dim _currentName As String
    Dim _currentStep2 As Integer = 0
    Dim _lastExtension As String
    Dim _formatCode As Integer
    Dim _extension As String
    Dim _outputPrefix As String
    Dim _fileName As String
    Dim _baseName As String
    Dim _outputText As String
    Dim _fileIndex As Integer
    Dim _fetchDialog As ProgressDialog
    Dim _responseText As String = StringTable.GetString37
    ''' <summary>
    ''' The container that holds the form's designer-created components.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses, such as the one on OnAddFilesClick, attach to these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents InputFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OutputFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents AccentColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ReplaceContextMenu As System.Windows.Forms.ContextMenuStrip

    ''' <summary>
    ''' These menu items belong to the replace and find context menus, one item for each special
    ''' character or wildcard the user can insert.
    ''' </summary>
    Friend WithEvents ReplaceParagraphMarkMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceTabCharacterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceManualLineBreakMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FindParagraphMarkMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindTabCharacterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAnyDigitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAnyLetterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindManualLineBreakMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAnyCharacterMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Three BackgroundWorker components are declared here for work off the UI thread; which
    ''' handlers they raise is set by Handles clauses on other methods.
    ''' </summary>
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartConversionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLine As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusCaptionLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusTextLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ListLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StepTwoPanel As System.Windows.Forms.Panel
    Friend WithEvents StepTwoLabel As System.Windows.Forms.Label
    Friend WithEvents StepOnePanel As System.Windows.Forms.Panel
    Friend WithEvents StepOneLabel As System.Windows.Forms.Label
    Friend WithEvents FileListView As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents PathColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionsListPanel As System.Windows.Forms.Panel
    Friend WithEvents ThumbnailWorker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' ProcessPanel is the busy overlay that EnterBusyMode shows and brings to the front and
    ''' ExitBusyMode hides.
    ''' </summary>
    Friend WithEvents ProcessPanel As System.Windows.Forms.Panel
End Class
End Namespace
