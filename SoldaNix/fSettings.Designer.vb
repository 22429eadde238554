<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.bFChange = New System.Windows.Forms.Button
        Me.tpath = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.pEditB = New System.Windows.Forms.PictureBox
        Me.pEditBox = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.bPChange = New System.Windows.Forms.Button
        Me.tdefault = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.chktop = New System.Windows.Forms.CheckBox
        Me.chkPicture = New System.Windows.Forms.CheckBox
        Me.Bde = New System.Windows.Forms.Button
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkWhat = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(223, 7)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 11
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(282, 7)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 10
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(177, 7)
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
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(361, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 6
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 18)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Settings : SoldaNix"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.bFChange)
        Me.GroupBox1.Controls.Add(Me.tpath)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 119)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contact folder"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(6, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Every contact information are included here"
        '
        'bFChange
        '
        Me.bFChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFChange.Location = New System.Drawing.Point(276, 59)
        Me.bFChange.Name = "bFChange"
        Me.bFChange.Size = New System.Drawing.Size(92, 23)
        Me.bFChange.TabIndex = 2
        Me.bFChange.Text = "Change..."
        Me.ToolTip.SetToolTip(Me.bFChange, "Change the contact folder")
        Me.bFChange.UseVisualStyleBackColor = True
        '
        'tpath
        '
        Me.tpath.BackColor = System.Drawing.Color.White
        Me.tpath.Location = New System.Drawing.Point(6, 61)
        Me.tpath.Name = "tpath"
        Me.tpath.ReadOnly = True
        Me.tpath.Size = New System.Drawing.Size(264, 20)
        Me.tpath.TabIndex = 2
        Me.tpath.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Current folder"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(6, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "You can change the contact folder here"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.pEditB)
        Me.GroupBox2.Controls.Add(Me.pEditBox)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.bPChange)
        Me.GroupBox2.Controls.Add(Me.tdefault)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(374, 194)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Default Picture"
        '
        'pEditB
        '
        Me.pEditB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pEditB.Location = New System.Drawing.Point(183, 104)
        Me.pEditB.Name = "pEditB"
        Me.pEditB.Size = New System.Drawing.Size(10, 10)
        Me.pEditB.TabIndex = 60
        Me.pEditB.TabStop = False
        '
        'pEditBox
        '
        Me.pEditBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditBox.BackColor = System.Drawing.Color.Black
        Me.pEditBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEditBox.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pEditBox.Location = New System.Drawing.Point(138, 37)
        Me.pEditBox.Name = "pEditBox"
        Me.pEditBox.Size = New System.Drawing.Size(99, 88)
        Me.pEditBox.TabIndex = 61
        Me.pEditBox.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(5, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(362, 26)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "When you reset the contact picture, this picture will be loaded automatically" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after reset"
        '
        'bPChange
        '
        Me.bPChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bPChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bPChange.Location = New System.Drawing.Point(275, 130)
        Me.bPChange.Name = "bPChange"
        Me.bPChange.Size = New System.Drawing.Size(92, 23)
        Me.bPChange.TabIndex = 3
        Me.bPChange.Text = "Change..."
        Me.ToolTip.SetToolTip(Me.bPChange, "Change the default picture")
        Me.bPChange.UseVisualStyleBackColor = True
        '
        'tdefault
        '
        Me.tdefault.BackColor = System.Drawing.Color.White
        Me.tdefault.Location = New System.Drawing.Point(5, 132)
        Me.tdefault.Name = "tdefault"
        Me.tdefault.ReadOnly = True
        Me.tdefault.Size = New System.Drawing.Size(264, 20)
        Me.tdefault.TabIndex = 2
        Me.tdefault.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(56, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Current picture"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(6, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(255, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Default picture will be loaded when adding a contact"
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.Location = New System.Drawing.Point(229, 444)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 4
        Me.bCancel.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel changes")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(305, 444)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 1
        Me.bOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOK, "Save changes")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(5, 444)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 5
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'chktop
        '
        Me.chktop.AutoSize = True
        Me.chktop.BackColor = System.Drawing.Color.Transparent
        Me.chktop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chktop.Location = New System.Drawing.Point(6, 369)
        Me.chktop.Name = "chktop"
        Me.chktop.Size = New System.Drawing.Size(307, 17)
        Me.chktop.TabIndex = 18
        Me.chktop.Text = "Show the Phonebook top of everything (Always on the top) "
        Me.chktop.UseVisualStyleBackColor = False
        '
        'chkPicture
        '
        Me.chkPicture.AutoSize = True
        Me.chkPicture.BackColor = System.Drawing.Color.Transparent
        Me.chkPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPicture.Location = New System.Drawing.Point(6, 385)
        Me.chkPicture.Name = "chkPicture"
        Me.chkPicture.Size = New System.Drawing.Size(227, 17)
        Me.chkPicture.TabIndex = 19
        Me.chkPicture.Text = "Show contact image in contact information"
        Me.chkPicture.UseVisualStyleBackColor = False
        '
        'Bde
        '
        Me.Bde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bde.Location = New System.Drawing.Point(5, 419)
        Me.Bde.Name = "Bde"
        Me.Bde.Size = New System.Drawing.Size(75, 23)
        Me.Bde.TabIndex = 20
        Me.Bde.Text = "Default"
        Me.ToolTip.SetToolTip(Me.Bde, "Restore default settings")
        Me.Bde.UseVisualStyleBackColor = True
        '
        'OpenD
        '
        Me.OpenD.Filter = "Picture files (*.jpg, *.bmp)|*.jpg;*.bmp"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'chkWhat
        '
        Me.chkWhat.AutoSize = True
        Me.chkWhat.BackColor = System.Drawing.Color.Transparent
        Me.chkWhat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWhat.Location = New System.Drawing.Point(6, 402)
        Me.chkWhat.Name = "chkWhat"
        Me.chkWhat.Size = New System.Drawing.Size(159, 17)
        Me.chkWhat.TabIndex = 21
        Me.chkWhat.Text = "Show what is new at startup"
        Me.chkWhat.UseVisualStyleBackColor = False
        '
        'fSettings
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(385, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkWhat)
        Me.Controls.Add(Me.Bde)
        Me.Controls.Add(Me.chkPicture)
        Me.Controls.Add(Me.chktop)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tpath As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bFChange As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bPChange As System.Windows.Forms.Button
    Friend WithEvents tdefault As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents chktop As System.Windows.Forms.CheckBox
    Friend WithEvents chkPicture As System.Windows.Forms.CheckBox
    Friend WithEvents Bde As System.Windows.Forms.Button
    Friend WithEvents pEditB As System.Windows.Forms.PictureBox
    Friend WithEvents pEditBox As System.Windows.Forms.PictureBox
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents chkWhat As System.Windows.Forms.CheckBox
End Class
