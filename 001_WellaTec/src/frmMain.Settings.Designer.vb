Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvBank As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSetHDai As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ss1_lbl3 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineS2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineS1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
