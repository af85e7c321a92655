Partial Class frmLGChange
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnResetLayer As System.Windows.Forms.Button
    Friend WithEvents btnResetColor As System.Windows.Forms.Button
    Friend WithEvents btnResetMoji As System.Windows.Forms.Button
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkChangeLayerOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkChangeColorOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkChangeMojiOff As System.Windows.Forms.CheckBox
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBeforeGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtAfterGroup3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup0 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupF As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupE As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupD As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupC As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupB As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroupA As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup9 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup8 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup7 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup6 As System.Windows.Forms.TextBox
    Friend WithEvents txtAfterGroup5 As System.Windows.Forms.TextBox
End Class
