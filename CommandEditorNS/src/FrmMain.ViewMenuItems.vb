' Holds nine menu item fields for the main form, each declared WithEvents so that methods with a
' Handles clause on a field receive that item's events. Reassigning a field moves those handlers
' to the new item.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Fields"

    Private WithEvents smiUseThis_ColorForColumn As ToolStripMenuItem

    Private WithEvents smiSearchFor As ToolStripMenuItem

    Private WithEvents smiSearchForKField As ToolStripMenuItem

    Private WithEvents smiCustomizeCurrentView As ToolStripMenuItem

    Private WithEvents smiCustomizeCurrentViewTabPage As ToolStripMenuItem

    Private WithEvents smiCustomizeCurrentViewOnKField As ToolStripMenuItem

    Private WithEvents smiLoadCustomizeKFields As ToolStripMenuItem

    Private WithEvents smiSaveCustomizeKFields As ToolStripMenuItem

    Private WithEvents smiCustomizeKFields As ToolStripMenuItem

#End Region

End Class
