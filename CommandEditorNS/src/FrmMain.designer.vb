<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.dgvDimensions = New System.Windows.Forms.DataGridView()
		Me.FeatureTypeTab = New System.Windows.Forms.TabControl()
		CType(Me.dgvDimensions, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dgvDimensions
		'
		Me.dgvDimensions.Dock = System.Windows.Forms.DockStyle.Top
		Me.dgvDimensions.Name = "dgvDimensions"
		Me.dgvDimensions.Size = New System.Drawing.Size(800, 300)
		'
		'FeatureTypeTab
		'
		Me.FeatureTypeTab.Dock = System.Windows.Forms.DockStyle.Fill
		Me.FeatureTypeTab.Name = "FeatureTypeTab"
		'
		'FrmMain
		'
		Me.ClientSize = New System.Drawing.Size(800, 600)
		Me.Controls.Add(Me.FeatureTypeTab)
		Me.Controls.Add(Me.dgvDimensions)
		Me.Name = "FrmMain"
		Me.Text = "Command Editor"
		CType(Me.dgvDimensions, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
	
End Class
