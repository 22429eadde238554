Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bmax = New System.Windows.Forms.Button()
        Me.bmin = New System.Windows.Forms.Button()
        Me.sys = New System.Windows.Forms.Button()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.X = New System.Windows.Forms.TextBox()
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.bGO = New System.Windows.Forms.Button()
        Me.bCList = New System.Windows.Forms.Button()
        Me.bVAll = New System.Windows.Forms.Button()
        Me.ListB = New System.Windows.Forms.ListBox()
        Me.ItemMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuTitle = New System.Windows.Forms.ToolStripMenuItem()
        Me.menusep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menusep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tup = New System.Windows.Forms.TextBox()
        Me.tFind = New System.Windows.Forms.TextBox()
        Me.SplitRight = New System.Windows.Forms.SplitContainer()
        Me.bFolder = New System.Windows.Forms.Button()
        Me.bSettings = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.pContact = New System.Windows.Forms.Panel()
        Me.bEdit = New System.Windows.Forms.Button()
        Me.bDelete = New System.Windows.Forms.Button()
        Me.bPrint = New System.Windows.Forms.Button()
        Me.lDes = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lAddress = New System.Windows.Forms.Label()
        Me.picB = New System.Windows.Forms.PictureBox()
        Me.picBox = New System.Windows.Forms.PictureBox()
        Me.lFName = New System.Windows.Forms.Label()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.lHome = New System.Windows.Forms.Label()
        Me.lOther = New System.Windows.Forms.Label()
        Me.lMobile = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.padd = New System.Windows.Forms.Panel()
        Me.tPicPath = New System.Windows.Forms.TextBox()
        Me.bReset = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bChange = New System.Windows.Forms.Button()
        Me.tdes = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.bclear = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.temail = New System.Windows.Forms.TextBox()
        Me.taddress = New System.Windows.Forms.TextBox()
        Me.tHome = New System.Windows.Forms.TextBox()
        Me.tother = New System.Windows.Forms.TextBox()
        Me.tmobile = New System.Windows.Forms.TextBox()
        Me.tfname = New System.Windows.Forms.TextBox()
        Me.tname = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pEditB = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Labeladd = New System.Windows.Forms.Label()
        Me.pEditBox = New System.Windows.Forms.PictureBox()
        Me.pWelcome = New System.Windows.Forms.Panel()
        Me.pIcon = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.OpenD = New System.Windows.Forms.OpenFileDialog()
        Me.RightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bResize = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bClose = New System.Windows.Forms.Button()
        Me.tmrStartup = New System.Windows.Forms.Timer(Me.components)
        Me.splitMain.Panel1.SuspendLayout()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        Me.ItemMenu.SuspendLayout()
        Me.SplitRight.Panel1.SuspendLayout()
        Me.SplitRight.Panel2.SuspendLayout()
        Me.SplitRight.SuspendLayout()
        Me.pContact.SuspendLayout()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.padd.SuspendLayout()
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pWelcome.SuspendLayout()
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightClickMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SoldaNix"
        '
        'bmax
        '
        Me.bmax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bmax.BackgroundImage = My.Resources.Resources.pMax
        Me.bmax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bmax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmax.Location = New System.Drawing.Point(644, 3)
        Me.bmax.Name = "bmax"
        Me.bmax.Size = New System.Drawing.Size(23, 23)
        Me.bmax.TabIndex = 2
        Me.bmax.TabStop = False
        Me.ToolTip.SetToolTip(Me.bmax, "1. Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Normal")
        Me.bmax.UseVisualStyleBackColor = True
        '
        'bmin
        '
        Me.bmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bmin.BackgroundImage = My.Resources.Resources.pMin
        Me.bmin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bmin.Location = New System.Drawing.Point(621, 3)
        Me.bmin.Name = "bmin"
        Me.bmin.Size = New System.Drawing.Size(23, 23)
        Me.bmin.TabIndex = 3
        Me.bmin.TabStop = False
        Me.ToolTip.SetToolTip(Me.bmin, "Minimize")
        Me.bmin.UseVisualStyleBackColor = True
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(365, 9)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 4
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(470, 9)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 5
        Me.Y.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(411, 9)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 6
        Me.X.Visible = False
        '
        'splitMain
        '
        Me.splitMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.splitMain.BackColor = System.Drawing.Color.Transparent
        Me.splitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMain.Location = New System.Drawing.Point(5, 35)
        Me.splitMain.Name = "splitMain"
        '
        'splitMain.Panel1
        '
        Me.splitMain.Panel1.AutoScroll = True
        Me.splitMain.Panel1.Controls.Add(Me.bGO)
        Me.splitMain.Panel1.Controls.Add(Me.bCList)
        Me.splitMain.Panel1.Controls.Add(Me.bVAll)
        Me.splitMain.Panel1.Controls.Add(Me.ListB)
        Me.splitMain.Panel1.Controls.Add(Me.Tup)
        Me.splitMain.Panel1.Controls.Add(Me.tFind)
        Me.splitMain.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.splitMain.Panel1MinSize = 200
        '
        'splitMain.Panel2
        '
        Me.splitMain.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.splitMain.Panel2.Controls.Add(Me.SplitRight)
        Me.splitMain.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.splitMain.Panel2MinSize = 100
        Me.splitMain.Size = New System.Drawing.Size(684, 441)
        Me.splitMain.SplitterDistance = 202
        Me.splitMain.TabIndex = 7
        '
        'bGO
        '
        Me.bGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bGO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGO.FlatAppearance.BorderSize = 0
        Me.bGO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.bGO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Snow
        Me.bGO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bGO.Location = New System.Drawing.Point(176, 5)
        Me.bGO.Name = "bGO"
        Me.bGO.Size = New System.Drawing.Size(22, 21)
        Me.bGO.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.bGO, "Find")
        Me.bGO.UseVisualStyleBackColor = True
        '
        'bCList
        '
        Me.bCList.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bCList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCList.Location = New System.Drawing.Point(102, 30)
        Me.bCList.Name = "bCList"
        Me.bCList.Size = New System.Drawing.Size(97, 23)
        Me.bCList.TabIndex = 2
        Me.bCList.Text = "Clear list"
        Me.ToolTip.SetToolTip(Me.bCList, "Clear the list")
        Me.bCList.UseVisualStyleBackColor = True
        '
        'bVAll
        '
        Me.bVAll.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bVAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bVAll.Location = New System.Drawing.Point(1, 30)
        Me.bVAll.Name = "bVAll"
        Me.bVAll.Size = New System.Drawing.Size(97, 23)
        Me.bVAll.TabIndex = 1
        Me.bVAll.Text = "View all"
        Me.ToolTip.SetToolTip(Me.bVAll, "View all the contacts")
        Me.bVAll.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListB.ContextMenuStrip = Me.ItemMenu
        Me.ListB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.ItemHeight = 19
        Me.ListB.Location = New System.Drawing.Point(2, 57)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(196, 380)
        Me.ListB.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.ListB, "Contact list")
        '
        'ItemMenu
        '
        Me.ItemMenu.BackColor = System.Drawing.Color.Snow
        Me.ItemMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuTitle, Me.menusep1, Me.MenuEdit, Me.MenuPrint, Me.MenuDel, Me.MenuProp, Me.menusep2, Me.MenuAdd, Me.MenuSearch})
        Me.ItemMenu.Name = "ItemMenu"
        Me.ItemMenu.ShowImageMargin = False
        Me.ItemMenu.ShowItemToolTips = False
        Me.ItemMenu.Size = New System.Drawing.Size(167, 170)
        '
        'menuTitle
        '
        Me.menuTitle.Enabled = False
        Me.menuTitle.Name = "menuTitle"
        Me.menuTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.menuTitle.Size = New System.Drawing.Size(166, 22)
        Me.menuTitle.Text = "Tasks"
        '
        'menusep1
        '
        Me.menusep1.Name = "menusep1"
        Me.menusep1.Size = New System.Drawing.Size(163, 6)
        '
        'MenuEdit
        '
        Me.MenuEdit.ForeColor = System.Drawing.Color.Navy
        Me.MenuEdit.Name = "MenuEdit"
        Me.MenuEdit.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MenuEdit.Size = New System.Drawing.Size(166, 22)
        Me.MenuEdit.Text = "Edit"
        '
        'MenuPrint
        '
        Me.MenuPrint.Name = "MenuPrint"
        Me.MenuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MenuPrint.Size = New System.Drawing.Size(166, 22)
        Me.MenuPrint.Text = "Print"
        '
        'MenuDel
        '
        Me.MenuDel.ForeColor = System.Drawing.Color.Crimson
        Me.MenuDel.Name = "MenuDel"
        Me.MenuDel.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuDel.Size = New System.Drawing.Size(166, 22)
        Me.MenuDel.Text = "Delete"
        '
        'MenuProp
        '
        Me.MenuProp.Name = "MenuProp"
        Me.MenuProp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.MenuProp.Size = New System.Drawing.Size(166, 22)
        Me.MenuProp.Text = "Properties"
        '
        'menusep2
        '
        Me.menusep2.Name = "menusep2"
        Me.menusep2.Size = New System.Drawing.Size(163, 6)
        '
        'MenuAdd
        '
        Me.MenuAdd.Name = "MenuAdd"
        Me.MenuAdd.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MenuAdd.Size = New System.Drawing.Size(166, 22)
        Me.MenuAdd.Text = "Add a contact"
        '
        'MenuSearch
        '
        Me.MenuSearch.Name = "MenuSearch"
        Me.MenuSearch.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.MenuSearch.Size = New System.Drawing.Size(166, 22)
        Me.MenuSearch.Text = "Smart Search"
        '
        'Tup
        '
        Me.Tup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tup.Location = New System.Drawing.Point(3, 4)
        Me.Tup.Name = "Tup"
        Me.Tup.Size = New System.Drawing.Size(173, 20)
        Me.Tup.TabIndex = 13
        Me.Tup.Text = "[Enter the calling name]"
        Me.ToolTip.SetToolTip(Me.Tup, "Enter your search keywords here")
        '
        'tFind
        '
        Me.tFind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tFind.Location = New System.Drawing.Point(3, 4)
        Me.tFind.Name = "tFind"
        Me.tFind.Size = New System.Drawing.Size(173, 20)
        Me.tFind.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.tFind, "Enter your search keywords here")
        '
        'SplitRight
        '
        Me.SplitRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitRight.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitRight.Location = New System.Drawing.Point(0, 0)
        Me.SplitRight.Name = "SplitRight"
        Me.SplitRight.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitRight.Panel1
        '
        Me.SplitRight.Panel1.Controls.Add(Me.bFolder)
        Me.SplitRight.Panel1.Controls.Add(Me.bSettings)
        Me.SplitRight.Panel1.Controls.Add(Me.bHelp)
        Me.SplitRight.Panel1.Controls.Add(Me.bAdd)
        Me.SplitRight.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitRight.Panel2
        '
        Me.SplitRight.Panel2.Controls.Add(Me.pContact)
        Me.SplitRight.Panel2.Controls.Add(Me.padd)
        Me.SplitRight.Panel2.Controls.Add(Me.pWelcome)
        Me.SplitRight.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitRight.Size = New System.Drawing.Size(478, 441)
        Me.SplitRight.SplitterDistance = 36
        Me.SplitRight.TabIndex = 0
        '
        'bFolder
        '
        Me.bFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bFolder.Location = New System.Drawing.Point(224, 5)
        Me.bFolder.Name = "bFolder"
        Me.bFolder.Size = New System.Drawing.Size(96, 23)
        Me.bFolder.TabIndex = 13
        Me.bFolder.TabStop = False
        Me.bFolder.Text = "     Browse folder"
        Me.ToolTip.SetToolTip(Me.bFolder, "Browse the contact folder")
        Me.bFolder.UseVisualStyleBackColor = True
        '
        'bSettings
        '
        Me.bSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSettings.Location = New System.Drawing.Point(322, 5)
        Me.bSettings.Name = "bSettings"
        Me.bSettings.Size = New System.Drawing.Size(75, 23)
        Me.bSettings.TabIndex = 12
        Me.bSettings.TabStop = False
        Me.bSettings.Text = "  Settings"
        Me.ToolTip.SetToolTip(Me.bSettings, "Change settings")
        Me.bSettings.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(397, 5)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 11
        Me.bHelp.TabStop = False
        Me.bHelp.Text = "     Help"
        Me.bHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bAdd
        '
        Me.bAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAdd.Location = New System.Drawing.Point(7, 5)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(106, 23)
        Me.bAdd.TabIndex = 2
        Me.bAdd.Text = "   Add a contact"
        Me.ToolTip.SetToolTip(Me.bAdd, "Add a new contact")
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'pContact
        '
        Me.pContact.Controls.Add(Me.bEdit)
        Me.pContact.Controls.Add(Me.bDelete)
        Me.pContact.Controls.Add(Me.bPrint)
        Me.pContact.Controls.Add(Me.lDes)
        Me.pContact.Controls.Add(Me.Label18)
        Me.pContact.Controls.Add(Me.lAddress)
        Me.pContact.Controls.Add(Me.picB)
        Me.pContact.Controls.Add(Me.picBox)
        Me.pContact.Controls.Add(Me.lFName)
        Me.pContact.Controls.Add(Me.lEmail)
        Me.pContact.Controls.Add(Me.lHome)
        Me.pContact.Controls.Add(Me.lOther)
        Me.pContact.Controls.Add(Me.lMobile)
        Me.pContact.Controls.Add(Me.lName)
        Me.pContact.Controls.Add(Me.Label13)
        Me.pContact.Controls.Add(Me.Label12)
        Me.pContact.Controls.Add(Me.Label10)
        Me.pContact.Controls.Add(Me.Label9)
        Me.pContact.Controls.Add(Me.Label15)
        Me.pContact.Controls.Add(Me.Label8)
        Me.pContact.Controls.Add(Me.Label7)
        Me.pContact.Controls.Add(Me.Label11)
        Me.pContact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pContact.Location = New System.Drawing.Point(0, 0)
        Me.pContact.Name = "pContact"
        Me.pContact.Size = New System.Drawing.Size(478, 401)
        Me.pContact.TabIndex = 1
        '
        'bEdit
        '
        Me.bEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bEdit.Location = New System.Drawing.Point(7, 370)
        Me.bEdit.Name = "bEdit"
        Me.bEdit.Size = New System.Drawing.Size(75, 23)
        Me.bEdit.TabIndex = 24
        Me.bEdit.Text = "     Edit"
        Me.bEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bEdit, "Edit this contact information")
        Me.bEdit.UseVisualStyleBackColor = True
        '
        'bDelete
        '
        Me.bDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDelete.Location = New System.Drawing.Point(82, 370)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(75, 23)
        Me.bDelete.TabIndex = 23
        Me.bDelete.Text = "     Delete"
        Me.bDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bDelete, "Delete contact")
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'bPrint
        '
        Me.bPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bPrint.Location = New System.Drawing.Point(157, 370)
        Me.bPrint.Name = "bPrint"
        Me.bPrint.Size = New System.Drawing.Size(75, 23)
        Me.bPrint.TabIndex = 22
        Me.bPrint.Text = "     Print..."
        Me.bPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bPrint, "Quick print the contacts")
        Me.bPrint.UseVisualStyleBackColor = True
        '
        'lDes
        '
        Me.lDes.BackColor = System.Drawing.Color.Transparent
        Me.lDes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDes.Location = New System.Drawing.Point(105, 232)
        Me.lDes.Name = "lDes"
        Me.lDes.Size = New System.Drawing.Size(189, 126)
        Me.lDes.TabIndex = 20
        Me.lDes.Text = "Description"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(418, 218)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 18)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "Picture"
        '
        'lAddress
        '
        Me.lAddress.BackColor = System.Drawing.Color.Transparent
        Me.lAddress.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAddress.Location = New System.Drawing.Point(105, 160)
        Me.lAddress.Name = "lAddress"
        Me.lAddress.Size = New System.Drawing.Size(349, 47)
        Me.lAddress.TabIndex = 25
        Me.lAddress.Text = "Address"
        '
        'picB
        '
        Me.picB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picB.Location = New System.Drawing.Point(387, 377)
        Me.picB.Name = "picB"
        Me.picB.Size = New System.Drawing.Size(4, 5)
        Me.picB.TabIndex = 21
        Me.picB.TabStop = False
        '
        'picBox
        '
        Me.picBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picBox.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.picBox.Location = New System.Drawing.Point(301, 239)
        Me.picBox.Name = "picBox"
        Me.picBox.Size = New System.Drawing.Size(171, 154)
        Me.picBox.TabIndex = 8
        Me.picBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.picBox, "Click here for enlarged image view")
        '
        'lFName
        '
        Me.lFName.AutoSize = True
        Me.lFName.BackColor = System.Drawing.Color.Transparent
        Me.lFName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFName.Location = New System.Drawing.Point(105, 65)
        Me.lFName.Name = "lFName"
        Me.lFName.Size = New System.Drawing.Size(71, 18)
        Me.lFName.TabIndex = 19
        Me.lFName.Text = "Full Name"
        '
        'lEmail
        '
        Me.lEmail.AutoSize = True
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEmail.Location = New System.Drawing.Point(105, 210)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(48, 18)
        Me.lEmail.TabIndex = 17
        Me.lEmail.Text = "e-mail"
        '
        'lHome
        '
        Me.lHome.AutoSize = True
        Me.lHome.BackColor = System.Drawing.Color.Transparent
        Me.lHome.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHome.Location = New System.Drawing.Point(105, 113)
        Me.lHome.Name = "lHome"
        Me.lHome.Size = New System.Drawing.Size(45, 18)
        Me.lHome.TabIndex = 16
        Me.lHome.Text = "Home"
        '
        'lOther
        '
        Me.lOther.AutoSize = True
        Me.lOther.BackColor = System.Drawing.Color.Transparent
        Me.lOther.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOther.Location = New System.Drawing.Point(105, 136)
        Me.lOther.Name = "lOther"
        Me.lOther.Size = New System.Drawing.Size(44, 18)
        Me.lOther.TabIndex = 16
        Me.lOther.Text = "Other"
        '
        'lMobile
        '
        Me.lMobile.AutoSize = True
        Me.lMobile.BackColor = System.Drawing.Color.Transparent
        Me.lMobile.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMobile.Location = New System.Drawing.Point(105, 87)
        Me.lMobile.Name = "lMobile"
        Me.lMobile.Size = New System.Drawing.Size(126, 22)
        Me.lMobile.TabIndex = 15
        Me.lMobile.Text = "000-5550100"
        '
        'lName
        '
        Me.lName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Location = New System.Drawing.Point(14, 27)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(450, 29)
        Me.lName.TabIndex = 14
        Me.lName.Text = "John Smith"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 18)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 18)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Full Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Address"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 18)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "e-mail"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 113)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 18)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Home"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 18)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Other"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 18)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Mobile "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 19)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Contact information..."
        '
        'padd
        '
        Me.padd.Controls.Add(Me.tPicPath)
        Me.padd.Controls.Add(Me.bReset)
        Me.padd.Controls.Add(Me.bSave)
        Me.padd.Controls.Add(Me.bCancel)
        Me.padd.Controls.Add(Me.bChange)
        Me.padd.Controls.Add(Me.tdes)
        Me.padd.Controls.Add(Me.Label17)
        Me.padd.Controls.Add(Me.bclear)
        Me.padd.Controls.Add(Me.Label14)
        Me.padd.Controls.Add(Me.temail)
        Me.padd.Controls.Add(Me.taddress)
        Me.padd.Controls.Add(Me.tHome)
        Me.padd.Controls.Add(Me.tother)
        Me.padd.Controls.Add(Me.tmobile)
        Me.padd.Controls.Add(Me.tfname)
        Me.padd.Controls.Add(Me.tname)
        Me.padd.Controls.Add(Me.Label28)
        Me.padd.Controls.Add(Me.pEditB)
        Me.padd.Controls.Add(Me.Label21)
        Me.padd.Controls.Add(Me.Label22)
        Me.padd.Controls.Add(Me.Label23)
        Me.padd.Controls.Add(Me.Label16)
        Me.padd.Controls.Add(Me.Label24)
        Me.padd.Controls.Add(Me.Label25)
        Me.padd.Controls.Add(Me.Label26)
        Me.padd.Controls.Add(Me.Labeladd)
        Me.padd.Controls.Add(Me.pEditBox)
        Me.padd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.padd.Location = New System.Drawing.Point(0, 0)
        Me.padd.Name = "padd"
        Me.padd.Size = New System.Drawing.Size(478, 401)
        Me.padd.TabIndex = 2
        '
        'tPicPath
        '
        Me.tPicPath.Location = New System.Drawing.Point(163, 373)
        Me.tPicPath.Name = "tPicPath"
        Me.tPicPath.Size = New System.Drawing.Size(152, 20)
        Me.tPicPath.TabIndex = 61
        Me.tPicPath.Visible = False
        '
        'bReset
        '
        Me.bReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bReset.Location = New System.Drawing.Point(321, 370)
        Me.bReset.Name = "bReset"
        Me.bReset.Size = New System.Drawing.Size(75, 23)
        Me.bReset.TabIndex = 27
        Me.bReset.Text = "Reset"
        Me.ToolTip.SetToolTip(Me.bReset, "Reset contact image")
        Me.bReset.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSave.Location = New System.Drawing.Point(7, 370)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 58
        Me.bSave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bSave, "Save changes")
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.Location = New System.Drawing.Point(82, 370)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 23
        Me.bCancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel changes")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bChange
        '
        Me.bChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bChange.Location = New System.Drawing.Point(397, 370)
        Me.bChange.Name = "bChange"
        Me.bChange.Size = New System.Drawing.Size(75, 23)
        Me.bChange.TabIndex = 57
        Me.bChange.Text = "Change..."
        Me.ToolTip.SetToolTip(Me.bChange, "Change the picture")
        Me.bChange.UseVisualStyleBackColor = True
        '
        'tdes
        '
        Me.tdes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tdes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdes.Location = New System.Drawing.Point(96, 235)
        Me.tdes.Multiline = True
        Me.tdes.Name = "tdes"
        Me.tdes.Size = New System.Drawing.Size(220, 92)
        Me.tdes.TabIndex = 56
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(418, 203)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 18)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "Picture"
        '
        'bclear
        '
        Me.bclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclear.Enabled = False
        Me.bclear.Location = New System.Drawing.Point(240, 333)
        Me.bclear.Name = "bclear"
        Me.bclear.Size = New System.Drawing.Size(75, 23)
        Me.bclear.TabIndex = 35
        Me.bclear.Text = "Clear"
        Me.bclear.UseVisualStyleBackColor = True
        Me.bclear.Visible = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(271, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(133, 18)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "(Use to find contact)"
        '
        'temail
        '
        Me.temail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.temail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temail.Location = New System.Drawing.Point(96, 211)
        Me.temail.Name = "temail"
        Me.temail.Size = New System.Drawing.Size(220, 20)
        Me.temail.TabIndex = 55
        '
        'taddress
        '
        Me.taddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taddress.Location = New System.Drawing.Point(96, 157)
        Me.taddress.Multiline = True
        Me.taddress.Name = "taddress"
        Me.taddress.Size = New System.Drawing.Size(220, 51)
        Me.taddress.TabIndex = 54
        '
        'tHome
        '
        Me.tHome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tHome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tHome.Location = New System.Drawing.Point(96, 109)
        Me.tHome.Name = "tHome"
        Me.tHome.Size = New System.Drawing.Size(220, 20)
        Me.tHome.TabIndex = 53
        '
        'tother
        '
        Me.tother.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tother.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tother.Location = New System.Drawing.Point(96, 131)
        Me.tother.Name = "tother"
        Me.tother.Size = New System.Drawing.Size(220, 20)
        Me.tother.TabIndex = 53
        '
        'tmobile
        '
        Me.tmobile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmobile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmobile.Location = New System.Drawing.Point(96, 87)
        Me.tmobile.Name = "tmobile"
        Me.tmobile.Size = New System.Drawing.Size(220, 20)
        Me.tmobile.TabIndex = 52
        '
        'tfname
        '
        Me.tfname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tfname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfname.Location = New System.Drawing.Point(96, 63)
        Me.tfname.Name = "tfname"
        Me.tfname.Size = New System.Drawing.Size(220, 20)
        Me.tfname.TabIndex = 51
        '
        'tname
        '
        Me.tname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tname.Location = New System.Drawing.Point(96, 38)
        Me.tname.Name = "tname"
        Me.tname.Size = New System.Drawing.Size(168, 20)
        Me.tname.TabIndex = 50
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 18)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Calling name"
        '
        'pEditB
        '
        Me.pEditB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pEditB.Location = New System.Drawing.Point(395, 346)
        Me.pEditB.Name = "pEditB"
        Me.pEditB.Size = New System.Drawing.Size(10, 10)
        Me.pEditB.TabIndex = 21
        Me.pEditB.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 18)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Description"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 18)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Full Name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 157)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 18)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Address"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 18)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Home"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 18)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "e-mail"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 18)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Other"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 18)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Mobile "
        '
        'Labeladd
        '
        Me.Labeladd.AutoSize = True
        Me.Labeladd.BackColor = System.Drawing.Color.Transparent
        Me.Labeladd.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Labeladd.Location = New System.Drawing.Point(3, 0)
        Me.Labeladd.Name = "Labeladd"
        Me.Labeladd.Size = New System.Drawing.Size(110, 19)
        Me.Labeladd.TabIndex = 8
        Me.Labeladd.Text = "Add a contact..."
        '
        'pEditBox
        '
        Me.pEditBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditBox.BackColor = System.Drawing.Color.Black
        Me.pEditBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEditBox.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pEditBox.Location = New System.Drawing.Point(326, 228)
        Me.pEditBox.Name = "pEditBox"
        Me.pEditBox.Size = New System.Drawing.Size(144, 131)
        Me.pEditBox.TabIndex = 59
        Me.pEditBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.pEditBox, "Contact image")
        '
        'pWelcome
        '
        Me.pWelcome.Controls.Add(Me.pIcon)
        Me.pWelcome.Controls.Add(Me.Label6)
        Me.pWelcome.Controls.Add(Me.Label5)
        Me.pWelcome.Controls.Add(Me.Label4)
        Me.pWelcome.Controls.Add(Me.Label3)
        Me.pWelcome.Controls.Add(Me.Label2)
        Me.pWelcome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pWelcome.Location = New System.Drawing.Point(0, 0)
        Me.pWelcome.Name = "pWelcome"
        Me.pWelcome.Size = New System.Drawing.Size(478, 401)
        Me.pWelcome.TabIndex = 0
        '
        'pIcon
        '
        Me.pIcon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pIcon.BackColor = System.Drawing.Color.Transparent
        Me.pIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pIcon.Location = New System.Drawing.Point(202, 168)
        Me.pIcon.Name = "pIcon"
        Me.pIcon.Size = New System.Drawing.Size(52, 52)
        Me.pIcon.TabIndex = 49
        Me.pIcon.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(102, 370)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(304, 15)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = " © 2009-2010. A. N. Author. All rights reserved."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(259, 289)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Version 2.0"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(167, 255)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 34)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Phonebook"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Brush Script MT", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(102, 218)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 46)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Alrotro"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Welcome..."
        '
        'lStatus
        '
        Me.lStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lStatus.AutoSize = True
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(4, 476)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(127, 15)
        Me.lStatus.TabIndex = 9
        Me.lStatus.Text = "Contact information..."
        '
        'OpenD
        '
        Me.OpenD.Filter = "Picture files (*.jpg, *.bmp)|*.jpg;*.bmp"
        '
        'RightClickMenu
        '
        Me.RightClickMenu.BackColor = System.Drawing.Color.Snow
        Me.RightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator3, Me.ToolStripMenuItem7, Me.ToolStripMenuItem3, Me.ToolStripMenuItem6, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.HelpToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.RightClickMenu.Name = "ItemMenu"
        Me.RightClickMenu.ShowImageMargin = False
        Me.RightClickMenu.ShowItemToolTips = False
        Me.RightClickMenu.Size = New System.Drawing.Size(167, 264)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem1.Text = "View all"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem2.Text = "Cllear list"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(163, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem7.Text = "Smart Search"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem3.Text = "Browse contact folder"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem6.Text = "Add a contact"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem4.Text = "Settings"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem5.Text = "About"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem8.Text = "&What's new..."
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem9.Text = "&Updates"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(163, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'bResize
        '
        Me.bResize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bResize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.bResize.FlatAppearance.BorderSize = 2
        Me.bResize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bResize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LavenderBlush
        Me.bResize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bResize.Location = New System.Drawing.Point(678, 480)
        Me.bResize.Name = "bResize"
        Me.bResize.Size = New System.Drawing.Size(12, 11)
        Me.bResize.TabIndex = 11
        Me.ToolTip.SetToolTip(Me.bResize, "Resize window")
        Me.bResize.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'bClose
        '
        Me.bClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bClose.BackgroundImage = My.Resources.Resources.pClose
        Me.bClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClose.Location = New System.Drawing.Point(667, 3)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(23, 23)
        Me.bClose.TabIndex = 12
        Me.bClose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bClose, "Close")
        Me.bClose.UseVisualStyleBackColor = True
        '
        'tmrStartup
        '
        Me.tmrStartup.Interval = 1000
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.NewBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(693, 495)
        Me.ContextMenuStrip = Me.RightClickMenu
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.bResize)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.splitMain)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bmax)
        Me.Controls.Add(Me.bmin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(667, 422)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SoldaNix"
        Me.splitMain.Panel1.ResumeLayout(False)
        Me.splitMain.Panel1.PerformLayout()
        Me.splitMain.Panel2.ResumeLayout(False)
        Me.splitMain.ResumeLayout(False)
        Me.ItemMenu.ResumeLayout(False)
        Me.SplitRight.Panel1.ResumeLayout(False)
        Me.SplitRight.Panel2.ResumeLayout(False)
        Me.SplitRight.ResumeLayout(False)
        Me.pContact.ResumeLayout(False)
        Me.pContact.PerformLayout()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.padd.ResumeLayout(False)
        Me.padd.PerformLayout()
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pWelcome.ResumeLayout(False)
        Me.pWelcome.PerformLayout()
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightClickMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
