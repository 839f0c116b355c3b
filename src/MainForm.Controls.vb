' Declares the form's dialogs, menus, status bar, layout panels, list view, timer and background
' workers as fields only, creating no instances, so each field stays Nothing until other code
' assigns it.
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is Friend WithEvents, so code anywhere in the assembly can reach it, and Handles
    ''' clauses in this class follow the field: reassigning it detaches handlers from the old object
    ''' and attaches them to the new one.
    ''' </summary>
    Friend WithEvents FileOpenPicker As OpenFileDialog
    Friend WithEvents FolderPicker As FolderBrowserDialog
    Friend WithEvents ColorPicker As ColorDialog
    Friend WithEvents RefreshTimer As Timer
    Friend WithEvents ListContextMenu As ContextMenuStrip
    Friend WithEvents OpenMenuItem As ToolStripMenuItem
    Friend WithEvents SaveMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsMenuItem As ToolStripMenuItem
    Friend WithEvents TreeContextMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents PasteMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents RenameMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A BackgroundWorker runs its DoWork handler on a thread-pool thread, so these three workers'
    ''' DoWork code must not touch the controls declared here; updates belong in ProgressChanged or
    ''' RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolbarPanel As Panel
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents MenuBar As MenuStrip
    Friend WithEvents FileMenu As ToolStripMenuItem
    Friend WithEvents ExitMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents FileSeparator As ToolStripSeparator
    Friend WithEvents ReportMenuItem As ToolStripMenuItem
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ImportMenuItem As ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As ToolStripMenuItem
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents HelpTopicMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsSeparator As ToolStripSeparator
    Friend WithEvents ViewMenuItem As ToolStripMenuItem
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusMessageLabel As ToolStripStatusLabel
    Friend WithEvents StatusCountLabel As ToolStripStatusLabel
    Friend WithEvents StatusTimeLabel As ToolStripStatusLabel
    Friend WithEvents BrowseButton As Button
    Friend WithEvents ButtonLayout As TableLayoutPanel
    Friend WithEvents SidePanel As Panel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents DetailLabel As Label
    Friend WithEvents ItemList As ListView
    ''' <summary>
    ''' These headers appear in ItemList only after being added to its Columns collection, and only
    ''' while its View is Details.
    ''' </summary>
    Friend WithEvents NameColumn As ColumnHeader
    Friend WithEvents SizeColumn As ColumnHeader
    Friend WithEvents DateColumn As ColumnHeader
    Friend WithEvents ContentLayout As TableLayoutPanel
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents ThumbnailWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents PreviewPanel As Panel
    Friend WithEvents PreviewLabel As Label
    Friend WithEvents SetMainButton As Button
End Class
