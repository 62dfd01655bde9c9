' Declares thirteen ToolStripMenuItem fields on the form as WithEvents, so any method of this
' partial class can attach to their events with a Handles clause; the options demand declared
' variables, explicit types and checked conversions.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class FrmMain
    Inherits Form

#Region " Class Fields "
    ''' <summary>
    ''' Each field starts as Nothing, and its Handles methods are hooked up only when a menu item
    ''' object is assigned to the field.
    ''' </summary>
    Private WithEvents smiUseThisDepthForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisLaserDepthForAllFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisLaserDepthForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisUsePinForAllFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisUsePinForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisDisplayHitsForAllFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisDisplayHitsForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisShowDetailsForAllFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisShowDetailsForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisSampleHitsForAllFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisSampleHitsForAllMarkedFeatures As ToolStripMenuItem
    Private WithEvents smiUseThisSampleHitsForAllFeaturesOfThisType As ToolStripMenuItem
    Private WithEvents smiUseThisSpacerForAllFeatures As ToolStripMenuItem
#End Region

End Class
