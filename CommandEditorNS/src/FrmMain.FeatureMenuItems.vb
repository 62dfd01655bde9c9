' Declares the main form's menu-item fields with WithEvents, so any method in this partial class
' with a Handles clause naming one of them receives that item's events; each field is Nothing
' until code assigns it a ToolStripMenuItem.
Partial Public Class FrmMain
  Inherits Form

  ''' <summary>
  ''' Assigning a new item to a WithEvents field moves its Handles-bound handlers from the old item
  ''' to the new one.
  ''' </summary>
  Private WithEvents smiUseThisSpacerForAllFeaturesOfThisType As ToolStripMenuItem
  Private WithEvents smiUseThisSpacerForAllMarkedFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisIndent1ForAllFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisIndent1ForAllFeaturesOfThisType As ToolStripMenuItem
  Private WithEvents smiUseThisIndent1ForAllMarkedFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisNomsModeForAllFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisNomsModeForAllFeaturesOfThisType As ToolStripMenuItem
  Private WithEvents smiUseThisNomsModeForAllMarkedFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisCOPNameForAllFeatures As ToolStripMenuItem
  Private WithEvents smiUseThisCOPNameForAllFeaturesOfThisType As ToolStripMenuItem
  Private WithEvents smiUseThisCOPNameForAllMarkedFeatures As ToolStripMenuItem

  Private WithEvents smiUseThis_VALUE_ForAllFeatures As ToolStripMenuItem

End Class
