Partial Class taky
    Inherits System.Windows.Forms.Form

    Private WithEvents statusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents brandbtn As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents toolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Private WithEvents mItemScreenVertical As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mItemScreenSquare As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mItemScreenDefault As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Private WithEvents mItemSizeXX As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mItemSizeX As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents mItemSizeL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    Friend WithEvents uReset As System.Windows.Forms.Button
    Friend WithEvents g5 As System.Windows.Forms.Button
    Friend WithEvents g6 As System.Windows.Forms.Button
    Friend WithEvents g3 As System.Windows.Forms.Button
    Friend WithEvents g4 As System.Windows.Forms.Button
    Friend WithEvents g1 As System.Windows.Forms.Button
    Friend WithEvents g2 As System.Windows.Forms.Button
    Friend WithEvents s1 As System.Windows.Forms.Button
    Friend WithEvents uu0 As System.Windows.Forms.Button
    Friend WithEvents mm1 As System.Windows.Forms.Button
    Friend WithEvents mm2 As System.Windows.Forms.Button
    Friend WithEvents mm3 As System.Windows.Forms.Button
    Friend WithEvents mm4 As System.Windows.Forms.Button
    Friend WithEvents mm5 As System.Windows.Forms.Button
    Friend WithEvents mm6 As System.Windows.Forms.Button
    Friend WithEvents mm7 As System.Windows.Forms.Button
    Friend WithEvents mm8 As System.Windows.Forms.Button
    Friend WithEvents mm9 As System.Windows.Forms.Button
    Friend WithEvents mm10 As System.Windows.Forms.Button
    Friend WithEvents mm11 As System.Windows.Forms.Button
    Friend WithEvents mm12 As System.Windows.Forms.Button
    Friend WithEvents mm13 As System.Windows.Forms.Button
    Friend WithEvents mm14 As System.Windows.Forms.Button
    Friend WithEvents mm15 As System.Windows.Forms.Button
    Friend WithEvents mm16 As System.Windows.Forms.Button
    Friend WithEvents mm17 As System.Windows.Forms.Button
    Friend WithEvents mm18 As System.Windows.Forms.Button
    Friend WithEvents uu1 As System.Windows.Forms.Button
    Friend WithEvents uu2 As System.Windows.Forms.Button
    Friend WithEvents uu3 As System.Windows.Forms.Button
    Friend WithEvents uu4 As System.Windows.Forms.Button
    Friend WithEvents uu5 As System.Windows.Forms.Button
    Friend WithEvents uu6 As System.Windows.Forms.Button
    Friend WithEvents uu7 As System.Windows.Forms.Button
    Friend WithEvents uu8 As System.Windows.Forms.Button
    Friend WithEvents uu9 As System.Windows.Forms.Button

End Class
