<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPrintPre
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fPrintPre))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lAddress = New System.Windows.Forms.Label()
        Me.picBox = New System.Windows.Forms.PictureBox()
        Me.lDes = New System.Windows.Forms.Label()
        Me.lFName2 = New System.Windows.Forms.Label()
        Me.lFName = New System.Windows.Forms.Label()
        Me.lMobile2 = New System.Windows.Forms.Label()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.lOther2 = New System.Windows.Forms.Label()
        Me.lHome = New System.Windows.Forms.Label()
        Me.lHome2 = New System.Windows.Forms.Label()
        Me.lOther = New System.Windows.Forms.Label()
        Me.lEmail2 = New System.Windows.Forms.Label()
        Me.lMobile = New System.Windows.Forms.Label()
        Me.lAddress2 = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.lDes2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bPrint = New System.Windows.Forms.Button()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bPSelect = New System.Windows.Forms.Button()
        Me.bPre = New System.Windows.Forms.Button()
        Me.PrintForm = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Printer = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.tPrint = New System.Windows.Forms.Timer(Me.components)
        Me.chkFile = New System.Windows.Forms.CheckBox()
        Me.TDocName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tPFName = New System.Windows.Forms.TextBox()
        Me.grOptions = New System.Windows.Forms.GroupBox()
        Me.Panel1.SuspendLayout()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lAddress)
        Me.Panel1.Controls.Add(Me.picBox)
        Me.Panel1.Controls.Add(Me.lDes)
        Me.Panel1.Controls.Add(Me.lFName2)
        Me.Panel1.Controls.Add(Me.lFName)
        Me.Panel1.Controls.Add(Me.lMobile2)
        Me.Panel1.Controls.Add(Me.lEmail)
        Me.Panel1.Controls.Add(Me.lOther2)
        Me.Panel1.Controls.Add(Me.lHome)
        Me.Panel1.Controls.Add(Me.lHome2)
        Me.Panel1.Controls.Add(Me.lOther)
        Me.Panel1.Controls.Add(Me.lEmail2)
        Me.Panel1.Controls.Add(Me.lMobile)
        Me.Panel1.Controls.Add(Me.lAddress2)
        Me.Panel1.Controls.Add(Me.lName)
        Me.Panel1.Controls.Add(Me.lDes2)
        Me.Panel1.Location = New System.Drawing.Point(4, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 342)
        Me.Panel1.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.Panel1, "Preveiw")
        '
        'lAddress
        '
        Me.lAddress.BackColor = System.Drawing.Color.Transparent
        Me.lAddress.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAddress.Location = New System.Drawing.Point(109, 148)
        Me.lAddress.Name = "lAddress"
        Me.lAddress.Size = New System.Drawing.Size(315, 47)
        Me.lAddress.TabIndex = 43
        Me.lAddress.Text = "Address"
        '
        'picBox
        '
        Me.picBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picBox.Location = New System.Drawing.Point(275, 220)
        Me.picBox.Name = "picBox"
        Me.picBox.Size = New System.Drawing.Size(149, 108)
        Me.picBox.TabIndex = 28
        Me.picBox.TabStop = False
        '
        'lDes
        '
        Me.lDes.BackColor = System.Drawing.Color.Transparent
        Me.lDes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDes.Location = New System.Drawing.Point(109, 220)
        Me.lDes.Name = "lDes"
        Me.lDes.Size = New System.Drawing.Size(160, 108)
        Me.lDes.TabIndex = 42
        Me.lDes.Text = "Description"
        '
        'lFName2
        '
        Me.lFName2.AutoSize = True
        Me.lFName2.BackColor = System.Drawing.Color.Transparent
        Me.lFName2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFName2.Location = New System.Drawing.Point(14, 53)
        Me.lFName2.Name = "lFName2"
        Me.lFName2.Size = New System.Drawing.Size(71, 18)
        Me.lFName2.TabIndex = 34
        Me.lFName2.Text = "Full Name"
        '
        'lFName
        '
        Me.lFName.AutoSize = True
        Me.lFName.BackColor = System.Drawing.Color.Transparent
        Me.lFName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFName.Location = New System.Drawing.Point(109, 53)
        Me.lFName.Name = "lFName"
        Me.lFName.Size = New System.Drawing.Size(71, 18)
        Me.lFName.TabIndex = 41
        Me.lFName.Text = "Full Name"
        '
        'lMobile2
        '
        Me.lMobile2.AutoSize = True
        Me.lMobile2.BackColor = System.Drawing.Color.Transparent
        Me.lMobile2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMobile2.Location = New System.Drawing.Point(14, 77)
        Me.lMobile2.Name = "lMobile2"
        Me.lMobile2.Size = New System.Drawing.Size(55, 18)
        Me.lMobile2.TabIndex = 29
        Me.lMobile2.Text = "Mobile "
        '
        'lEmail
        '
        Me.lEmail.AutoSize = True
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEmail.Location = New System.Drawing.Point(109, 198)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(48, 18)
        Me.lEmail.TabIndex = 40
        Me.lEmail.Text = "e-mail"
        '
        'lOther2
        '
        Me.lOther2.AutoSize = True
        Me.lOther2.BackColor = System.Drawing.Color.Transparent
        Me.lOther2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOther2.Location = New System.Drawing.Point(14, 124)
        Me.lOther2.Name = "lOther2"
        Me.lOther2.Size = New System.Drawing.Size(44, 18)
        Me.lOther2.TabIndex = 31
        Me.lOther2.Text = "Other"
        '
        'lHome
        '
        Me.lHome.AutoSize = True
        Me.lHome.BackColor = System.Drawing.Color.Transparent
        Me.lHome.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHome.Location = New System.Drawing.Point(109, 101)
        Me.lHome.Name = "lHome"
        Me.lHome.Size = New System.Drawing.Size(45, 18)
        Me.lHome.TabIndex = 38
        Me.lHome.Text = "Home"
        '
        'lHome2
        '
        Me.lHome2.AutoSize = True
        Me.lHome2.BackColor = System.Drawing.Color.Transparent
        Me.lHome2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHome2.Location = New System.Drawing.Point(14, 101)
        Me.lHome2.Name = "lHome2"
        Me.lHome2.Size = New System.Drawing.Size(45, 18)
        Me.lHome2.TabIndex = 30
        Me.lHome2.Text = "Home"
        '
        'lOther
        '
        Me.lOther.AutoSize = True
        Me.lOther.BackColor = System.Drawing.Color.Transparent
        Me.lOther.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOther.Location = New System.Drawing.Point(109, 124)
        Me.lOther.Name = "lOther"
        Me.lOther.Size = New System.Drawing.Size(44, 18)
        Me.lOther.TabIndex = 39
        Me.lOther.Text = "Other"
        '
        'lEmail2
        '
        Me.lEmail2.AutoSize = True
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEmail2.Location = New System.Drawing.Point(14, 198)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(48, 18)
        Me.lEmail2.TabIndex = 33
        Me.lEmail2.Text = "e-mail"
        '
        'lMobile
        '
        Me.lMobile.AutoSize = True
        Me.lMobile.BackColor = System.Drawing.Color.Transparent
        Me.lMobile.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMobile.Location = New System.Drawing.Point(109, 75)
        Me.lMobile.Name = "lMobile"
        Me.lMobile.Size = New System.Drawing.Size(126, 22)
        Me.lMobile.TabIndex = 37
        Me.lMobile.Text = "555-0100100"
        '
        'lAddress2
        '
        Me.lAddress2.AutoSize = True
        Me.lAddress2.BackColor = System.Drawing.Color.Transparent
        Me.lAddress2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAddress2.Location = New System.Drawing.Point(14, 148)
        Me.lAddress2.Name = "lAddress2"
        Me.lAddress2.Size = New System.Drawing.Size(58, 18)
        Me.lAddress2.TabIndex = 32
        Me.lAddress2.Text = "Address"
        '
        'lName
        '
        Me.lName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Location = New System.Drawing.Point(17, 15)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(405, 29)
        Me.lName.TabIndex = 36
        Me.lName.Text = "Jane Doe"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lDes2
        '
        Me.lDes2.AutoSize = True
        Me.lDes2.BackColor = System.Drawing.Color.Transparent
        Me.lDes2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDes2.Location = New System.Drawing.Point(14, 220)
        Me.lDes2.Name = "lDes2"
        Me.lDes2.Size = New System.Drawing.Size(79, 18)
        Me.lDes2.TabIndex = 35
        Me.lDes2.Text = "Description"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Print contact"
        '
        'bPrint
        '
        Me.bPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bPrint.Location = New System.Drawing.Point(365, 460)
        Me.bPrint.Name = "bPrint"
        Me.bPrint.Size = New System.Drawing.Size(75, 23)
        Me.bPrint.TabIndex = 1
        Me.bPrint.Text = "Print"
        Me.ToolTip.SetToolTip(Me.bPrint, "Print now")
        Me.bPrint.UseVisualStyleBackColor = True
        '
        'Bcancel
        '
        Me.Bcancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bcancel.Location = New System.Drawing.Point(284, 460)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(75, 23)
        Me.Bcancel.TabIndex = 2
        Me.Bcancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.Bcancel, "Cancel printing")
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = Global.SoldaNix.My.Resources.Resources.pClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(421, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 4
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(245, 2)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 31
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(304, 2)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 30
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(199, 2)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 29
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'bPSelect
        '
        Me.bPSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bPSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPSelect.Location = New System.Drawing.Point(341, 378)
        Me.bPSelect.Name = "bPSelect"
        Me.bPSelect.Size = New System.Drawing.Size(92, 25)
        Me.bPSelect.TabIndex = 32
        Me.bPSelect.Text = "Select"
        Me.ToolTip.SetToolTip(Me.bPSelect, "Cancel printing")
        Me.bPSelect.UseVisualStyleBackColor = True
        Me.bPSelect.Visible = False
        '
        'bPre
        '
        Me.bPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPre.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bPre.Location = New System.Drawing.Point(4, 460)
        Me.bPre.Name = "bPre"
        Me.bPre.Size = New System.Drawing.Size(75, 23)
        Me.bPre.TabIndex = 33
        Me.bPre.Text = "Preview"
        Me.ToolTip.SetToolTip(Me.bPre, "Cancel printing")
        Me.bPre.UseVisualStyleBackColor = True
        '
        'PrintForm
        '
        Me.PrintForm.DocumentName = "document"
        Me.PrintForm.Form = Me
        Me.PrintForm.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm.PrinterSettings = CType(resources.GetObject("PrintForm.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm.PrintFileName = Nothing
        '
        'Printer
        '
        Me.Printer.DocumentName = "document"
        Me.Printer.Form = Me
        Me.Printer.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.Printer.PrinterSettings = CType(resources.GetObject("Printer.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.Printer.PrintFileName = Nothing
        '
        'tPrint
        '
        Me.tPrint.Interval = 1000
        '
        'chkFile
        '
        Me.chkFile.AutoSize = True
        Me.chkFile.BackColor = System.Drawing.Color.Transparent
        Me.chkFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFile.Location = New System.Drawing.Point(5, 377)
        Me.chkFile.Name = "chkFile"
        Me.chkFile.Size = New System.Drawing.Size(88, 17)
        Me.chkFile.TabIndex = 34
        Me.chkFile.Text = "Print to file"
        Me.chkFile.UseVisualStyleBackColor = False
        '
        'TDocName
        '
        Me.TDocName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TDocName.Location = New System.Drawing.Point(107, 13)
        Me.TDocName.Name = "TDocName"
        Me.TDocName.Size = New System.Drawing.Size(246, 20)
        Me.TDocName.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Document name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Print file name"
        '
        'tPFName
        '
        Me.tPFName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tPFName.Location = New System.Drawing.Point(107, 35)
        Me.tPFName.Name = "tPFName"
        Me.tPFName.Size = New System.Drawing.Size(246, 20)
        Me.tPFName.TabIndex = 53
        '
        'grOptions
        '
        Me.grOptions.BackColor = System.Drawing.Color.Transparent
        Me.grOptions.Controls.Add(Me.Label2)
        Me.grOptions.Controls.Add(Me.Label3)
        Me.grOptions.Controls.Add(Me.TDocName)
        Me.grOptions.Controls.Add(Me.tPFName)
        Me.grOptions.Location = New System.Drawing.Point(5, 396)
        Me.grOptions.Name = "grOptions"
        Me.grOptions.Size = New System.Drawing.Size(435, 57)
        Me.grOptions.TabIndex = 54
        Me.grOptions.TabStop = False
        Me.grOptions.Text = "File options"
        '
        'fPrintPre
        '
        Me.AcceptButton = Me.bPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.SoldaNix.My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Bcancel
        Me.ClientSize = New System.Drawing.Size(445, 491)
        Me.ControlBox = False
        Me.Controls.Add(Me.grOptions)
        Me.Controls.Add(Me.chkFile)
        Me.Controls.Add(Me.bPre)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bPSelect)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.bPrint)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fPrintPre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grOptions.ResumeLayout(False)
        Me.grOptions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bPrint As System.Windows.Forms.Button
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents lAddress As System.Windows.Forms.Label
    Friend WithEvents picBox As System.Windows.Forms.PictureBox
    Friend WithEvents lDes As System.Windows.Forms.Label
    Friend WithEvents lFName2 As System.Windows.Forms.Label
    Friend WithEvents lFName As System.Windows.Forms.Label
    Friend WithEvents lMobile2 As System.Windows.Forms.Label
    Friend WithEvents lEmail As System.Windows.Forms.Label
    Friend WithEvents lOther2 As System.Windows.Forms.Label
    Friend WithEvents lHome As System.Windows.Forms.Label
    Friend WithEvents lHome2 As System.Windows.Forms.Label
    Friend WithEvents lOther As System.Windows.Forms.Label
    Friend WithEvents lEmail2 As System.Windows.Forms.Label
    Friend WithEvents lMobile As System.Windows.Forms.Label
    Friend WithEvents lAddress2 As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lDes2 As System.Windows.Forms.Label
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bPSelect As System.Windows.Forms.Button
    Friend WithEvents PrintForm As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents tPrint As System.Windows.Forms.Timer
    Friend WithEvents bPre As System.Windows.Forms.Button
    Friend WithEvents chkFile As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TDocName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tPFName As System.Windows.Forms.TextBox
    Friend WithEvents grOptions As System.Windows.Forms.GroupBox
End Class
