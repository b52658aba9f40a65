Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu_Main As System.Windows.Forms.ToolStrip
    Friend WithEvents SepD As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Group_Field As System.Windows.Forms.Panel
    Friend WithEvents Group_Users As System.Windows.Forms.GroupBox
    Friend WithEvents Home As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuHomeTitle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepL As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Edit As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuEditTitle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepM As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents View As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuViewTitle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepN As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SepO As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents SepP As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdRedo As System.Windows.Forms.ToolStripButton
    'Edit Menu Group
    Friend WithEvents SepQ As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents SepR As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdRename As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDelete As System.Windows.Forms.ToolStripButton
    'Account Menu Group
    Friend WithEvents SepW As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdLogout As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdClose As System.Windows.Forms.ToolStripButton
    'File Menu
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepE As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLogout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    'Edit Menu
    Friend WithEvents mnuUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRedo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepG As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    'Group_Card
    Friend WithEvents Group_Card As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Cards As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Subjects As System.Windows.Forms.GroupBox
    Friend WithEvents Graphics As System.Windows.Forms.Timer
    Friend WithEvents Group_Loading As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Creation As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Creation_Image As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Creation_lblInformation As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_lblTitle As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_User As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Creation_User_cmdReset As System.Windows.Forms.Button
    Friend WithEvents Group_Creation_User_lblTitle As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_User_cmdCreate As System.Windows.Forms.Button
    Friend WithEvents Group_Creation_User_txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Group_Creation_User_lblUsername As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_User_txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Group_Creation_User_lblLastName As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_User_txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Group_Creation_User_lblName As System.Windows.Forms.Label
    Friend WithEvents Group_Creation_Subjects As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Creation_Subjects_txtNotes As System.Windows.Forms.RichTextBox
End Class
