<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Welcome")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Getting started")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main window and functions")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("What is new")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("What is a contact")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How to? ...")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Image viewer")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Contact properties")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Settings")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("FAQ")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Updates")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Online")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("About Phonebook")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.bResize = New System.Windows.Forms.Button
        Me.bMin = New System.Windows.Forms.Button
        Me.bMax = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.tabC = New System.Windows.Forms.TabControl
        Me.tabTopics = New System.Windows.Forms.TabPage
        Me.TreeV = New System.Windows.Forms.TreeView
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.tabSearch = New System.Windows.Forms.TabPage
        Me.ListB = New System.Windows.Forms.ListBox
        Me.bSearch = New System.Windows.Forms.Button
        Me.tFind = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.BForward = New System.Windows.Forms.Button
        Me.BRefresh = New System.Windows.Forms.Button
        Me.BBack = New System.Windows.Forms.Button
        Me.web = New System.Windows.Forms.WebBrowser
        Me.Y = New System.Windows.Forms.TextBox
        Me.X = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sys = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabC.SuspendLayout()
        Me.tabTopics.SuspendLayout()
        Me.tabSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'bResize
        '
        Me.bResize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bResize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.bResize.FlatAppearance.BorderSize = 2
        Me.bResize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.bResize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bResize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bResize.Location = New System.Drawing.Point(773, 591)
        Me.bResize.Name = "bResize"
        Me.bResize.Size = New System.Drawing.Size(12, 11)
        Me.bResize.TabIndex = 122
        Me.bResize.TabStop = False
        Me.ToolTip.SetToolTip(Me.bResize, "Resize window")
        Me.bResize.UseVisualStyleBackColor = True
        '
        'bMin
        '
        Me.bMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMin.BackColor = System.Drawing.Color.Transparent
        Me.bMin.BackgroundImage = My.Resources.pMin
        Me.bMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMin.FlatAppearance.BorderSize = 0
        Me.bMin.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bMin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bMin.Location = New System.Drawing.Point(717, 6)
        Me.bMin.Name = "bMin"
        Me.bMin.Size = New System.Drawing.Size(24, 23)
        Me.bMin.TabIndex = 121
        Me.bMin.TabStop = False
        Me.ToolTip.SetToolTip(Me.bMin, "minimize")
        Me.bMin.UseVisualStyleBackColor = False
        '
        'bMax
        '
        Me.bMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMax.BackColor = System.Drawing.Color.Transparent
        Me.bMax.BackgroundImage = My.Resources.pMax
        Me.bMax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMax.FlatAppearance.BorderSize = 0
        Me.bMax.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bMax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bMax.Location = New System.Drawing.Point(740, 6)
        Me.bMax.Name = "bMax"
        Me.bMax.Size = New System.Drawing.Size(24, 23)
        Me.bMax.TabIndex = 120
        Me.bMax.TabStop = False
        Me.ToolTip.SetToolTip(Me.bMax, "Maximize")
        Me.bMax.UseVisualStyleBackColor = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackColor = System.Drawing.Color.Transparent
        Me.bclose.BackgroundImage = My.Resources.pClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.FlatAppearance.BorderSize = 0
        Me.bclose.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bclose.Location = New System.Drawing.Point(763, 6)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(24, 23)
        Me.bclose.TabIndex = 119
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = False
        '
        'tabC
        '
        Me.tabC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tabC.Controls.Add(Me.tabTopics)
        Me.tabC.Controls.Add(Me.tabSearch)
        Me.tabC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tabC.ImageList = Me.ImageList
        Me.tabC.Location = New System.Drawing.Point(2, 59)
        Me.tabC.Name = "tabC"
        Me.tabC.Padding = New System.Drawing.Point(6, 4)
        Me.tabC.SelectedIndex = 0
        Me.tabC.Size = New System.Drawing.Size(158, 527)
        Me.tabC.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabC.TabIndex = 109
        '
        'tabTopics
        '
        Me.tabTopics.Controls.Add(Me.TreeV)
        Me.tabTopics.ImageIndex = 0
        Me.tabTopics.Location = New System.Drawing.Point(4, 25)
        Me.tabTopics.Name = "tabTopics"
        Me.tabTopics.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTopics.Size = New System.Drawing.Size(150, 498)
        Me.tabTopics.TabIndex = 0
        Me.tabTopics.Text = "Topics"
        Me.tabTopics.UseVisualStyleBackColor = True
        '
        'TreeV
        '
        Me.TreeV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TreeV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TreeV.ImageIndex = 0
        Me.TreeV.ImageList = Me.ImageList
        Me.TreeV.Location = New System.Drawing.Point(3, 3)
        Me.TreeV.Name = "TreeV"
        TreeNode1.Name = "Node0"
        TreeNode1.Tag = "index.htm"
        TreeNode1.Text = "Welcome"
        TreeNode2.Name = "Node6"
        TreeNode2.Tag = "Start.htm"
        TreeNode2.Text = "Getting started"
        TreeNode3.Name = "Node10"
        TreeNode3.Tag = "MainWindow.htm"
        TreeNode3.Text = "Main window and functions"
        TreeNode4.Name = "Node1"
        TreeNode4.Tag = "WhatsNew.htm"
        TreeNode4.Text = "What is new"
        TreeNode5.Name = "Node0"
        TreeNode5.Tag = "Contact.htm"
        TreeNode5.Text = "What is a contact"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "Information"
        TreeNode7.Name = "Node3"
        TreeNode7.Tag = "HowTo.htm"
        TreeNode7.Text = "How to? ..."
        TreeNode8.Name = "Node1"
        TreeNode8.Tag = "ImageViewer.htm"
        TreeNode8.Text = "Image viewer"
        TreeNode9.Name = "Node2"
        TreeNode9.Tag = "Properties.htm"
        TreeNode9.Text = "Contact properties"
        TreeNode10.Name = "Node5"
        TreeNode10.Tag = "Settings.htm"
        TreeNode10.Text = "Settings"
        TreeNode11.Name = "Node12"
        TreeNode11.Tag = "FAQ.htm"
        TreeNode11.Text = "FAQ"
        TreeNode12.Name = "Node0"
        TreeNode12.Text = "Updates"
        TreeNode13.Name = "Node1"
        TreeNode13.Text = "Online"
        TreeNode14.Name = "Node13"
        TreeNode14.Tag = "About.htm"
        TreeNode14.Text = "About Phonebook"
        Me.TreeV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14})
        Me.TreeV.SelectedImageIndex = 0
        Me.TreeV.Size = New System.Drawing.Size(144, 492)
        Me.TreeV.TabIndex = 92
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "HelpBook.ico")
        Me.ImageList.Images.SetKeyName(1, "Icon.ico")
        '
        'tabSearch
        '
        Me.tabSearch.Controls.Add(Me.ListB)
        Me.tabSearch.Controls.Add(Me.bSearch)
        Me.tabSearch.Controls.Add(Me.tFind)
        Me.tabSearch.Controls.Add(Me.Label3)
        Me.tabSearch.ImageIndex = 1
        Me.tabSearch.Location = New System.Drawing.Point(4, 25)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearch.Size = New System.Drawing.Size(150, 498)
        Me.tabSearch.TabIndex = 1
        Me.tabSearch.Text = "Search"
        Me.tabSearch.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListB.Enabled = False
        Me.ListB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.ItemHeight = 15
        Me.ListB.Location = New System.Drawing.Point(6, 122)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(138, 364)
        Me.ListB.TabIndex = 112
        '
        'bSearch
        '
        Me.bSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSearch.Enabled = False
        Me.bSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSearch.Location = New System.Drawing.Point(69, 93)
        Me.bSearch.Name = "bSearch"
        Me.bSearch.Size = New System.Drawing.Size(75, 23)
        Me.bSearch.TabIndex = 111
        Me.bSearch.Text = "&Search"
        Me.ToolTip.SetToolTip(Me.bSearch, "Start search")
        Me.bSearch.UseVisualStyleBackColor = True
        '
        'tFind
        '
        Me.tFind.Location = New System.Drawing.Point(3, 67)
        Me.tFind.Name = "tFind"
        Me.tFind.Size = New System.Drawing.Size(141, 20)
        Me.tFind.TabIndex = 110
        Me.ToolTip.SetToolTip(Me.tFind, "Enter keywords here to search")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(1, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 52)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Here you can search for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just e" & _
            "nter keywords..."
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'BForward
        '
        Me.BForward.BackColor = System.Drawing.Color.Transparent
        Me.BForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BForward.FlatAppearance.BorderSize = 0
        Me.BForward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.BForward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Snow
        Me.BForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BForward.Location = New System.Drawing.Point(192, 55)
        Me.BForward.Name = "BForward"
        Me.BForward.Size = New System.Drawing.Size(26, 26)
        Me.BForward.TabIndex = 117
        Me.ToolTip.SetToolTip(Me.BForward, "Go forward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt + Right]")
        Me.BForward.UseVisualStyleBackColor = False
        '
        'BRefresh
        '
        Me.BRefresh.BackColor = System.Drawing.Color.Transparent
        Me.BRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BRefresh.FlatAppearance.BorderSize = 0
        Me.BRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.BRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Snow
        Me.BRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BRefresh.Location = New System.Drawing.Point(221, 55)
        Me.BRefresh.Name = "BRefresh"
        Me.BRefresh.Size = New System.Drawing.Size(26, 26)
        Me.BRefresh.TabIndex = 118
        Me.ToolTip.SetToolTip(Me.BRefresh, "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F5]")
        Me.BRefresh.UseVisualStyleBackColor = False
        '
        'BBack
        '
        Me.BBack.BackColor = System.Drawing.Color.Transparent
        Me.BBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBack.FlatAppearance.BorderSize = 0
        Me.BBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.BBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Snow
        Me.BBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBack.Location = New System.Drawing.Point(163, 55)
        Me.BBack.Name = "BBack"
        Me.BBack.Size = New System.Drawing.Size(26, 26)
        Me.BBack.TabIndex = 116
        Me.ToolTip.SetToolTip(Me.BBack, "Go back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt + Left]")
        Me.BBack.UseVisualStyleBackColor = False
        '
        'web
        '
        Me.web.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.web.Location = New System.Drawing.Point(166, 84)
        Me.web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(615, 503)
        Me.web.TabIndex = 114
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(379, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 112
        Me.Y.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(320, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 113
        Me.X.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 18)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Help Desk : Alrotro Phonebook"
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(426, 3)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 111
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(4, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(550, 13)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Welcome to the help desk of Alrotro Phonebook. Here, you can browse help topics o" & _
            "r search for a help keywords"
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.NewBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(789, 604)
        Me.Controls.Add(Me.bResize)
        Me.Controls.Add(Me.bMin)
        Me.Controls.Add(Me.bMax)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.tabC)
        Me.Controls.Add(Me.BForward)
        Me.Controls.Add(Me.BRefresh)
        Me.Controls.Add(Me.web)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.BBack)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help Desk : Alrotro Phonebook"
        Me.tabC.ResumeLayout(False)
        Me.tabTopics.ResumeLayout(False)
        Me.tabSearch.ResumeLayout(False)
        Me.tabSearch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bResize As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bMin As System.Windows.Forms.Button
    Friend WithEvents bMax As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents tabC As System.Windows.Forms.TabControl
    Friend WithEvents tabTopics As System.Windows.Forms.TabPage
    Friend WithEvents TreeV As System.Windows.Forms.TreeView
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents tabSearch As System.Windows.Forms.TabPage
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents bSearch As System.Windows.Forms.Button
    Friend WithEvents tFind As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BForward As System.Windows.Forms.Button
    Friend WithEvents BRefresh As System.Windows.Forms.Button
    Friend WithEvents BBack As System.Windows.Forms.Button
    Friend WithEvents web As System.Windows.Forms.WebBrowser
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
