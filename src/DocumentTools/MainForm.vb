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
    ''' Upper bounds of 0,0 make a 1-by-1 array holding one Nothing slot, not an empty array, so
    ''' GetLength(0) starts at 1.
    ''' </summary>
    Dim _findReplacePairs(,) As String = New String(0, 0) {}
    Dim _outputFolder As String
    Dim _fileCount As Integer
    Dim _processedCount As Integer
    Dim _errorCount As Integer
    Public _dragOrigin As New Point
    Dim _statusText As String
    Dim _isBusy As Boolean = False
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

    ''' <summary>
    ''' InitializeComponent creates every control and dialog declared below, so nothing may touch
    ''' them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the files picked in the last dialog into the list. _selectedFiles must be assigned
    ''' before this runs, because Length is read without a Nothing check. It is cleared after
    ''' loading, so each selection is loaded only once.
    ''' </summary>
    Sub ResetFileListView()
        PreviewLabel.Text = StringTable.GetString70
        ' Lets the preview label repaint before the list load holds up the UI thread.
        Application.DoEvents()
        ' Repainting is suspended while many items are added, then resumed by EndUpdate below.
        FileListView.BeginUpdate()
        If _selectedFiles.Length > 0 Then
            LoadSelectedFiles()
            _selectedFiles = Nothing
        End If
        FileListView.EndUpdate()
    End Sub

    Private Sub OnAddFilesClick(sender As Object, e As EventArgs)
        Try
            InputFileDialog.Multiselect = True
            InputFileDialog.Filter = StringTable.GetString71
            ' Clears the earlier selection so that a cancelled dialog leaves FileNames empty
            ' rather than holding the previous files.
            InputFileDialog.FileName = Nothing
            ' The dialog result is not checked. On cancel, FileNames comes back as an empty array
            ' and the Length test below ends the handler.
            InputFileDialog.ShowDialog()
            _selectedFiles = InputFileDialog.FileNames
            If _selectedFiles.Length = 0 Then Exit Sub

            ' The progress bar gets one step per selected file. For example, 12 files give a
            ' Maximum of 12.
            _progressBar.Maximum = _selectedFiles.Length
            ' Busy mode is entered before the list reload and left after it.
            EnterBusyMode()
            ResetFileListView()
            ExitBusyMode()
        Catch ex As Exception

            ' Any failure while picking or loading files is shown in the error label instead of
            ' being thrown out of the click handler.
            ErrorLabel.Text = ex.Message
        End Try
    End Sub
    Dim _isLoaded As Boolean = False
    Dim _selectedFiles() As String
    Dim _modeIndex As Integer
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
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents InputFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _folderBrowseDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _colorPickDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents _pollTimer As System.Windows.Forms.Timer
    Friend WithEvents _replaceContextMenu As System.Windows.Forms.ContextMenuStrip

    Friend WithEvents _replacePmMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceTcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceMlbMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _findMenuPmItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMenuTcItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMenuAdItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMenuAlItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMenuMlbItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMenuAcItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _backgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _myBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _mainTableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _mainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents _fileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _exitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _startFindReplaceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsMenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsMenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _activateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsMenuSeparatorNine As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolsMenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents _statusLabelOne As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabelTwo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _processButton As System.Windows.Forms.Button
    Friend WithEvents _optionsTableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _optionsPanelTwo As System.Windows.Forms.Panel
    Friend WithEvents _optionsLabelOne As System.Windows.Forms.Label
    Friend WithEvents _filesPanel As System.Windows.Forms.Panel
    Friend WithEvents _optionsLabelTwo As System.Windows.Forms.Label
    Friend WithEvents FileListView As System.Windows.Forms.ListView
    Friend WithEvents _fileColumnFour As System.Windows.Forms.ColumnHeader
    Friend WithEvents _fileColumnSix As System.Windows.Forms.ColumnHeader
    Friend WithEvents _fileColumnSeven As System.Windows.Forms.ColumnHeader
    Friend WithEvents _processOptionsTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _optionsPanelOne As System.Windows.Forms.Panel
    Friend WithEvents _progressWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _processPanel As System.Windows.Forms.Panel
    Friend WithEvents _processStatusLabel As System.Windows.Forms.Label
    Friend WithEvents _stopButton As System.Windows.Forms.Button
    Friend WithEvents _progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents _optionsListBox As System.Windows.Forms.ListBox
    Friend WithEvents _menuToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _addFilesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _addFolderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _removeSelectedButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _clearFileListButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _separator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _openTargetButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _separator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _settingsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _separator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _selectCommandSplitButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents _acceptRejectTrackMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _removeObjectsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _changePageSetupMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _splitPagesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _convertButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents _separator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _optionButton As System.Windows.Forms.Button
    Friend WithEvents _removeHeaderFooterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _mergeAllFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _filesLabel As System.Windows.Forms.Label
    Friend WithEvents _optionsPanel As System.Windows.Forms.Panel
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
End Class
End Namespace
