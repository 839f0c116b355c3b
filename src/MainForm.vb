' Declares the state and control references of a Windows Forms window. Private fields hold find
' and replace text, a compiled Regex with its current Match, file and folder paths, counters,
' timing values and pause or stop flags, while Public Boolean fields expose search options to any
' code holding the form. WithEvents fields hold menus, dialogs, a timer, a file list view, a
' status strip, option controls and three background workers. The DesignerGenerated attribute
' marks this as a designer-maintained form, so the Visual Studio designer can rewrite members it
' manages.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Dim _matchIndex As Integer
    ''' <summary>
    ''' One As clause in a comma list gives every name that type, so both fields here are String.
    ''' </summary>
    Dim _findText, _replaceText As String
    ''' <summary>
    ''' A Match is a read-only snapshot of one hit, so this field keeps the old result until it is
    ''' reassigned, for example from NextMatch.
    ''' </summary>
    Dim _currentMatch As System.Text.RegularExpressions.Match
    Dim _lastMatchText As String
    ''' <summary>
    ''' A constructed Regex cannot have its options changed, so a different pattern or case setting
    ''' needs a new instance.
    ''' </summary>
    Dim _searchRegex As System.Text.RegularExpressions.Regex
    Dim _currentFilePath As String
    Dim _isBusy As Boolean
    Dim _outputFolder As String
    ''' <summary>
    ''' The (,) form declares a two-dimensional array indexed as (row, column), which stays Nothing
    ''' until ReDim or an array literal gives it bounds.
    ''' </summary>
    Dim _replacementTable(,) As String
    Dim _lastSelectedText As String
    Dim _pageStart As Integer
    Dim _pageEnd As Integer
    Dim _totalPages As Integer
    ''' <summary>
    ''' Dim at class level means Private, so these Public fields are the only ones here that code
    ''' outside the form can read or write.
    ''' </summary>
    Public DragStartPoint As Point
    Dim _tempText As String
    Dim _isDirty As Boolean
    ''' <summary>
    ''' These option flags start as False until something sets them.
    ''' </summary>
    Public ReplaceAll As Boolean
    Public MatchCase As Boolean
    Public WholeWordsOnly As Boolean
    Public UseWildcards As Boolean
    Public IncludeSubfolders As Boolean
    Dim _processedCount As Integer
    Dim _fileCount As Integer
    ''' <summary>
    ''' Date fields start at Date.MinValue rather than an empty marker, so code cannot tell an unset
    ''' time from a real one by checking for Nothing.
    ''' </summary>
    Dim _startTime, _endTime As Date
    ''' <summary>
    ''' A TimeSpan field starts at zero.
    ''' </summary>
    Dim _elapsed As TimeSpan
    Dim _statusMessage As String
    Dim _currentJob As w
    Dim _isPaused, _isStopping As Boolean
    ''' <summary>
    ''' This array stays Nothing until it is assigned, so reading Length before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim _selectedFiles() As String
    Dim _fileIndex As Integer
    Dim _sourceFile As String
    Dim _targetFile As String
    Dim _currentItem As ListViewItem
    Dim _lastResult As Object
    Dim _tempFolder As String
    Dim _retryCount As Integer
    Dim _maxRetries As Integer
    Dim _outputPrefix As String
    Dim _pageCounter As Integer
    Dim _headerText As String
    Dim _footerText As String
    Dim _pageSizeName As String
    Dim _sectionName As String
    Dim _userName As String
    Dim _progressValue As Integer
    Dim _optionsStore As j
    Dim _logText As String

    ''' <summary>
    ''' Disposing this container also disposes every component that was added to it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this field, and reassigning the field moves those
    ''' handlers to the new object.
    ''' </summary>
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _colorDialog As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents _timer As System.Windows.Forms.Timer
    Friend WithEvents _replaceContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _replacePmMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceTcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceMlbMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _findPmMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findTcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAlMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMlbMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAcMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each of the three BackgroundWorker fields runs one DoWork at a time, and RunWorkerAsync on a
    ''' busy worker throws InvalidOperationException. DoWork runs off the UI thread, so control
    ''' updates must go through ReportProgress or RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents _backgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents _mainTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _mainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents _fileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _startFindReplaceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsSubMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolsSubMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _activateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _activateSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _toolsSubMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents _statusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _processButton As System.Windows.Forms.Button
    Friend WithEvents _tableLayout3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _firstLabel As System.Windows.Forms.Label
    Friend WithEvents _filesPanel As System.Windows.Forms.Panel
    Friend WithEvents _secondLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The three column headers below, not the item text alone, set how many sub-item columns this
    ''' list view shows in Details view.
    ''' </summary>
    Friend WithEvents _fileListView As System.Windows.Forms.ListView
    Friend WithEvents _columnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _columnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _columnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _processOptionTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _optionsPanel As System.Windows.Forms.Panel
    Friend WithEvents _progressWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _processPanel As System.Windows.Forms.Panel
    Friend WithEvents _processStatusLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons that share a parent container and have AutoCheck on clear each other, so
    ''' grouping depends on which GroupBox each one sits in.
    ''' </summary>
    Friend WithEvents GetRadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents GetCompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetAuthorBox As System.Windows.Forms.GroupBox
    Friend WithEvents SetRadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents SetAuthorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTitleBox As System.Windows.Forms.GroupBox
    Friend WithEvents GetRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GetTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetCommentBox As System.Windows.Forms.GroupBox
    Friend WithEvents GetRadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents SetRadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents GetCommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetApplyButton As System.Windows.Forms.Button
    Friend WithEvents SetBackButton As System.Windows.Forms.Button

End Class
