<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSetup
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
        Me.components = New System.ComponentModel.Container
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GRSelect = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.bFChange = New System.Windows.Forms.Button
        Me.tpath = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.bHelp = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.GRMove = New System.Windows.Forms.GroupBox
        Me.lto = New System.Windows.Forms.Label
        Me.probar = New System.Windows.Forms.ProgressBar
        Me.lstatus = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.BackgroundMove = New System.ComponentModel.BackgroundWorker
        Me.FolderD = New System.Windows.Forms.FolderBrowserDialog
        Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GRSelect.SuspendLayout()
        Me.GRMove.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(220, 5)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 11
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(279, 5)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 10
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(174, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 9
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.pClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.Location = New System.Drawing.Point(345, 1)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 8
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 18)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Contact folder : SoldaNix"
        '
        'GRSelect
        '
        Me.GRSelect.BackColor = System.Drawing.Color.Transparent
        Me.GRSelect.Controls.Add(Me.Label9)
        Me.GRSelect.Controls.Add(Me.bFChange)
        Me.GRSelect.Controls.Add(Me.tpath)
        Me.GRSelect.Controls.Add(Me.Label8)
        Me.GRSelect.Location = New System.Drawing.Point(4, 222)
        Me.GRSelect.Name = "GRSelect"
        Me.GRSelect.Size = New System.Drawing.Size(357, 102)
        Me.GRSelect.TabIndex = 18
        Me.GRSelect.TabStop = False
        Me.GRSelect.Text = "Contact folder"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(5, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Every contact information are included here"
        '
        'bFChange
        '
        Me.bFChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bFChange.Location = New System.Drawing.Point(260, 42)
        Me.bFChange.Name = "bFChange"
        Me.bFChange.Size = New System.Drawing.Size(92, 23)
        Me.bFChange.TabIndex = 15
        Me.bFChange.TabStop = False
        Me.bFChange.Text = "Change..."
        Me.bFChange.UseVisualStyleBackColor = True
        '
        'tpath
        '
        Me.tpath.BackColor = System.Drawing.Color.White
        Me.tpath.Location = New System.Drawing.Point(8, 43)
        Me.tpath.Name = "tpath"
        Me.tpath.ReadOnly = True
        Me.tpath.Size = New System.Drawing.Size(250, 20)
        Me.tpath.TabIndex = 14
        Me.tpath.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(6, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Please select a contact folder"
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(4, 331)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 21
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCancel.Location = New System.Drawing.Point(213, 331)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 20
        Me.bCancel.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Enabled = False
        Me.bOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(289, 331)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 19
        Me.bOK.Text = "Start"
        Me.ToolTip.SetToolTip(Me.bOK, "Start moving")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'GRMove
        '
        Me.GRMove.BackColor = System.Drawing.Color.Transparent
        Me.GRMove.Controls.Add(Me.lto)
        Me.GRMove.Controls.Add(Me.probar)
        Me.GRMove.Controls.Add(Me.lstatus)
        Me.GRMove.Controls.Add(Me.Label11)
        Me.GRMove.Location = New System.Drawing.Point(4, 224)
        Me.GRMove.Name = "GRMove"
        Me.GRMove.Size = New System.Drawing.Size(357, 100)
        Me.GRMove.TabIndex = 22
        Me.GRMove.TabStop = False
        Me.GRMove.Text = "Moving contacts"
        Me.GRMove.Visible = False
        '
        'lto
        '
        Me.lto.BackColor = System.Drawing.Color.Transparent
        Me.lto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lto.Location = New System.Drawing.Point(3, 37)
        Me.lto.Name = "lto"
        Me.lto.Size = New System.Drawing.Size(351, 13)
        Me.lto.TabIndex = 24
        Me.lto.Text = "To folder :"
        Me.lto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'probar
        '
        Me.probar.Location = New System.Drawing.Point(7, 63)
        Me.probar.Name = "probar"
        Me.probar.Size = New System.Drawing.Size(343, 10)
        Me.probar.TabIndex = 23
        '
        'lstatus
        '
        Me.lstatus.AutoSize = True
        Me.lstatus.BackColor = System.Drawing.Color.Transparent
        Me.lstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatus.Location = New System.Drawing.Point(4, 76)
        Me.lstatus.Name = "lstatus"
        Me.lstatus.Size = New System.Drawing.Size(255, 13)
        Me.lstatus.TabIndex = 16
        Me.lstatus.Text = "Every contact information are included here"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(38, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(296, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Please wait while Phonebook moves the contacs..."
        '
        'BackgroundMove
        '
        '
        'FolderD
        '
        Me.FolderD.Description = "Choose a folder to store your contacts"
        '
        'tUpdate
        '
        Me.tUpdate.Interval = 250
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(357, 182)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Read before start"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(5, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(327, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Be sure to select a accessible folder which has read and write ability"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(4, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(322, 26)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "You can merge 2 contact folders by selecting the the other contact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "folder from here. Then click start "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(346, 26)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Also you can get the existing contacts (build with SoldaNix). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just select the relevant fol" & _
            "der. It automatically read those contacts there"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(4, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(351, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "You can select any of your folders in you local hard disk to store contacts"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(4, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(349, 26)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Here you can change your contact folder which includes all the relevant " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data about your contacts"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'fSetup
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCancel
        Me.ClientSize = New System.Drawing.Size(368, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GRMove)
        Me.Controls.Add(Me.GRSelect)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fSetup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GRSelect.ResumeLayout(False)
        Me.GRSelect.PerformLayout()
        Me.GRMove.ResumeLayout(False)
        Me.GRMove.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GRSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents bFChange As System.Windows.Forms.Button
    Friend WithEvents tpath As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents GRMove As System.Windows.Forms.GroupBox
    Friend WithEvents lstatus As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BackgroundMove As System.ComponentModel.BackgroundWorker
    Friend WithEvents probar As System.Windows.Forms.ProgressBar
    Friend WithEvents lto As System.Windows.Forms.Label
    Friend WithEvents FolderD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tUpdate As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
