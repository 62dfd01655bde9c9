Partial Class FrmMain
	Inherits System.Windows.Forms.Form
	
	WithEvents smiApplyChangesToAllMarkedDimensions As System.Windows.Forms.ToolStripMenuItem
	
	Private WithEvents smiUseThisUppTolForAllDimensionAxis As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents smiUseThisUppTolForAllDimensionAxisOfThisType As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents smiUseThisUppTolForAllSelectedDimensionAxis As System.Windows.Forms.ToolStripMenuItem
	
	Private WithEvents smiUseThisLowTolForAllDimensionAxis As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents smiUseThisLowTolForAllDimensionAxisOfThisType As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents smiUseThisLowTolForAllSelectedDimensionAxis As System.Windows.Forms.ToolStripMenuItem
	
	Private WithEvents smiWriteExplicitTraceCommandsForEachDimensionCommand As System.Windows.Forms.ToolStripMenuItem
	Private WithEvents smiWriteExplicitTraceCommandsForThisDimensionCommand As System.Windows.Forms.ToolStripMenuItem
	
    Private WithEvents smiUseThisKFieldValueForAllDimensionAxis As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents smiUseThisKFieldValueForAllDimensionAxisOfThisType As System.Windows.Forms.ToolStripMenuItem
	
	Private WithEvents smiUseThisKFieldValueForAllSelectedDimensionAxis As System.Windows.Forms.ToolStripMenuItem
	
End Class
