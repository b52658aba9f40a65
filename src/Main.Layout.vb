Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Menu_Main = New System.Windows.Forms.ToolStrip()
        Me.SepD = New System.Windows.Forms.ToolStripSeparator()
        Me.Home = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mnuHomeTitle = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepL = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepE = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLogout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Edit = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mnuEditTitle = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepM = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRedo = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepG = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.View = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mnuViewTitle = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepN = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLargerImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepO = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdNew = New System.Windows.Forms.ToolStripButton()
        Me.cmdOpen = New System.Windows.Forms.ToolStripButton()
        Me.cmdSave = New System.Windows.Forms.ToolStripButton()
        Me.SepP = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdUndo = New System.Windows.Forms.ToolStripButton()
        Me.cmdRedo = New System.Windows.Forms.ToolStripButton()
        Me.SepQ = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdCopy = New System.Windows.Forms.ToolStripButton()
        Me.cmdCut = New System.Windows.Forms.ToolStripButton()
        Me.cmdPaste = New System.Windows.Forms.ToolStripButton()
        Me.SepR = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdRename = New System.Windows.Forms.ToolStripButton()
        Me.cmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.SepW = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdLogout = New System.Windows.Forms.ToolStripButton()
        Me.cmdClose = New System.Windows.Forms.ToolStripButton()
        Me.Group_Field = New System.Windows.Forms.Panel()
        Me.txtLoadZone = New System.Windows.Forms.RichTextBox()
        Me.Group_Cards = New System.Windows.Forms.GroupBox()
        Me.Group_Cards_Caption = New System.Windows.Forms.GroupBox()
        Me.Group_Cards_Caption_cmdOpen = New System.Windows.Forms.Button()
        Me.Group_Cards_Caption_cmdClose = New System.Windows.Forms.Button()
        Me.Group_Cards_Caption_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Cards_Caption_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Cards_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Cards_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Cards_Library = New System.Windows.Forms.ListBox()
        Me.Context_Cards = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Context_Cards_Title = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepV = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuNewCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpenCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepAA = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_Cards_Rename = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_Cards_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Cards_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Subjects = New System.Windows.Forms.GroupBox()
        Me.Group_Subjects_Caption = New System.Windows.Forms.GroupBox()
        Me.Group_Subjects_Caption_cmdOpen = New System.Windows.Forms.Button()
        Me.Group_Subjects_Caption_cmdClose = New System.Windows.Forms.Button()
        Me.Group_Subjects_Caption_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Subjects_Caption_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Subjects_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Subjects_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Subjects_Library = New System.Windows.Forms.ListBox()
        Me.Context_Subject = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Context_Subject_Title = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepI = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_Subject_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.Context_Subject_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepK = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_Subject_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Context_Subject_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_Subject_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Subjects_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Creation = New System.Windows.Forms.GroupBox()
        Me.Group_Creation_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Creation_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Creation_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Creation_Subjects = New System.Windows.Forms.GroupBox()
        Me.Group_Creation_Subjects_txtNotes = New System.Windows.Forms.RichTextBox()
        Me.Group_Creation_Subjects_cmdReset = New System.Windows.Forms.Button()
        Me.Group_Creation_Subjects_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Creation_Subjects_cmdCreate = New System.Windows.Forms.Button()
        Me.Group_Creation_Subjects_lblNotes = New System.Windows.Forms.Label()
        Me.Group_Creation_Subjects_txtName = New System.Windows.Forms.TextBox()
        Me.Group_Creation_Subjects_lblName = New System.Windows.Forms.Label()
        Me.Group_Creation_User = New System.Windows.Forms.GroupBox()
        Me.Group_Creation_User_cmdReset = New System.Windows.Forms.Button()
        Me.Group_Creation_User_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Creation_User_cmdCreate = New System.Windows.Forms.Button()
        Me.Group_Creation_User_txtUsername = New System.Windows.Forms.TextBox()
        Me.Group_Creation_User_lblUsername = New System.Windows.Forms.Label()
        Me.Group_Creation_User_txtLastName = New System.Windows.Forms.TextBox()
        Me.Group_Creation_User_lblLastName = New System.Windows.Forms.Label()
        Me.Group_Creation_User_txtFirstName = New System.Windows.Forms.TextBox()
        Me.Group_Creation_User_lblName = New System.Windows.Forms.Label()
        Me.Group_Creation_Cards = New System.Windows.Forms.GroupBox()
        Me.Group_Creation_Cards_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Creation_Cards_cmdReset = New System.Windows.Forms.Button()
        Me.Group_Creation_Cards_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Creation_Cards_cmdCreate = New System.Windows.Forms.Button()
        Me.Group_Creation_Cards_txtName = New System.Windows.Forms.TextBox()
        Me.Group_Creation_Cards_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Loading = New System.Windows.Forms.GroupBox()
        Me.Group_Loading_Picture = New System.Windows.Forms.PictureBox()
        Me.Group_Loading_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Loading_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Loading_Progress = New System.Windows.Forms.ProgressBar()
        Me.Group_Loading_lblLoading = New System.Windows.Forms.Label()
        Me.Group_Loading_Information = New System.Windows.Forms.GroupBox()
        Me.Group_Loading_Information_lblInfo = New System.Windows.Forms.Label()
        Me.Group_Loading_Information_cmdBugs = New System.Windows.Forms.LinkLabel()
        Me.Group_Loading_Information_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Loading_Information_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Users = New System.Windows.Forms.GroupBox()
        Me.Group_Users_Caption = New System.Windows.Forms.GroupBox()
        Me.Group_Users_Caption_cmdClose = New System.Windows.Forms.Button()
        Me.Group_Users_Caption_cmdOpen = New System.Windows.Forms.Button()
        Me.Group_Users_Caption_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Users_Caption_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Users_Image = New System.Windows.Forms.PictureBox()
        Me.Group_Users_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Users_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Users_Library = New System.Windows.Forms.ListBox()
        Me.Context_User = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Context_User_Title = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepH = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_User_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.Context_User_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepJ = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_User_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Context_User_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Context_User_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Card = New System.Windows.Forms.GroupBox()
        Me.Group_Card_cmdView = New System.Windows.Forms.Button()
        Me.Group_Card_View = New System.Windows.Forms.Panel()
        Me.Group_Card_View_picImage = New System.Windows.Forms.PictureBox()
        Me.Context_Image_Style = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Context_Image_Style_Title = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCenter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStretch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Card_View_lblContent = New System.Windows.Forms.Label()
        Me.Group_Card_View_lblInformation = New System.Windows.Forms.Label()
        Me.Group_Card_View_lblTitle = New System.Windows.Forms.Label()
        Me.Group_Card_cmdEdit = New System.Windows.Forms.Button()
        Me.Group_Card_Edit = New System.Windows.Forms.Panel()
        Me.Group_Card_Edit_txtContent = New System.Windows.Forms.RichTextBox()
        Me.Group_Card_Edit_txtInformation = New System.Windows.Forms.RichTextBox()
        Me.Group_Card_Edit_txtTitle = New System.Windows.Forms.TextBox()
        Me.Group_Card_Edit_pnlImage = New System.Windows.Forms.Panel()
        Me.Group_Card_Edit_Picture = New System.Windows.Forms.PictureBox()
        Me.Group_Card_Edit_cmdReset = New System.Windows.Forms.Button()
        Me.Group_Card_Edit_cmdBrowse = New System.Windows.Forms.Button()
        Me.Graphics = New System.Windows.Forms.Timer(Me.components)
        Me.Loading = New System.Windows.Forms.Timer(Me.components)
        Me.ImageFinder = New System.Windows.Forms.OpenFileDialog()
        Me.Thumb = New System.Windows.Forms.Panel()
        Me.Watcher = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Menu_Main.SuspendLayout()
        Me.Group_Field.SuspendLayout()
        Me.Group_Cards.SuspendLayout()
        Me.Group_Cards_Caption.SuspendLayout()
        Me.Context_Cards.SuspendLayout()
        CType(Me.Group_Cards_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Subjects.SuspendLayout()
        Me.Group_Subjects_Caption.SuspendLayout()
        Me.Context_Subject.SuspendLayout()
        CType(Me.Group_Subjects_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Creation.SuspendLayout()
        CType(Me.Group_Creation_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Creation_Subjects.SuspendLayout()
        Me.Group_Creation_User.SuspendLayout()
        Me.Group_Creation_Cards.SuspendLayout()
        CType(Me.Group_Creation_Cards_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Loading.SuspendLayout()
        CType(Me.Group_Loading_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Loading_Information.SuspendLayout()
        CType(Me.Group_Loading_Information_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Users.SuspendLayout()
        Me.Group_Users_Caption.SuspendLayout()
        CType(Me.Group_Users_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context_User.SuspendLayout()
        Me.Group_Card.SuspendLayout()
        Me.Group_Card_View.SuspendLayout()
        CType(Me.Group_Card_View_picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context_Image_Style.SuspendLayout()
        Me.Group_Card_Edit.SuspendLayout()
        Me.Group_Card_Edit_pnlImage.SuspendLayout()
        CType(Me.Group_Card_Edit_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.BackColor = System.Drawing.Color.Transparent
        Me.Menu_Main.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SepD, Me.Home, Me.Edit, Me.View, Me.SepO, Me.cmdNew, Me.cmdOpen, Me.cmdSave, Me.SepP, Me.cmdUndo, Me.cmdRedo, Me.SepQ, Me.cmdCopy, Me.cmdCut, Me.cmdPaste, Me.SepR, Me.cmdRename, Me.cmdDelete, Me.SepW, Me.cmdLogout, Me.cmdClose})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Size = New System.Drawing.Size(500, 25)
        Me.Menu_Main.TabIndex = 0
        Me.Menu_Main.Text = "ToolStrip1"
        '
        'SepD
        '
        Me.SepD.Name = "SepD"
        Me.SepD.Size = New System.Drawing.Size(6, 25)
        '
        'Home
        '
        Me.Home.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHomeTitle, Me.SepL, Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.SepE, Me.mnuLogout, Me.mnuExit})
        Me.Home.Image = My.Resources.Resources.Home
        Me.Home.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Home.Name = "Home"
        Me.Home.Size = New System.Drawing.Size(69, 22)
        Me.Home.Text = "Home"
        '
        'mnuHomeTitle
        '
        Me.mnuHomeTitle.Image = My.Resources.Resources.Down
        Me.mnuHomeTitle.Name = "mnuHomeTitle"
        Me.mnuHomeTitle.Size = New System.Drawing.Size(162, 22)
        Me.mnuHomeTitle.Text = "SelneRio"
        '
        'SepL
        '
        Me.SepL.Name = "SepL"
        Me.SepL.Size = New System.Drawing.Size(159, 6)
        '
        'mnuNew
        '
        Me.mnuNew.Image = My.Resources.Resources._New
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(162, 22)
        Me.mnuNew.Text = "Create New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = My.Resources.Resources.Open
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(162, 22)
        Me.mnuOpen.Text = "Open Existing"
        '
        'mnuSave
        '
        Me.mnuSave.Image = My.Resources.Resources.Save
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(162, 22)
        Me.mnuSave.Text = "Save Current"
        '
        'SepE
        '
        Me.SepE.Name = "SepE"
        Me.SepE.Size = New System.Drawing.Size(159, 6)
        '
        'mnuLogout
        '
        Me.mnuLogout.Image = My.Resources.Resources.Lock
        Me.mnuLogout.Name = "mnuLogout"
        Me.mnuLogout.Size = New System.Drawing.Size(162, 22)
        Me.mnuLogout.Text = "Log Out"
        '
        'mnuExit
        '
        Me.mnuExit.Image = My.Resources.Resources.Cancel
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(162, 22)
        Me.mnuExit.Text = "Exit Application"
        '
        'Edit
        '
        Me.Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditTitle, Me.SepM, Me.mnuUndo, Me.mnuRedo, Me.SepG, Me.mnuCopy, Me.mnuCut, Me.mnuPaste})
        Me.Edit.Image = My.Resources.Resources.Edit
        Me.Edit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Edit.Name = "Edit"
        Me.Edit.Size = New System.Drawing.Size(56, 22)
        Me.Edit.Text = "Edit"
        '
        'mnuEditTitle
        '
        Me.mnuEditTitle.Image = My.Resources.Resources.Down
        Me.mnuEditTitle.Name = "mnuEditTitle"
        Me.mnuEditTitle.Size = New System.Drawing.Size(162, 22)
        Me.mnuEditTitle.Text = "SelneRio"
        '
        'SepM
        '
        Me.SepM.Name = "SepM"
        Me.SepM.Size = New System.Drawing.Size(159, 6)
        '
        'mnuUndo
        '
        Me.mnuUndo.Image = My.Resources.Resources.Undo
        Me.mnuUndo.Name = "mnuUndo"
        Me.mnuUndo.Size = New System.Drawing.Size(162, 22)
        Me.mnuUndo.Text = "Undo Action"
        '
        'mnuRedo
        '
        Me.mnuRedo.Image = My.Resources.Resources.Redo
        Me.mnuRedo.Name = "mnuRedo"
        Me.mnuRedo.Size = New System.Drawing.Size(162, 22)
        Me.mnuRedo.Text = "Redo Action"
        '
        'SepG
        '
        Me.SepG.Name = "SepG"
        Me.SepG.Size = New System.Drawing.Size(159, 6)
        '
        'mnuCopy
        '
        Me.mnuCopy.Image = My.Resources.Resources.Copy
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.Size = New System.Drawing.Size(162, 22)
        Me.mnuCopy.Text = "Copy Selected"
        '
        'mnuCut
        '
        Me.mnuCut.Image = My.Resources.Resources.Cut
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.Size = New System.Drawing.Size(162, 22)
        Me.mnuCut.Text = "Cut Selected"
        '
        'mnuPaste
        '
        Me.mnuPaste.Image = My.Resources.Resources.Paste
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.Size = New System.Drawing.Size(162, 22)
        Me.mnuPaste.Text = "Paste Clipboard"
        '
        'View
        '
        Me.View.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewTitle, Me.SepN, Me.mnuLargerImage, Me.ToolStripSeparator5, Me.mnuPreview, Me.mnuEdit})
        Me.View.Image = My.Resources.Resources.View
        Me.View.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.View.Name = "View"
        Me.View.Size = New System.Drawing.Size(61, 22)
        Me.View.Text = "View"
        '
        'mnuViewTitle
        '
        Me.mnuViewTitle.Image = My.Resources.Resources.Down
        Me.mnuViewTitle.Name = "mnuViewTitle"
        Me.mnuViewTitle.Size = New System.Drawing.Size(162, 22)
        Me.mnuViewTitle.Text = "SelneRio"
        '
        'SepN
        '
        Me.SepN.Name = "SepN"
        Me.SepN.Size = New System.Drawing.Size(159, 6)
        '
        'mnuLargerImage
        '
        Me.mnuLargerImage.Image = My.Resources.Resources.Zoom
        Me.mnuLargerImage.Name = "mnuLargerImage"
        Me.mnuLargerImage.Size = New System.Drawing.Size(162, 22)
        Me.mnuLargerImage.Text = "Larger Image"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(159, 6)
        '
        'mnuPreview
        '
        Me.mnuPreview.Image = My.Resources.Resources.View
        Me.mnuPreview.Name = "mnuPreview"
        Me.mnuPreview.Size = New System.Drawing.Size(162, 22)
        Me.mnuPreview.Text = "Preview Card"
        '
        'mnuEdit
        '
        Me.mnuEdit.Image = My.Resources.Resources.Edit
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(162, 22)
        Me.mnuEdit.Text = "Edit Card"
        '
        'SepO
        '
        Me.SepO.Name = "SepO"
        Me.SepO.Size = New System.Drawing.Size(6, 25)
        '
        'cmdNew
        '
        Me.cmdNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdNew.Image = My.Resources.Resources._New
        Me.cmdNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(23, 22)
        Me.cmdNew.Text = "Create New"
        '
        'cmdOpen
        '
        Me.cmdOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdOpen.Image = My.Resources.Resources.Open
        Me.cmdOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(23, 22)
        Me.cmdOpen.Text = "Open Existing"
        '
        'cmdSave
        '
        Me.cmdSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSave.Image = My.Resources.Resources.Save
        Me.cmdSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(23, 22)
        Me.cmdSave.Text = "Save Current"
        '
        'SepP
        '
        Me.SepP.Name = "SepP"
        Me.SepP.Size = New System.Drawing.Size(6, 25)
        '
        'cmdUndo
        '
        Me.cmdUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdUndo.Image = My.Resources.Resources.Undo
        Me.cmdUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdUndo.Name = "cmdUndo"
        Me.cmdUndo.Size = New System.Drawing.Size(23, 22)
        Me.cmdUndo.Text = "Undo Action"
        '
        'cmdRedo
        '
        Me.cmdRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRedo.Image = My.Resources.Resources.Redo
        Me.cmdRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdRedo.Name = "cmdRedo"
        Me.cmdRedo.Size = New System.Drawing.Size(23, 22)
        Me.cmdRedo.Text = "Redo Action"
        '
        'SepQ
        '
        Me.SepQ.Name = "SepQ"
        Me.SepQ.Size = New System.Drawing.Size(6, 25)
        '
        'cmdCopy
        '
        Me.cmdCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCopy.Image = My.Resources.Resources.Copy
        Me.cmdCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(23, 22)
        Me.cmdCopy.Text = "Copy Selected"
        '
        'cmdCut
        '
        Me.cmdCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCut.Image = My.Resources.Resources.Cut
        Me.cmdCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCut.Name = "cmdCut"
        Me.cmdCut.Size = New System.Drawing.Size(23, 22)
        Me.cmdCut.Text = "Cut Selected"
        '
        'cmdPaste
        '
        Me.cmdPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdPaste.Image = My.Resources.Resources.Paste
        Me.cmdPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPaste.Name = "cmdPaste"
        Me.cmdPaste.Size = New System.Drawing.Size(23, 22)
        Me.cmdPaste.Text = "Paste Clipboard"
        '
        'SepR
        '
        Me.SepR.Name = "SepR"
        Me.SepR.Size = New System.Drawing.Size(6, 25)
        '
        'cmdRename
        '
        Me.cmdRename.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRename.Image = My.Resources.Resources.Rename
        Me.cmdRename.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdRename.Name = "cmdRename"
        Me.cmdRename.Size = New System.Drawing.Size(23, 22)
        Me.cmdRename.Text = "Rename Item"
        '
        'cmdDelete
        '
        Me.cmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDelete.Image = My.Resources.Resources.Delete
        Me.cmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(23, 22)
        Me.cmdDelete.Text = "Delete Item"
        '
        'SepW
        '
        Me.SepW.Name = "SepW"
        Me.SepW.Size = New System.Drawing.Size(6, 25)
        '
        'cmdLogout
        '
        Me.cmdLogout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdLogout.Image = My.Resources.Resources.Lock
        Me.cmdLogout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdLogout.Name = "cmdLogout"
        Me.cmdLogout.Size = New System.Drawing.Size(23, 22)
        Me.cmdLogout.Text = "Logout"
        '
        'cmdClose
        '
        Me.cmdClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdClose.Image = My.Resources.Resources.Cancel
        Me.cmdClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(23, 22)
        Me.cmdClose.Text = "Close"
        '
        'Group_Field
        '
        Me.Group_Field.BackColor = System.Drawing.Color.Transparent
        Me.Group_Field.Controls.Add(Me.txtLoadZone)
        Me.Group_Field.Controls.Add(Me.Group_Cards)
        Me.Group_Field.Controls.Add(Me.Group_Subjects)
        Me.Group_Field.Controls.Add(Me.Group_Creation)
        Me.Group_Field.Controls.Add(Me.Group_Loading)
        Me.Group_Field.Controls.Add(Me.Group_Users)
        Me.Group_Field.Controls.Add(Me.Group_Card)
        Me.Group_Field.Location = New System.Drawing.Point(12, 37)
        Me.Group_Field.Name = "Group_Field"
        Me.Group_Field.Size = New System.Drawing.Size(476, 299)
        Me.Group_Field.TabIndex = 1
        '
        'txtLoadZone
        '
        Me.txtLoadZone.Location = New System.Drawing.Point(1000, 1000)
        Me.txtLoadZone.Name = "txtLoadZone"
        Me.txtLoadZone.Size = New System.Drawing.Size(100, 96)
        Me.txtLoadZone.TabIndex = 8
        Me.txtLoadZone.Text = ""
        Me.txtLoadZone.Visible = False
        '
        'Group_Cards
        '
        Me.Group_Cards.BackColor = System.Drawing.Color.White
        Me.Group_Cards.Controls.Add(Me.Group_Cards_Caption)
        Me.Group_Cards.Controls.Add(Me.Group_Cards_lblInformation)
        Me.Group_Cards.Controls.Add(Me.Group_Cards_lblTitle)
        Me.Group_Cards.Controls.Add(Me.Group_Cards_Library)
        Me.Group_Cards.Controls.Add(Me.Group_Cards_Image)
        Me.Group_Cards.Location = New System.Drawing.Point(0, 0)
        Me.Group_Cards.Name = "Group_Cards"
        Me.Group_Cards.Size = New System.Drawing.Size(476, 299)
        Me.Group_Cards.TabIndex = 2
        Me.Group_Cards.TabStop = False
        Me.Group_Cards.Text = "Select a Card"
        '
        'Group_Cards_Caption
        '
        Me.Group_Cards_Caption.Controls.Add(Me.Group_Cards_Caption_cmdOpen)
        Me.Group_Cards_Caption.Controls.Add(Me.Group_Cards_Caption_cmdClose)
        Me.Group_Cards_Caption.Controls.Add(Me.Group_Cards_Caption_lblTitle)
        Me.Group_Cards_Caption.Controls.Add(Me.Group_Cards_Caption_lblInformation)
        Me.Group_Cards_Caption.Location = New System.Drawing.Point(21, 215)
        Me.Group_Cards_Caption.Name = "Group_Cards_Caption"
        Me.Group_Cards_Caption.Size = New System.Drawing.Size(286, 76)
        Me.Group_Cards_Caption.TabIndex = 12
        Me.Group_Cards_Caption.TabStop = False
        Me.Group_Cards_Caption.Visible = False
        '
        'Group_Cards_Caption_cmdOpen
        '
        Me.Group_Cards_Caption_cmdOpen.Image = My.Resources.Resources.Open
        Me.Group_Cards_Caption_cmdOpen.Location = New System.Drawing.Point(215, 13)
        Me.Group_Cards_Caption_cmdOpen.Name = "Group_Cards_Caption_cmdOpen"
        Me.Group_Cards_Caption_cmdOpen.Size = New System.Drawing.Size(30, 30)
        Me.Group_Cards_Caption_cmdOpen.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.Group_Cards_Caption_cmdOpen, "Open Card")
        Me.Group_Cards_Caption_cmdOpen.UseVisualStyleBackColor = True
        '
        'Group_Cards_Caption_cmdClose
        '
        Me.Group_Cards_Caption_cmdClose.Image = My.Resources.Resources.Cancel
        Me.Group_Cards_Caption_cmdClose.Location = New System.Drawing.Point(251, 13)
        Me.Group_Cards_Caption_cmdClose.Name = "Group_Cards_Caption_cmdClose"
        Me.Group_Cards_Caption_cmdClose.Size = New System.Drawing.Size(30, 30)
        Me.Group_Cards_Caption_cmdClose.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.Group_Cards_Caption_cmdClose, "Close Caption")
        Me.Group_Cards_Caption_cmdClose.UseVisualStyleBackColor = True
        '
        'Group_Cards_Caption_lblTitle
        '
        Me.Group_Cards_Caption_lblTitle.AutoSize = True
        Me.Group_Cards_Caption_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Cards_Caption_lblTitle.Location = New System.Drawing.Point(10, 21)
        Me.Group_Cards_Caption_lblTitle.Name = "Group_Cards_Caption_lblTitle"
        Me.Group_Cards_Caption_lblTitle.Size = New System.Drawing.Size(0, 13)
        Me.Group_Cards_Caption_lblTitle.TabIndex = 2
        '
        'Group_Cards_Caption_lblInformation
        '
        Me.Group_Cards_Caption_lblInformation.Location = New System.Drawing.Point(9, 51)
        Me.Group_Cards_Caption_lblInformation.Name = "Group_Cards_Caption_lblInformation"
        Me.Group_Cards_Caption_lblInformation.Size = New System.Drawing.Size(271, 18)
        Me.Group_Cards_Caption_lblInformation.TabIndex = 1
        Me.Group_Cards_Caption_lblInformation.Text = "None"
        '
        'Group_Cards_lblInformation
        '
        Me.Group_Cards_lblInformation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Cards_lblInformation.Location = New System.Drawing.Point(316, 46)
        Me.Group_Cards_lblInformation.Name = "Group_Cards_lblInformation"
        Me.Group_Cards_lblInformation.Size = New System.Drawing.Size(149, 110)
        Me.Group_Cards_lblInformation.TabIndex = 10
        Me.Group_Cards_lblInformation.Text = "To open a card simply double click it or single click for the caption" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click new or double click an e" & _
            "mpty space to create a new card"
        '
        'Group_Cards_lblTitle
        '
        Me.Group_Cards_lblTitle.AutoSize = True
        Me.Group_Cards_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Cards_lblTitle.Location = New System.Drawing.Point(342, 22)
        Me.Group_Cards_lblTitle.Name = "Group_Cards_lblTitle"
        Me.Group_Cards_lblTitle.Size = New System.Drawing.Size(90, 13)
        Me.Group_Cards_lblTitle.TabIndex = 9
        Me.Group_Cards_lblTitle.Text = "Opening A Card"
        '
        'Group_Cards_Library
        '
        Me.Group_Cards_Library.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Group_Cards_Library.ContextMenuStrip = Me.Context_Cards
        Me.Group_Cards_Library.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Cards_Library.FormattingEnabled = True
        Me.Group_Cards_Library.ItemHeight = 15
        Me.Group_Cards_Library.Location = New System.Drawing.Point(19, 20)
        Me.Group_Cards_Library.Name = "Group_Cards_Library"
        Me.Group_Cards_Library.Size = New System.Drawing.Size(280, 270)
        Me.Group_Cards_Library.TabIndex = 8
        '
        'Context_Cards
        '
        Me.Context_Cards.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Context_Cards_Title, Me.SepV, Me.mnuNewCard, Me.mnuOpenCard, Me.SepAA, Me.Context_Cards_Rename, Me.mnuDeleteCard, Me.ToolStripSeparator3, Me.Context_Cards_Refresh})
        Me.Context_Cards.Name = "Context_User"
        Me.Context_Cards.Size = New System.Drawing.Size(163, 154)
        '
        'Context_Cards_Title
        '
        Me.Context_Cards_Title.Image = My.Resources.Resources.Down
        Me.Context_Cards_Title.Name = "Context_Cards_Title"
        Me.Context_Cards_Title.Size = New System.Drawing.Size(162, 22)
        Me.Context_Cards_Title.Text = "SelneRio"
        '
        'SepV
        '
        Me.SepV.Name = "SepV"
        Me.SepV.Size = New System.Drawing.Size(159, 6)
        '
        'mnuNewCard
        '
        Me.mnuNewCard.Image = My.Resources.Resources._New
        Me.mnuNewCard.Name = "mnuNewCard"
        Me.mnuNewCard.Size = New System.Drawing.Size(162, 22)
        Me.mnuNewCard.Text = "New Card"
        '
        'mnuOpenCard
        '
        Me.mnuOpenCard.Image = My.Resources.Resources.Open
        Me.mnuOpenCard.Name = "mnuOpenCard"
        Me.mnuOpenCard.Size = New System.Drawing.Size(162, 22)
        Me.mnuOpenCard.Text = "Open Card"
        '
        'SepAA
        '
        Me.SepAA.Name = "SepAA"
        Me.SepAA.Size = New System.Drawing.Size(159, 6)
        '
        'Context_Cards_Rename
        '
        Me.Context_Cards_Rename.Image = My.Resources.Resources.Rename
        Me.Context_Cards_Rename.Name = "Context_Cards_Rename"
        Me.Context_Cards_Rename.Size = New System.Drawing.Size(162, 22)
        Me.Context_Cards_Rename.Text = "Rename Card"
        '
        'mnuDeleteCard
        '
        Me.mnuDeleteCard.Image = My.Resources.Resources.Cancel
        Me.mnuDeleteCard.Name = "mnuDeleteCard"
        Me.mnuDeleteCard.Size = New System.Drawing.Size(162, 22)
        Me.mnuDeleteCard.Text = "Delete Card"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'Context_Cards_Refresh
        '
        Me.Context_Cards_Refresh.Image = My.Resources.Resources.Refresh
        Me.Context_Cards_Refresh.Name = "Context_Cards_Refresh"
        Me.Context_Cards_Refresh.Size = New System.Drawing.Size(162, 22)
        Me.Context_Cards_Refresh.Text = "Refresh List"
        '
        'Group_Cards_Image
        '
        Me.Group_Cards_Image.BackgroundImage = My.Resources.Resources.Cards
        Me.Group_Cards_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Cards_Image.Location = New System.Drawing.Point(317, 156)
        Me.Group_Cards_Image.Name = "Group_Cards_Image"
        Me.Group_Cards_Image.Size = New System.Drawing.Size(152, 135)
        Me.Group_Cards_Image.TabIndex = 11
        Me.Group_Cards_Image.TabStop = False
        '
        'Group_Subjects
        '
        Me.Group_Subjects.BackColor = System.Drawing.Color.White
        Me.Group_Subjects.Controls.Add(Me.Group_Subjects_Caption)
        Me.Group_Subjects.Controls.Add(Me.Group_Subjects_lblInformation)
        Me.Group_Subjects.Controls.Add(Me.Group_Subjects_lblTitle)
        Me.Group_Subjects.Controls.Add(Me.Group_Subjects_Library)
        Me.Group_Subjects.Controls.Add(Me.Group_Subjects_Image)
        Me.Group_Subjects.Location = New System.Drawing.Point(0, 0)
        Me.Group_Subjects.Name = "Group_Subjects"
        Me.Group_Subjects.Size = New System.Drawing.Size(476, 299)
        Me.Group_Subjects.TabIndex = 1
        Me.Group_Subjects.TabStop = False
        Me.Group_Subjects.Text = "Select The Subject"
        '
        'Group_Subjects_Caption
        '
        Me.Group_Subjects_Caption.Controls.Add(Me.Group_Subjects_Caption_cmdOpen)
        Me.Group_Subjects_Caption.Controls.Add(Me.Group_Subjects_Caption_cmdClose)
        Me.Group_Subjects_Caption.Controls.Add(Me.Group_Subjects_Caption_lblTitle)
        Me.Group_Subjects_Caption.Controls.Add(Me.Group_Subjects_Caption_lblInformation)
        Me.Group_Subjects_Caption.Location = New System.Drawing.Point(15, 182)
        Me.Group_Subjects_Caption.Name = "Group_Subjects_Caption"
        Me.Group_Subjects_Caption.Size = New System.Drawing.Size(286, 108)
        Me.Group_Subjects_Caption.TabIndex = 8
        Me.Group_Subjects_Caption.TabStop = False
        Me.Group_Subjects_Caption.Visible = False
        '
        'Group_Subjects_Caption_cmdOpen
        '
        Me.Group_Subjects_Caption_cmdOpen.Image = My.Resources.Resources.Open
        Me.Group_Subjects_Caption_cmdOpen.Location = New System.Drawing.Point(215, 13)
        Me.Group_Subjects_Caption_cmdOpen.Name = "Group_Subjects_Caption_cmdOpen"
        Me.Group_Subjects_Caption_cmdOpen.Size = New System.Drawing.Size(30, 30)
        Me.Group_Subjects_Caption_cmdOpen.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.Group_Subjects_Caption_cmdOpen, "Open Subject")
        Me.Group_Subjects_Caption_cmdOpen.UseVisualStyleBackColor = True
        '
        'Group_Subjects_Caption_cmdClose
        '
        Me.Group_Subjects_Caption_cmdClose.Image = My.Resources.Resources.Cancel
        Me.Group_Subjects_Caption_cmdClose.Location = New System.Drawing.Point(251, 13)
        Me.Group_Subjects_Caption_cmdClose.Name = "Group_Subjects_Caption_cmdClose"
        Me.Group_Subjects_Caption_cmdClose.Size = New System.Drawing.Size(30, 30)
        Me.Group_Subjects_Caption_cmdClose.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.Group_Subjects_Caption_cmdClose, "Close Caption")
        Me.Group_Subjects_Caption_cmdClose.UseVisualStyleBackColor = True
        '
        'Group_Subjects_Caption_lblTitle
        '
        Me.Group_Subjects_Caption_lblTitle.AutoSize = True
        Me.Group_Subjects_Caption_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Subjects_Caption_lblTitle.Location = New System.Drawing.Point(10, 21)
        Me.Group_Subjects_Caption_lblTitle.Name = "Group_Subjects_Caption_lblTitle"
        Me.Group_Subjects_Caption_lblTitle.Size = New System.Drawing.Size(0, 13)
        Me.Group_Subjects_Caption_lblTitle.TabIndex = 2
        '
        'Group_Subjects_Caption_lblInformation
        '
        Me.Group_Subjects_Caption_lblInformation.Location = New System.Drawing.Point(9, 46)
        Me.Group_Subjects_Caption_lblInformation.Name = "Group_Subjects_Caption_lblInformation"
        Me.Group_Subjects_Caption_lblInformation.Size = New System.Drawing.Size(271, 52)
        Me.Group_Subjects_Caption_lblInformation.TabIndex = 1
        Me.Group_Subjects_Caption_lblInformation.Text = "None"
        '
        'Group_Subjects_lblInformation
        '
        Me.Group_Subjects_lblInformation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Subjects_lblInformation.Location = New System.Drawing.Point(316, 46)
        Me.Group_Subjects_lblInformation.Name = "Group_Subjects_lblInformation"
        Me.Group_Subjects_lblInformation.Size = New System.Drawing.Size(149, 110)
        Me.Group_Subjects_lblInformation.TabIndex = 6
        Me.Group_Subjects_lblInformation.Text = "To Enter a subject just double click it or right click and select to open it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "If you do not have a subject simply create one so that you can organise your Ca" & _
            "rds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Group_Subjects_lblTitle
        '
        Me.Group_Subjects_lblTitle.AutoSize = True
        Me.Group_Subjects_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Subjects_lblTitle.Location = New System.Drawing.Point(342, 22)
        Me.Group_Subjects_lblTitle.Name = "Group_Subjects_lblTitle"
        Me.Group_Subjects_lblTitle.Size = New System.Drawing.Size(104, 13)
        Me.Group_Subjects_lblTitle.TabIndex = 5
        Me.Group_Subjects_lblTitle.Text = "Opening A Subject"
        '
        'Group_Subjects_Library
        '
        Me.Group_Subjects_Library.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Group_Subjects_Library.ContextMenuStrip = Me.Context_Subject
        Me.Group_Subjects_Library.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Subjects_Library.FormattingEnabled = True
        Me.Group_Subjects_Library.ItemHeight = 15
        Me.Group_Subjects_Library.Location = New System.Drawing.Point(19, 20)
        Me.Group_Subjects_Library.Name = "Group_Subjects_Library"
        Me.Group_Subjects_Library.Size = New System.Drawing.Size(280, 270)
        Me.Group_Subjects_Library.TabIndex = 4
        '
        'Context_Subject
        '
        Me.Context_Subject.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Context_Subject_Title, Me.SepI, Me.Context_Subject_New, Me.Context_Subject_Open, Me.SepK, Me.Context_Subject_Edit, Me.Context_Subject_Delete, Me.ToolStripSeparator2, Me.Context_Subject_Refresh})
        Me.Context_Subject.Name = "Context_User"
        Me.Context_Subject.Size = New System.Drawing.Size(163, 154)
        '
        'Context_Subject_Title
        '
        Me.Context_Subject_Title.Image = My.Resources.Resources.Down
        Me.Context_Subject_Title.Name = "Context_Subject_Title"
        Me.Context_Subject_Title.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_Title.Text = "SelneRio"
        '
        'SepI
        '
        Me.SepI.Name = "SepI"
        Me.SepI.Size = New System.Drawing.Size(159, 6)
        '
        'Context_Subject_New
        '
        Me.Context_Subject_New.Image = My.Resources.Resources._New
        Me.Context_Subject_New.Name = "Context_Subject_New"
        Me.Context_Subject_New.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_New.Text = "New Subject"
        '
        'Context_Subject_Open
        '
        Me.Context_Subject_Open.Image = My.Resources.Resources.Open
        Me.Context_Subject_Open.Name = "Context_Subject_Open"
        Me.Context_Subject_Open.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_Open.Text = "Open Subject"
        '
        'SepK
        '
        Me.SepK.Name = "SepK"
        Me.SepK.Size = New System.Drawing.Size(159, 6)
        '
        'Context_Subject_Edit
        '
        Me.Context_Subject_Edit.Image = My.Resources.Resources.Edit
        Me.Context_Subject_Edit.Name = "Context_Subject_Edit"
        Me.Context_Subject_Edit.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_Edit.Text = "Rename Subject"
        '
        'Context_Subject_Delete
        '
        Me.Context_Subject_Delete.Image = My.Resources.Resources.Cancel
        Me.Context_Subject_Delete.Name = "Context_Subject_Delete"
        Me.Context_Subject_Delete.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_Delete.Text = "Delete Subject"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'Context_Subject_Refresh
        '
        Me.Context_Subject_Refresh.Image = My.Resources.Resources.Refresh
        Me.Context_Subject_Refresh.Name = "Context_Subject_Refresh"
        Me.Context_Subject_Refresh.Size = New System.Drawing.Size(162, 22)
        Me.Context_Subject_Refresh.Text = "Refresh List"
        '
        'Group_Subjects_Image
        '
        Me.Group_Subjects_Image.BackgroundImage = My.Resources.Resources.Revision
        Me.Group_Subjects_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Subjects_Image.Location = New System.Drawing.Point(317, 156)
        Me.Group_Subjects_Image.Name = "Group_Subjects_Image"
        Me.Group_Subjects_Image.Size = New System.Drawing.Size(152, 135)
        Me.Group_Subjects_Image.TabIndex = 7
        Me.Group_Subjects_Image.TabStop = False
        '
        'Group_Creation
        '
        Me.Group_Creation.BackColor = System.Drawing.Color.White
        Me.Group_Creation.Controls.Add(Me.Group_Creation_Image)
        Me.Group_Creation.Controls.Add(Me.Group_Creation_lblInformation)
        Me.Group_Creation.Controls.Add(Me.Group_Creation_lblTitle)
        Me.Group_Creation.Controls.Add(Me.Group_Creation_Subjects)
        Me.Group_Creation.Controls.Add(Me.Group_Creation_User)
        Me.Group_Creation.Controls.Add(Me.Group_Creation_Cards)
        Me.Group_Creation.Location = New System.Drawing.Point(0, 0)
        Me.Group_Creation.Name = "Group_Creation"
        Me.Group_Creation.Size = New System.Drawing.Size(476, 299)
        Me.Group_Creation.TabIndex = 7
        Me.Group_Creation.TabStop = False
        Me.Group_Creation.Text = "Creation Zone"
        '
        'Group_Creation_Image
        '
        Me.Group_Creation_Image.BackgroundImage = My.Resources.Resources.Write
        Me.Group_Creation_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Creation_Image.Location = New System.Drawing.Point(24, 128)
        Me.Group_Creation_Image.Name = "Group_Creation_Image"
        Me.Group_Creation_Image.Size = New System.Drawing.Size(211, 156)
        Me.Group_Creation_Image.TabIndex = 3
        Me.Group_Creation_Image.TabStop = False
        '
        'Group_Creation_lblInformation
        '
        Me.Group_Creation_lblInformation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Creation_lblInformation.Location = New System.Drawing.Point(21, 45)
        Me.Group_Creation_lblInformation.Name = "Group_Creation_lblInformation"
        Me.Group_Creation_lblInformation.Size = New System.Drawing.Size(226, 90)
        Me.Group_Creation_lblInformation.TabIndex = 2
        Me.Group_Creation_lblInformation.Text = resources.GetString("Group_Creation_lblInformation.Text")
        '
        'Group_Creation_lblTitle
        '
        Me.Group_Creation_lblTitle.AutoSize = True
        Me.Group_Creation_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Creation_lblTitle.Location = New System.Drawing.Point(68, 21)
        Me.Group_Creation_lblTitle.Name = "Group_Creation_lblTitle"
        Me.Group_Creation_lblTitle.Size = New System.Drawing.Size(115, 13)
        Me.Group_Creation_lblTitle.TabIndex = 1
        Me.Group_Creation_lblTitle.Text = "Creation Instructions"
        '
        'Group_Creation_Subjects
        '
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_txtNotes)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_cmdReset)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_lblTitle)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_cmdCreate)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_lblNotes)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_txtName)
        Me.Group_Creation_Subjects.Controls.Add(Me.Group_Creation_Subjects_lblName)
        Me.Group_Creation_Subjects.Location = New System.Drawing.Point(253, 21)
        Me.Group_Creation_Subjects.Name = "Group_Creation_Subjects"
        Me.Group_Creation_Subjects.Size = New System.Drawing.Size(208, 263)
        Me.Group_Creation_Subjects.TabIndex = 4
        Me.Group_Creation_Subjects.TabStop = False
        '
        'Group_Creation_Subjects_txtNotes
        '
        Me.Group_Creation_Subjects_txtNotes.Location = New System.Drawing.Point(19, 118)
        Me.Group_Creation_Subjects_txtNotes.Name = "Group_Creation_Subjects_txtNotes"
        Me.Group_Creation_Subjects_txtNotes.Size = New System.Drawing.Size(171, 92)
        Me.Group_Creation_Subjects_txtNotes.TabIndex = 2
        Me.Group_Creation_Subjects_txtNotes.Text = ""
        '
        'Group_Creation_Subjects_cmdReset
        '
        Me.Group_Creation_Subjects_cmdReset.Image = My.Resources.Resources.Cancel1
        Me.Group_Creation_Subjects_cmdReset.Location = New System.Drawing.Point(108, 219)
        Me.Group_Creation_Subjects_cmdReset.Name = "Group_Creation_Subjects_cmdReset"
        Me.Group_Creation_Subjects_cmdReset.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_Subjects_cmdReset.TabIndex = 4
        Me.Group_Creation_Subjects_cmdReset.Text = "Reset"
        Me.Group_Creation_Subjects_cmdReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_Subjects_cmdReset, "Reset Fields")
        Me.Group_Creation_Subjects_cmdReset.UseVisualStyleBackColor = True
        '
        'Group_Creation_Subjects_lblTitle
        '
        Me.Group_Creation_Subjects_lblTitle.AutoSize = True
        Me.Group_Creation_Subjects_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Creation_Subjects_lblTitle.Location = New System.Drawing.Point(23, 24)
        Me.Group_Creation_Subjects_lblTitle.Name = "Group_Creation_Subjects_lblTitle"
        Me.Group_Creation_Subjects_lblTitle.Size = New System.Drawing.Size(152, 13)
        Me.Group_Creation_Subjects_lblTitle.TabIndex = 7
        Me.Group_Creation_Subjects_lblTitle.Text = "Create a New Subject Below"
        '
        'Group_Creation_Subjects_cmdCreate
        '
        Me.Group_Creation_Subjects_cmdCreate.Image = My.Resources.Resources.Tick
        Me.Group_Creation_Subjects_cmdCreate.Location = New System.Drawing.Point(27, 219)
        Me.Group_Creation_Subjects_cmdCreate.Name = "Group_Creation_Subjects_cmdCreate"
        Me.Group_Creation_Subjects_cmdCreate.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_Subjects_cmdCreate.TabIndex = 3
        Me.Group_Creation_Subjects_cmdCreate.Text = "Create"
        Me.Group_Creation_Subjects_cmdCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_Subjects_cmdCreate, "Create Subject")
        Me.Group_Creation_Subjects_cmdCreate.UseVisualStyleBackColor = True
        '
        'Group_Creation_Subjects_lblNotes
        '
        Me.Group_Creation_Subjects_lblNotes.AutoSize = True
        Me.Group_Creation_Subjects_lblNotes.Location = New System.Drawing.Point(16, 102)
        Me.Group_Creation_Subjects_lblNotes.Name = "Group_Creation_Subjects_lblNotes"
        Me.Group_Creation_Subjects_lblNotes.Size = New System.Drawing.Size(78, 13)
        Me.Group_Creation_Subjects_lblNotes.TabIndex = 4
        Me.Group_Creation_Subjects_lblNotes.Text = "Subject Notes"
        '
        'Group_Creation_Subjects_txtName
        '
        Me.Group_Creation_Subjects_txtName.Location = New System.Drawing.Point(19, 67)
        Me.Group_Creation_Subjects_txtName.Name = "Group_Creation_Subjects_txtName"
        Me.Group_Creation_Subjects_txtName.Size = New System.Drawing.Size(171, 22)
        Me.Group_Creation_Subjects_txtName.TabIndex = 1
        '
        'Group_Creation_Subjects_lblName
        '
        Me.Group_Creation_Subjects_lblName.AutoSize = True
        Me.Group_Creation_Subjects_lblName.Location = New System.Drawing.Point(16, 51)
        Me.Group_Creation_Subjects_lblName.Name = "Group_Creation_Subjects_lblName"
        Me.Group_Creation_Subjects_lblName.Size = New System.Drawing.Size(77, 13)
        Me.Group_Creation_Subjects_lblName.TabIndex = 0
        Me.Group_Creation_Subjects_lblName.Text = "Subject Name"
        '
        'Group_Creation_User
        '
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_cmdReset)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_lblTitle)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_cmdCreate)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_txtUsername)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_lblUsername)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_txtLastName)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_lblLastName)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_txtFirstName)
        Me.Group_Creation_User.Controls.Add(Me.Group_Creation_User_lblName)
        Me.Group_Creation_User.Location = New System.Drawing.Point(253, 21)
        Me.Group_Creation_User.Name = "Group_Creation_User"
        Me.Group_Creation_User.Size = New System.Drawing.Size(208, 263)
        Me.Group_Creation_User.TabIndex = 0
        Me.Group_Creation_User.TabStop = False
        '
        'Group_Creation_User_cmdReset
        '
        Me.Group_Creation_User_cmdReset.Image = My.Resources.Resources.Cancel1
        Me.Group_Creation_User_cmdReset.Location = New System.Drawing.Point(108, 219)
        Me.Group_Creation_User_cmdReset.Name = "Group_Creation_User_cmdReset"
        Me.Group_Creation_User_cmdReset.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_User_cmdReset.TabIndex = 8
        Me.Group_Creation_User_cmdReset.Text = "Reset"
        Me.Group_Creation_User_cmdReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_User_cmdReset, "Reset Fields")
        Me.Group_Creation_User_cmdReset.UseVisualStyleBackColor = True
        '
        'Group_Creation_User_lblTitle
        '
        Me.Group_Creation_User_lblTitle.AutoSize = True
        Me.Group_Creation_User_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Creation_User_lblTitle.Location = New System.Drawing.Point(27, 24)
        Me.Group_Creation_User_lblTitle.Name = "Group_Creation_User_lblTitle"
        Me.Group_Creation_User_lblTitle.Size = New System.Drawing.Size(137, 13)
        Me.Group_Creation_User_lblTitle.TabIndex = 7
        Me.Group_Creation_User_lblTitle.Text = "Create a New User Below"
        '
        'Group_Creation_User_cmdCreate
        '
        Me.Group_Creation_User_cmdCreate.Image = My.Resources.Resources.Tick
        Me.Group_Creation_User_cmdCreate.Location = New System.Drawing.Point(27, 219)
        Me.Group_Creation_User_cmdCreate.Name = "Group_Creation_User_cmdCreate"
        Me.Group_Creation_User_cmdCreate.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_User_cmdCreate.TabIndex = 6
        Me.Group_Creation_User_cmdCreate.Text = "Create"
        Me.Group_Creation_User_cmdCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_User_cmdCreate, "Create User")
        Me.Group_Creation_User_cmdCreate.UseVisualStyleBackColor = True
        '
        'Group_Creation_User_txtUsername
        '
        Me.Group_Creation_User_txtUsername.Location = New System.Drawing.Point(19, 177)
        Me.Group_Creation_User_txtUsername.Name = "Group_Creation_User_txtUsername"
        Me.Group_Creation_User_txtUsername.Size = New System.Drawing.Size(171, 22)
        Me.Group_Creation_User_txtUsername.TabIndex = 5
        '
        'Group_Creation_User_lblUsername
        '
        Me.Group_Creation_User_lblUsername.AutoSize = True
        Me.Group_Creation_User_lblUsername.Location = New System.Drawing.Point(16, 161)
        Me.Group_Creation_User_lblUsername.Name = "Group_Creation_User_lblUsername"
        Me.Group_Creation_User_lblUsername.Size = New System.Drawing.Size(58, 13)
        Me.Group_Creation_User_lblUsername.TabIndex = 4
        Me.Group_Creation_User_lblUsername.Text = "Username"
        '
        'Group_Creation_User_txtLastName
        '
        Me.Group_Creation_User_txtLastName.Location = New System.Drawing.Point(19, 121)
        Me.Group_Creation_User_txtLastName.Name = "Group_Creation_User_txtLastName"
        Me.Group_Creation_User_txtLastName.Size = New System.Drawing.Size(171, 22)
        Me.Group_Creation_User_txtLastName.TabIndex = 3
        '
        'Group_Creation_User_lblLastName
        '
        Me.Group_Creation_User_lblLastName.AutoSize = True
        Me.Group_Creation_User_lblLastName.Location = New System.Drawing.Point(16, 105)
        Me.Group_Creation_User_lblLastName.Name = "Group_Creation_User_lblLastName"
        Me.Group_Creation_User_lblLastName.Size = New System.Drawing.Size(59, 13)
        Me.Group_Creation_User_lblLastName.TabIndex = 2
        Me.Group_Creation_User_lblLastName.Text = "Last Name"
        '
        'Group_Creation_User_txtFirstName
        '
        Me.Group_Creation_User_txtFirstName.Location = New System.Drawing.Point(19, 67)
        Me.Group_Creation_User_txtFirstName.Name = "Group_Creation_User_txtFirstName"
        Me.Group_Creation_User_txtFirstName.Size = New System.Drawing.Size(171, 22)
        Me.Group_Creation_User_txtFirstName.TabIndex = 1
        '
        'Group_Creation_User_lblName
        '
        Me.Group_Creation_User_lblName.AutoSize = True
        Me.Group_Creation_User_lblName.Location = New System.Drawing.Point(16, 51)
        Me.Group_Creation_User_lblName.Name = "Group_Creation_User_lblName"
        Me.Group_Creation_User_lblName.Size = New System.Drawing.Size(61, 13)
        Me.Group_Creation_User_lblName.TabIndex = 0
        Me.Group_Creation_User_lblName.Text = "First Name"
        '
        'Group_Creation_Cards
        '
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_Image)
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_cmdReset)
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_lblTitle)
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_cmdCreate)
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_txtName)
        Me.Group_Creation_Cards.Controls.Add(Me.Group_Creation_Cards_lblInformation)
        Me.Group_Creation_Cards.Location = New System.Drawing.Point(253, 21)
        Me.Group_Creation_Cards.Name = "Group_Creation_Cards"
        Me.Group_Creation_Cards.Size = New System.Drawing.Size(208, 263)
        Me.Group_Creation_Cards.TabIndex = 5
        Me.Group_Creation_Cards.TabStop = False
        '
        'Group_Creation_Cards_Image
        '
        Me.Group_Creation_Cards_Image.BackgroundImage = My.Resources.Resources.RevisionCards
        Me.Group_Creation_Cards_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Group_Creation_Cards_Image.Location = New System.Drawing.Point(19, 95)
        Me.Group_Creation_Cards_Image.Name = "Group_Creation_Cards_Image"
        Me.Group_Creation_Cards_Image.Size = New System.Drawing.Size(171, 115)
        Me.Group_Creation_Cards_Image.TabIndex = 8
        Me.Group_Creation_Cards_Image.TabStop = False
        '
        'Group_Creation_Cards_cmdReset
        '
        Me.Group_Creation_Cards_cmdReset.Image = My.Resources.Resources.Cancel1
        Me.Group_Creation_Cards_cmdReset.Location = New System.Drawing.Point(108, 219)
        Me.Group_Creation_Cards_cmdReset.Name = "Group_Creation_Cards_cmdReset"
        Me.Group_Creation_Cards_cmdReset.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_Cards_cmdReset.TabIndex = 4
        Me.Group_Creation_Cards_cmdReset.Text = "Reset"
        Me.Group_Creation_Cards_cmdReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_Cards_cmdReset, "Reset Fields")
        Me.Group_Creation_Cards_cmdReset.UseVisualStyleBackColor = True
        '
        'Group_Creation_Cards_lblTitle
        '
        Me.Group_Creation_Cards_lblTitle.AutoSize = True
        Me.Group_Creation_Cards_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Creation_Cards_lblTitle.Location = New System.Drawing.Point(23, 24)
        Me.Group_Creation_Cards_lblTitle.Name = "Group_Creation_Cards_lblTitle"
        Me.Group_Creation_Cards_lblTitle.Size = New System.Drawing.Size(138, 13)
        Me.Group_Creation_Cards_lblTitle.TabIndex = 7
        Me.Group_Creation_Cards_lblTitle.Text = "Create a New Card Below"
        '
        'Group_Creation_Cards_cmdCreate
        '
        Me.Group_Creation_Cards_cmdCreate.Image = My.Resources.Resources.Tick
        Me.Group_Creation_Cards_cmdCreate.Location = New System.Drawing.Point(27, 219)
        Me.Group_Creation_Cards_cmdCreate.Name = "Group_Creation_Cards_cmdCreate"
        Me.Group_Creation_Cards_cmdCreate.Size = New System.Drawing.Size(75, 25)
        Me.Group_Creation_Cards_cmdCreate.TabIndex = 3
        Me.Group_Creation_Cards_cmdCreate.Text = "Create"
        Me.Group_Creation_Cards_cmdCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip.SetToolTip(Me.Group_Creation_Cards_cmdCreate, "Create Card")
        Me.Group_Creation_Cards_cmdCreate.UseVisualStyleBackColor = True
        '
        'Group_Creation_Cards_txtName
        '
        Me.Group_Creation_Cards_txtName.Location = New System.Drawing.Point(19, 67)
        Me.Group_Creation_Cards_txtName.Name = "Group_Creation_Cards_txtName"
        Me.Group_Creation_Cards_txtName.Size = New System.Drawing.Size(171, 22)
        Me.Group_Creation_Cards_txtName.TabIndex = 1
        '
        'Group_Creation_Cards_lblInformation
        '
        Me.Group_Creation_Cards_lblInformation.AutoSize = True
        Me.Group_Creation_Cards_lblInformation.Location = New System.Drawing.Point(16, 51)
        Me.Group_Creation_Cards_lblInformation.Name = "Group_Creation_Cards_lblInformation"
        Me.Group_Creation_Cards_lblInformation.Size = New System.Drawing.Size(63, 13)
        Me.Group_Creation_Cards_lblInformation.TabIndex = 0
        Me.Group_Creation_Cards_lblInformation.Text = "Card Name"
        '
        'Group_Loading
        '
        Me.Group_Loading.BackColor = System.Drawing.Color.White
        Me.Group_Loading.Controls.Add(Me.Group_Loading_Picture)
        Me.Group_Loading.Controls.Add(Me.Group_Loading_lblInformation)
        Me.Group_Loading.Controls.Add(Me.Group_Loading_lblTitle)
        Me.Group_Loading.Controls.Add(Me.Group_Loading_Progress)
        Me.Group_Loading.Controls.Add(Me.Group_Loading_lblLoading)
        Me.Group_Loading.Controls.Add(Me.Group_Loading_Information)
        Me.Group_Loading.Location = New System.Drawing.Point(0, 0)
        Me.Group_Loading.Name = "Group_Loading"
        Me.Group_Loading.Size = New System.Drawing.Size(476, 299)
        Me.Group_Loading.TabIndex = 4
        Me.Group_Loading.TabStop = False
        Me.Group_Loading.Text = "Loading Application ..."
        '
        'Group_Loading_Picture
        '
        Me.Group_Loading_Picture.BackgroundImage = My.Resources.Resources.Floppy
        Me.Group_Loading_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Loading_Picture.Location = New System.Drawing.Point(45, 102)
        Me.Group_Loading_Picture.Name = "Group_Loading_Picture"
        Me.Group_Loading_Picture.Size = New System.Drawing.Size(176, 122)
        Me.Group_Loading_Picture.TabIndex = 12
        Me.Group_Loading_Picture.TabStop = False
        '
        'Group_Loading_lblInformation
        '
        Me.Group_Loading_lblInformation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Loading_lblInformation.Location = New System.Drawing.Point(20, 53)
        Me.Group_Loading_lblInformation.Name = "Group_Loading_lblInformation"
        Me.Group_Loading_lblInformation.Size = New System.Drawing.Size(201, 46)
        Me.Group_Loading_lblInformation.TabIndex = 10
        Me.Group_Loading_lblInformation.Text = "Ditch the paper and revise on your PC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Create Free Revision cards now"
        '
        'Group_Loading_lblTitle
        '
        Me.Group_Loading_lblTitle.AutoSize = True
        Me.Group_Loading_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Loading_lblTitle.Location = New System.Drawing.Point(20, 32)
        Me.Group_Loading_lblTitle.Name = "Group_Loading_lblTitle"
        Me.Group_Loading_lblTitle.Size = New System.Drawing.Size(159, 13)
        Me.Group_Loading_lblTitle.TabIndex = 9
        Me.Group_Loading_lblTitle.Text = "Welcome to SelneRio"
        '
        'Group_Loading_Progress
        '
        Me.Group_Loading_Progress.Location = New System.Drawing.Point(15, 260)
        Me.Group_Loading_Progress.Name = "Group_Loading_Progress"
        Me.Group_Loading_Progress.Size = New System.Drawing.Size(255, 20)
        Me.Group_Loading_Progress.TabIndex = 6
        '
        'Group_Loading_lblLoading
        '
        Me.Group_Loading_lblLoading.AutoSize = True
        Me.Group_Loading_lblLoading.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Loading_lblLoading.Location = New System.Drawing.Point(12, 243)
        Me.Group_Loading_lblLoading.Name = "Group_Loading_lblLoading"
        Me.Group_Loading_lblLoading.Size = New System.Drawing.Size(98, 13)
        Me.Group_Loading_lblLoading.TabIndex = 7
        Me.Group_Loading_lblLoading.Text = "Loading Progress"
        '
        'Group_Loading_Information
        '
        Me.Group_Loading_Information.Controls.Add(Me.Group_Loading_Information_lblInfo)
        Me.Group_Loading_Information.Controls.Add(Me.Group_Loading_Information_cmdBugs)
        Me.Group_Loading_Information.Controls.Add(Me.Group_Loading_Information_lblTitle)
        Me.Group_Loading_Information.Controls.Add(Me.Group_Loading_Information_Image)
        Me.Group_Loading_Information.Location = New System.Drawing.Point(279, 22)
        Me.Group_Loading_Information.Name = "Group_Loading_Information"
        Me.Group_Loading_Information.Size = New System.Drawing.Size(182, 262)
        Me.Group_Loading_Information.TabIndex = 5
        Me.Group_Loading_Information.TabStop = False
        Me.Group_Loading_Information.Text = "Program Information"
        '
        'Group_Loading_Information_lblInfo
        '
        Me.Group_Loading_Information_lblInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Loading_Information_lblInfo.Location = New System.Drawing.Point(79, 33)
        Me.Group_Loading_Information_lblInfo.Name = "Group_Loading_Information_lblInfo"
        Me.Group_Loading_Information_lblInfo.Size = New System.Drawing.Size(74, 69)
        Me.Group_Loading_Information_lblInfo.TabIndex = 9
        Me.Group_Loading_Information_lblInfo.Text = "1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "English (Uk)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Free"
        '
        'Group_Loading_Information_cmdBugs
        '
        Me.Group_Loading_Information_cmdBugs.AutoSize = True
        Me.Group_Loading_Information_cmdBugs.Location = New System.Drawing.Point(15, 114)
        Me.Group_Loading_Information_cmdBugs.Name = "Group_Loading_Information_cmdBugs"
        Me.Group_Loading_Information_cmdBugs.Size = New System.Drawing.Size(121, 13)
        Me.Group_Loading_Information_cmdBugs.TabIndex = 8
        Me.Group_Loading_Information_cmdBugs.TabStop = True
        Me.Group_Loading_Information_cmdBugs.Text = "Report Bugs Or Issues"
        '
        'Group_Loading_Information_lblTitle
        '
        Me.Group_Loading_Information_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Loading_Information_lblTitle.Location = New System.Drawing.Point(15, 32)
        Me.Group_Loading_Information_lblTitle.Name = "Group_Loading_Information_lblTitle"
        Me.Group_Loading_Information_lblTitle.Size = New System.Drawing.Size(74, 69)
        Me.Group_Loading_Information_lblTitle.TabIndex = 1
        Me.Group_Loading_Information_lblTitle.Text = "Version: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Language:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "License:"
        '
        'Group_Loading_Information_Image
        '
        Me.Group_Loading_Information_Image.BackgroundImage = My.Resources.Resources.Clock
        Me.Group_Loading_Information_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Group_Loading_Information_Image.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Group_Loading_Information_Image.Location = New System.Drawing.Point(3, 137)
        Me.Group_Loading_Information_Image.Name = "Group_Loading_Information_Image"
        Me.Group_Loading_Information_Image.Size = New System.Drawing.Size(176, 122)
        Me.Group_Loading_Information_Image.TabIndex = 0
        Me.Group_Loading_Information_Image.TabStop = False
        '
        'Group_Users
        '
        Me.Group_Users.BackColor = System.Drawing.Color.White
        Me.Group_Users.Controls.Add(Me.Group_Users_Caption)
        Me.Group_Users.Controls.Add(Me.Group_Users_Image)
        Me.Group_Users.Controls.Add(Me.Group_Users_lblInformation)
        Me.Group_Users.Controls.Add(Me.Group_Users_lblTitle)
        Me.Group_Users.Controls.Add(Me.Group_Users_Library)
        Me.Group_Users.Location = New System.Drawing.Point(0, 0)
        Me.Group_Users.Name = "Group_Users"
        Me.Group_Users.Size = New System.Drawing.Size(476, 299)
        Me.Group_Users.TabIndex = 0
        Me.Group_Users.TabStop = False
        Me.Group_Users.Text = "Select Your User"
        '
        'Group_Users_Caption
        '
        Me.Group_Users_Caption.Controls.Add(Me.Group_Users_Caption_cmdClose)
        Me.Group_Users_Caption.Controls.Add(Me.Group_Users_Caption_cmdOpen)
        Me.Group_Users_Caption.Controls.Add(Me.Group_Users_Caption_lblTitle)
        Me.Group_Users_Caption.Controls.Add(Me.Group_Users_Caption_lblInformation)
        Me.Group_Users_Caption.Location = New System.Drawing.Point(12, 215)
        Me.Group_Users_Caption.Name = "Group_Users_Caption"
        Me.Group_Users_Caption.Size = New System.Drawing.Size(286, 76)
        Me.Group_Users_Caption.TabIndex = 9
        Me.Group_Users_Caption.TabStop = False
        Me.Group_Users_Caption.Visible = False
        '
        'Group_Users_Caption_cmdClose
        '
        Me.Group_Users_Caption_cmdClose.Image = My.Resources.Resources.Cancel
        Me.Group_Users_Caption_cmdClose.Location = New System.Drawing.Point(251, 13)
        Me.Group_Users_Caption_cmdClose.Name = "Group_Users_Caption_cmdClose"
        Me.Group_Users_Caption_cmdClose.Size = New System.Drawing.Size(30, 30)
        Me.Group_Users_Caption_cmdClose.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.Group_Users_Caption_cmdClose, "Close Caption")
        Me.Group_Users_Caption_cmdClose.UseVisualStyleBackColor = True
        '
        'Group_Users_Caption_cmdOpen
        '
        Me.Group_Users_Caption_cmdOpen.Image = My.Resources.Resources.Open
        Me.Group_Users_Caption_cmdOpen.Location = New System.Drawing.Point(215, 13)
        Me.Group_Users_Caption_cmdOpen.Name = "Group_Users_Caption_cmdOpen"
        Me.Group_Users_Caption_cmdOpen.Size = New System.Drawing.Size(30, 30)
        Me.Group_Users_Caption_cmdOpen.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.Group_Users_Caption_cmdOpen, "Open User")
        Me.Group_Users_Caption_cmdOpen.UseVisualStyleBackColor = True
        '
        'Group_Users_Caption_lblTitle
        '
        Me.Group_Users_Caption_lblTitle.AutoSize = True
        Me.Group_Users_Caption_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Users_Caption_lblTitle.Location = New System.Drawing.Point(10, 21)
        Me.Group_Users_Caption_lblTitle.Name = "Group_Users_Caption_lblTitle"
        Me.Group_Users_Caption_lblTitle.Size = New System.Drawing.Size(0, 13)
        Me.Group_Users_Caption_lblTitle.TabIndex = 2
        '
        'Group_Users_Caption_lblInformation
        '
        Me.Group_Users_Caption_lblInformation.Location = New System.Drawing.Point(9, 49)
        Me.Group_Users_Caption_lblInformation.Name = "Group_Users_Caption_lblInformation"
        Me.Group_Users_Caption_lblInformation.Size = New System.Drawing.Size(271, 18)
        Me.Group_Users_Caption_lblInformation.TabIndex = 1
        Me.Group_Users_Caption_lblInformation.Text = "None"
        '
        'Group_Users_Image
        '
        Me.Group_Users_Image.BackgroundImage = My.Resources.Resources.User
        Me.Group_Users_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Users_Image.Location = New System.Drawing.Point(307, 156)
        Me.Group_Users_Image.Name = "Group_Users_Image"
        Me.Group_Users_Image.Size = New System.Drawing.Size(152, 135)
        Me.Group_Users_Image.TabIndex = 3
        Me.Group_Users_Image.TabStop = False
        '
        'Group_Users_lblInformation
        '
        Me.Group_Users_lblInformation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Users_lblInformation.Location = New System.Drawing.Point(306, 46)
        Me.Group_Users_lblInformation.Name = "Group_Users_lblInformation"
        Me.Group_Users_lblInformation.Size = New System.Drawing.Size(149, 110)
        Me.Group_Users_lblInformation.TabIndex = 2
        Me.Group_Users_lblInformation.Text = "Please double click your user or select it and click open, then your account shou" & _
            "ld load." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you do not have an account simply click the new button to create" & _
            " one"
        '
        'Group_Users_lblTitle
        '
        Me.Group_Users_lblTitle.AutoSize = True
        Me.Group_Users_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Users_lblTitle.Location = New System.Drawing.Point(332, 22)
        Me.Group_Users_lblTitle.Name = "Group_Users_lblTitle"
        Me.Group_Users_lblTitle.Size = New System.Drawing.Size(108, 13)
        Me.Group_Users_lblTitle.TabIndex = 1
        Me.Group_Users_lblTitle.Text = "Selecting Your User"
        '
        'Group_Users_Library
        '
        Me.Group_Users_Library.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Group_Users_Library.ContextMenuStrip = Me.Context_User
        Me.Group_Users_Library.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Users_Library.FormattingEnabled = True
        Me.Group_Users_Library.ItemHeight = 15
        Me.Group_Users_Library.Location = New System.Drawing.Point(9, 20)
        Me.Group_Users_Library.Name = "Group_Users_Library"
        Me.Group_Users_Library.Size = New System.Drawing.Size(280, 270)
        Me.Group_Users_Library.TabIndex = 0
        '
        'Context_User
        '
        Me.Context_User.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Context_User_Title, Me.SepH, Me.Context_User_New, Me.Context_User_Open, Me.SepJ, Me.Context_User_Edit, Me.Context_User_Delete, Me.ToolStripSeparator1, Me.Context_User_Refresh})
        Me.Context_User.Name = "Context_User"
        Me.Context_User.Size = New System.Drawing.Size(163, 154)
        '
        'Context_User_Title
        '
        Me.Context_User_Title.Image = My.Resources.Resources.Down
        Me.Context_User_Title.Name = "Context_User_Title"
        Me.Context_User_Title.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_Title.Text = "SelneRio"
        '
        'SepH
        '
        Me.SepH.Name = "SepH"
        Me.SepH.Size = New System.Drawing.Size(159, 6)
        '
        'Context_User_New
        '
        Me.Context_User_New.Image = My.Resources.Resources._New
        Me.Context_User_New.Name = "Context_User_New"
        Me.Context_User_New.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_New.Text = "New User"
        '
        'Context_User_Open
        '
        Me.Context_User_Open.Image = My.Resources.Resources.Open
        Me.Context_User_Open.Name = "Context_User_Open"
        Me.Context_User_Open.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_Open.Text = "Open User"
        '
        'SepJ
        '
        Me.SepJ.Name = "SepJ"
        Me.SepJ.Size = New System.Drawing.Size(159, 6)
        '
        'Context_User_Edit
        '
        Me.Context_User_Edit.Image = My.Resources.Resources.Edit
        Me.Context_User_Edit.Name = "Context_User_Edit"
        Me.Context_User_Edit.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_Edit.Text = "Rename User"
        '
        'Context_User_Delete
        '
        Me.Context_User_Delete.Image = My.Resources.Resources.Cancel
        Me.Context_User_Delete.Name = "Context_User_Delete"
        Me.Context_User_Delete.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_Delete.Text = "Delete User"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(159, 6)
        '
        'Context_User_Refresh
        '
        Me.Context_User_Refresh.Image = My.Resources.Resources.Refresh
        Me.Context_User_Refresh.Name = "Context_User_Refresh"
        Me.Context_User_Refresh.Size = New System.Drawing.Size(162, 22)
        Me.Context_User_Refresh.Text = "Refresh List"
        '
        'Group_Card
        '
        Me.Group_Card.BackColor = System.Drawing.Color.White
        Me.Group_Card.Controls.Add(Me.Group_Card_cmdView)
        Me.Group_Card.Controls.Add(Me.Group_Card_View)
        Me.Group_Card.Controls.Add(Me.Group_Card_cmdEdit)
        Me.Group_Card.Controls.Add(Me.Group_Card_Edit)
        Me.Group_Card.Location = New System.Drawing.Point(0, 0)
        Me.Group_Card.Name = "Group_Card"
        Me.Group_Card.Size = New System.Drawing.Size(476, 299)
        Me.Group_Card.TabIndex = 3
        Me.Group_Card.TabStop = False
        Me.Group_Card.Text = "Current Card: None"
        '
        'Group_Card_cmdView
        '
        Me.Group_Card_cmdView.Image = My.Resources.Resources.View
        Me.Group_Card_cmdView.Location = New System.Drawing.Point(446, 12)
        Me.Group_Card_cmdView.Name = "Group_Card_cmdView"
        Me.Group_Card_cmdView.Size = New System.Drawing.Size(25, 25)
        Me.Group_Card_cmdView.TabIndex = 505
        Me.ToolTip.SetToolTip(Me.Group_Card_cmdView, "Save and View")
        Me.Group_Card_cmdView.UseVisualStyleBackColor = True
        '
        'Group_Card_View
        '
        Me.Group_Card_View.BackColor = System.Drawing.Color.Transparent
        Me.Group_Card_View.BackgroundImage = My.Resources.Resources.Background
        Me.Group_Card_View.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group_Card_View.Controls.Add(Me.Group_Card_View_picImage)
        Me.Group_Card_View.Controls.Add(Me.Group_Card_View_lblContent)
        Me.Group_Card_View.Controls.Add(Me.Group_Card_View_lblInformation)
        Me.Group_Card_View.Controls.Add(Me.Group_Card_View_lblTitle)
        Me.Group_Card_View.Location = New System.Drawing.Point(15, 22)
        Me.Group_Card_View.Name = "Group_Card_View"
        Me.Group_Card_View.Size = New System.Drawing.Size(450, 262)
        Me.Group_Card_View.TabIndex = 2
        '
        'Group_Card_View_picImage
        '
        Me.Group_Card_View_picImage.BackgroundImage = My.Resources.Resources.Thumb
        Me.Group_Card_View_picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group_Card_View_picImage.ContextMenuStrip = Me.Context_Image_Style
        Me.Group_Card_View_picImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Group_Card_View_picImage.Location = New System.Drawing.Point(280, 93)
        Me.Group_Card_View_picImage.Name = "Group_Card_View_picImage"
        Me.Group_Card_View_picImage.Size = New System.Drawing.Size(160, 160)
        Me.Group_Card_View_picImage.TabIndex = 8
        Me.Group_Card_View_picImage.TabStop = False
        Me.ToolTip.SetToolTip(Me.Group_Card_View_picImage, "Click to Expand")
        '
        'Context_Image_Style
        '
        Me.Context_Image_Style.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Context_Image_Style_Title, Me.ToolStripSeparator4, Me.mnuCenter, Me.mnuStretch, Me.mnuTile, Me.mnuZoom})
        Me.Context_Image_Style.Name = "Context_User"
        Me.Context_Image_Style.Size = New System.Drawing.Size(163, 120)
        '
        'Context_Image_Style_Title
        '
        Me.Context_Image_Style_Title.Image = My.Resources.Resources.Down
        Me.Context_Image_Style_Title.Name = "Context_Image_Style_Title"
        Me.Context_Image_Style_Title.Size = New System.Drawing.Size(162, 22)
        Me.Context_Image_Style_Title.Text = "SelneRio"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(159, 6)
        '
        'mnuCenter
        '
        Me.mnuCenter.Image = My.Resources.Resources.Redo
        Me.mnuCenter.Name = "mnuCenter"
        Me.mnuCenter.Size = New System.Drawing.Size(162, 22)
        Me.mnuCenter.Text = "Center"
        '
        'mnuStretch
        '
        Me.mnuStretch.Image = My.Resources.Resources.Redo
        Me.mnuStretch.Name = "mnuStretch"
        Me.mnuStretch.Size = New System.Drawing.Size(162, 22)
        Me.mnuStretch.Text = "Stretch"
        '
        'mnuTile
        '
        Me.mnuTile.Image = My.Resources.Resources.Redo
        Me.mnuTile.Name = "mnuTile"
        Me.mnuTile.Size = New System.Drawing.Size(162, 22)
        Me.mnuTile.Text = "Tile"
        '
        'mnuZoom
        '
        Me.mnuZoom.Image = My.Resources.Resources.Redo
        Me.mnuZoom.Name = "mnuZoom"
        Me.mnuZoom.Size = New System.Drawing.Size(162, 22)
        Me.mnuZoom.Text = "Zoom"
        '
        'Group_Card_View_lblContent
        '
        Me.Group_Card_View_lblContent.BackColor = System.Drawing.Color.Transparent
        Me.Group_Card_View_lblContent.Location = New System.Drawing.Point(9, 90)
        Me.Group_Card_View_lblContent.Name = "Group_Card_View_lblContent"
        Me.Group_Card_View_lblContent.Size = New System.Drawing.Size(264, 163)
        Me.Group_Card_View_lblContent.TabIndex = 9
        Me.Group_Card_View_lblContent.Text = "Card Content"
        '
        'Group_Card_View_lblInformation
        '
        Me.Group_Card_View_lblInformation.BackColor = System.Drawing.Color.Transparent
        Me.Group_Card_View_lblInformation.Location = New System.Drawing.Point(9, 38)
        Me.Group_Card_View_lblInformation.Name = "Group_Card_View_lblInformation"
        Me.Group_Card_View_lblInformation.Size = New System.Drawing.Size(431, 44)
        Me.Group_Card_View_lblInformation.TabIndex = 10
        Me.Group_Card_View_lblInformation.Text = "Card Information"
        '
        'Group_Card_View_lblTitle
        '
        Me.Group_Card_View_lblTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Card_View_lblTitle.Location = New System.Drawing.Point(9, 10)
        Me.Group_Card_View_lblTitle.Name = "Group_Card_View_lblTitle"
        Me.Group_Card_View_lblTitle.Size = New System.Drawing.Size(412, 22)
        Me.Group_Card_View_lblTitle.TabIndex = 11
        Me.Group_Card_View_lblTitle.Text = "Card Title"
        Me.Group_Card_View_lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Group_Card_cmdEdit
        '
        Me.Group_Card_cmdEdit.Image = My.Resources.Resources.Edit
        Me.Group_Card_cmdEdit.Location = New System.Drawing.Point(446, 12)
        Me.Group_Card_cmdEdit.Name = "Group_Card_cmdEdit"
        Me.Group_Card_cmdEdit.Size = New System.Drawing.Size(25, 25)
        Me.Group_Card_cmdEdit.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.Group_Card_cmdEdit, "Edit Card")
        Me.Group_Card_cmdEdit.UseVisualStyleBackColor = True
        '
        'Group_Card_Edit
        '
        Me.Group_Card_Edit.BackColor = System.Drawing.Color.Transparent
        Me.Group_Card_Edit.BackgroundImage = My.Resources.Resources.Background
        Me.Group_Card_Edit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group_Card_Edit.Controls.Add(Me.Group_Card_Edit_txtContent)
        Me.Group_Card_Edit.Controls.Add(Me.Group_Card_Edit_txtInformation)
        Me.Group_Card_Edit.Controls.Add(Me.Group_Card_Edit_txtTitle)
        Me.Group_Card_Edit.Controls.Add(Me.Group_Card_Edit_pnlImage)
        Me.Group_Card_Edit.Location = New System.Drawing.Point(15, 22)
        Me.Group_Card_Edit.Name = "Group_Card_Edit"
        Me.Group_Card_Edit.Size = New System.Drawing.Size(450, 262)
        Me.Group_Card_Edit.TabIndex = 1
        '
        'Group_Card_Edit_txtContent
        '
        Me.Group_Card_Edit_txtContent.Location = New System.Drawing.Point(9, 90)
        Me.Group_Card_Edit_txtContent.Name = "Group_Card_Edit_txtContent"
        Me.Group_Card_Edit_txtContent.Size = New System.Drawing.Size(264, 163)
        Me.Group_Card_Edit_txtContent.TabIndex = 502
        Me.Group_Card_Edit_txtContent.Text = "Card Content"
        '
        'Group_Card_Edit_txtInformation
        '
        Me.Group_Card_Edit_txtInformation.Location = New System.Drawing.Point(9, 38)
        Me.Group_Card_Edit_txtInformation.Name = "Group_Card_Edit_txtInformation"
        Me.Group_Card_Edit_txtInformation.Size = New System.Drawing.Size(431, 44)
        Me.Group_Card_Edit_txtInformation.TabIndex = 501
        Me.Group_Card_Edit_txtInformation.Text = "Card Information"
        '
        'Group_Card_Edit_txtTitle
        '
        Me.Group_Card_Edit_txtTitle.Location = New System.Drawing.Point(9, 10)
        Me.Group_Card_Edit_txtTitle.Name = "Group_Card_Edit_txtTitle"
        Me.Group_Card_Edit_txtTitle.Size = New System.Drawing.Size(412, 22)
        Me.Group_Card_Edit_txtTitle.TabIndex = 500
        Me.Group_Card_Edit_txtTitle.Text = "Card Title"
        Me.Group_Card_Edit_txtTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Card_Edit_pnlImage
        '
        Me.Group_Card_Edit_pnlImage.Controls.Add(Me.Group_Card_Edit_Picture)
        Me.Group_Card_Edit_pnlImage.Controls.Add(Me.Group_Card_Edit_cmdReset)
        Me.Group_Card_Edit_pnlImage.Controls.Add(Me.Group_Card_Edit_cmdBrowse)
        Me.Group_Card_Edit_pnlImage.Location = New System.Drawing.Point(280, 93)
        Me.Group_Card_Edit_pnlImage.Name = "Group_Card_Edit_pnlImage"
        Me.Group_Card_Edit_pnlImage.Size = New System.Drawing.Size(160, 160)
        Me.Group_Card_Edit_pnlImage.TabIndex = 1
        '
        'Group_Card_Edit_Picture
        '
        Me.Group_Card_Edit_Picture.BackgroundImage = My.Resources.Resources.Thumb
        Me.Group_Card_Edit_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Group_Card_Edit_Picture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Group_Card_Edit_Picture.ContextMenuStrip = Me.Context_Image_Style
        Me.Group_Card_Edit_Picture.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group_Card_Edit_Picture.Location = New System.Drawing.Point(0, 0)
        Me.Group_Card_Edit_Picture.Name = "Group_Card_Edit_Picture"
        Me.Group_Card_Edit_Picture.Size = New System.Drawing.Size(160, 126)
        Me.Group_Card_Edit_Picture.TabIndex = 3
        Me.Group_Card_Edit_Picture.TabStop = False
        '
        'Group_Card_Edit_cmdReset
        '
        Me.Group_Card_Edit_cmdReset.Location = New System.Drawing.Point(86, 132)
        Me.Group_Card_Edit_cmdReset.Name = "Group_Card_Edit_cmdReset"
        Me.Group_Card_Edit_cmdReset.Size = New System.Drawing.Size(64, 23)
        Me.Group_Card_Edit_cmdReset.TabIndex = 504
        Me.Group_Card_Edit_cmdReset.Text = "Reset"
        Me.ToolTip.SetToolTip(Me.Group_Card_Edit_cmdReset, "Reset Image")
        Me.Group_Card_Edit_cmdReset.UseVisualStyleBackColor = True
        '
        'Group_Card_Edit_cmdBrowse
        '
        Me.Group_Card_Edit_cmdBrowse.Location = New System.Drawing.Point(9, 132)
        Me.Group_Card_Edit_cmdBrowse.Name = "Group_Card_Edit_cmdBrowse"
        Me.Group_Card_Edit_cmdBrowse.Size = New System.Drawing.Size(64, 23)
        Me.Group_Card_Edit_cmdBrowse.TabIndex = 503
        Me.Group_Card_Edit_cmdBrowse.Text = "Browse"
        Me.ToolTip.SetToolTip(Me.Group_Card_Edit_cmdBrowse, "Browse for Image")
        Me.Group_Card_Edit_cmdBrowse.UseVisualStyleBackColor = True
        '
        'Graphics
        '
        Me.Graphics.Interval = 10
        '
        'Loading
        '
        Me.Loading.Interval = 2000
        '
        'ImageFinder
        '
        Me.ImageFinder.DefaultExt = "jpg"
        Me.ImageFinder.FileName = "Image Finder"
        Me.ImageFinder.Title = "Find an Image"
        '
        'Thumb
        '
        Me.Thumb.BackgroundImage = My.Resources.Resources.Thumb
        Me.Thumb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Thumb.Location = New System.Drawing.Point(1000, 1000)
        Me.Thumb.Name = "Thumb"
        Me.Thumb.Size = New System.Drawing.Size(160, 160)
        Me.Thumb.TabIndex = 3
        '
        'Watcher
        '
        Me.Watcher.Interval = 10
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(500, 349)
        Me.ControlBox = False
        Me.Controls.Add(Me.Thumb)
        Me.Controls.Add(Me.Group_Field)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelneRio"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Group_Field.ResumeLayout(False)
        Me.Group_Cards.ResumeLayout(False)
        Me.Group_Cards.PerformLayout()
        Me.Group_Cards_Caption.ResumeLayout(False)
        Me.Group_Cards_Caption.PerformLayout()
        Me.Context_Cards.ResumeLayout(False)
        CType(Me.Group_Cards_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Subjects.ResumeLayout(False)
        Me.Group_Subjects.PerformLayout()
        Me.Group_Subjects_Caption.ResumeLayout(False)
        Me.Group_Subjects_Caption.PerformLayout()
        Me.Context_Subject.ResumeLayout(False)
        CType(Me.Group_Subjects_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Creation.ResumeLayout(False)
        Me.Group_Creation.PerformLayout()
        CType(Me.Group_Creation_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Creation_Subjects.ResumeLayout(False)
        Me.Group_Creation_Subjects.PerformLayout()
        Me.Group_Creation_User.ResumeLayout(False)
        Me.Group_Creation_User.PerformLayout()
        Me.Group_Creation_Cards.ResumeLayout(False)
        Me.Group_Creation_Cards.PerformLayout()
        CType(Me.Group_Creation_Cards_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Loading.ResumeLayout(False)
        Me.Group_Loading.PerformLayout()
        CType(Me.Group_Loading_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Loading_Information.ResumeLayout(False)
        Me.Group_Loading_Information.PerformLayout()
        CType(Me.Group_Loading_Information_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Users.ResumeLayout(False)
        Me.Group_Users.PerformLayout()
        Me.Group_Users_Caption.ResumeLayout(False)
        Me.Group_Users_Caption.PerformLayout()
        CType(Me.Group_Users_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context_User.ResumeLayout(False)
        Me.Group_Card.ResumeLayout(False)
        Me.Group_Card_View.ResumeLayout(False)
        CType(Me.Group_Card_View_picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context_Image_Style.ResumeLayout(False)
        Me.Group_Card_Edit.ResumeLayout(False)
        Me.Group_Card_Edit.PerformLayout()
        Me.Group_Card_Edit_pnlImage.ResumeLayout(False)
        CType(Me.Group_Card_Edit_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
