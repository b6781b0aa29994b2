Partial Class fMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents bFolder As System.Windows.Forms.Button
    Friend WithEvents tmrDouble As System.Windows.Forms.Timer
    Friend WithEvents bUp As System.Windows.Forms.Button
    Friend WithEvents tmrThumb As System.Windows.Forms.Timer
    Friend WithEvents ListForward As System.Windows.Forms.ListBox
    Friend WithEvents ListBack As System.Windows.Forms.ListBox
    Friend WithEvents BackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents bLoadThumb As System.Windows.Forms.Button
    Friend WithEvents ListItem As System.Windows.Forms.ListBox
    Friend WithEvents tmrLoadThumb As System.Windows.Forms.Timer
    Friend WithEvents pPro As System.Windows.Forms.ProgressBar
    Friend WithEvents BSelAll As System.Windows.Forms.Button
    Friend WithEvents bDeselect As System.Windows.Forms.Button
    Friend WithEvents listFold As System.Windows.Forms.ListBox
    Friend WithEvents ProText As System.Windows.Forms.Label
    Friend WithEvents TabPageSearch As System.Windows.Forms.TabPage
    Friend WithEvents MainImages As System.Windows.Forms.ImageList
    Friend WithEvents OPPanelRecent As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bLoadFavo As System.Windows.Forms.Button
    Friend WithEvents OPPanelFavo As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bLoadRecent As System.Windows.Forms.Button
    Friend WithEvents tmrStartup As System.Windows.Forms.Timer
    Friend WithEvents tabInfo As System.Windows.Forms.TabControl
    Friend WithEvents TabPageInfo As System.Windows.Forms.TabPage
    Friend WithEvents tabPageFolders As System.Windows.Forms.TabPage
    Friend WithEvents bPaste As System.Windows.Forms.Button
    Friend WithEvents bCopy As System.Windows.Forms.Button
    Friend WithEvents bCut As System.Windows.Forms.Button
    Friend WithEvents bPasteAfter As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents chkThumb As System.Windows.Forms.CheckBox
    Friend WithEvents chkMulty As System.Windows.Forms.CheckBox
    Friend WithEvents tmrFocus As System.Windows.Forms.Timer
    Friend WithEvents AddToFavoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAfterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NavigationPaneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationPaneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionPaneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowPaneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoldersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecentlyBrowsesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NavigateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoBackwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
