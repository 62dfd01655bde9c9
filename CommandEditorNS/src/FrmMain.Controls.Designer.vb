Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents dgvDimensions As System.Windows.Forms.DataGridView
    Friend WithEvents FeatureTypeTab As System.Windows.Forms.TabControl
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Sp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
