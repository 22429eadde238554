<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fProp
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
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.lTitle = New System.Windows.Forms.Label()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bOK = New System.Windows.Forms.Button()
        Me.bLoad = New System.Windows.Forms.Button()
        Me.pEditB = New System.Windows.Forms.PictureBox()
        Me.pEditBox = New System.Windows.Forms.PictureBox()
        Me.lfname = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lcreated = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lmodified = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lpsize = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lFsize = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkHid = New System.Windows.Forms.CheckBox()
        Me.bSize = New System.Windows.Forms.Button()
        Me.lSize = New System.Windows.Forms.TextBox()
        Me.llocation = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(99, 7)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 16
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(165, 7)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 15
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(207, 4)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 14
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
        Me.bclose.Location = New System.Drawing.Point(277, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 12
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'lTitle
        '
        Me.lTitle.AutoSize = True
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.Location = New System.Drawing.Point(2, 9)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(95, 18)
        Me.lTitle.TabIndex = 13
        Me.lTitle.Text = "Properties : "
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCancel.Location = New System.Drawing.Point(146, 354)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(76, 23)
        Me.bCancel.TabIndex = 18
        Me.bCancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(223, 354)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(76, 23)
        Me.bOK.TabIndex = 17
        Me.bOK.Text = "Apply"
        Me.ToolTip.SetToolTip(Me.bOK, "Apply changes")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bLoad
        '
        Me.bLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLoad.Location = New System.Drawing.Point(3, 354)
        Me.bLoad.Name = "bLoad"
        Me.bLoad.Size = New System.Drawing.Size(76, 23)
        Me.bLoad.TabIndex = 20
        Me.bLoad.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bLoad, "Refresh information")
        Me.bLoad.UseVisualStyleBackColor = True
        '
        'pEditB
        '
        Me.pEditB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pEditB.Location = New System.Drawing.Point(145, 154)
        Me.pEditB.Name = "pEditB"
        Me.pEditB.Size = New System.Drawing.Size(10, 10)
        Me.pEditB.TabIndex = 60
        Me.pEditB.TabStop = False
        '
        'pEditBox
        '
        Me.pEditBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pEditBox.BackColor = System.Drawing.Color.Transparent
        Me.pEditBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pEditBox.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pEditBox.Location = New System.Drawing.Point(73, 33)
        Me.pEditBox.Name = "pEditBox"
        Me.pEditBox.Size = New System.Drawing.Size(154, 142)
        Me.pEditBox.TabIndex = 61
        Me.pEditBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.pEditBox, "Contact image")
        '
        'lfname
        '
        Me.lfname.AutoSize = True
        Me.lfname.BackColor = System.Drawing.Color.Transparent
        Me.lfname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfname.Location = New System.Drawing.Point(96, 188)
        Me.lfname.Name = "lfname"
        Me.lfname.Size = New System.Drawing.Size(62, 15)
        Me.lfname.TabIndex = 63
        Me.lfname.Text = "Full Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 188)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 15)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "Full Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Location"
        '
        'lcreated
        '
        Me.lcreated.AutoSize = True
        Me.lcreated.BackColor = System.Drawing.Color.Transparent
        Me.lcreated.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcreated.Location = New System.Drawing.Point(96, 229)
        Me.lcreated.Name = "lcreated"
        Me.lcreated.Size = New System.Drawing.Size(62, 15)
        Me.lcreated.TabIndex = 67
        Me.lcreated.Text = "Full Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 229)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 15)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Created on"
        '
        'lmodified
        '
        Me.lmodified.AutoSize = True
        Me.lmodified.BackColor = System.Drawing.Color.Transparent
        Me.lmodified.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lmodified.Location = New System.Drawing.Point(96, 250)
        Me.lmodified.Name = "lmodified"
        Me.lmodified.Size = New System.Drawing.Size(62, 15)
        Me.lmodified.TabIndex = 69
        Me.lmodified.Text = "Full Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 250)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 15)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Modified on"
        '
        'lpsize
        '
        Me.lpsize.AutoSize = True
        Me.lpsize.BackColor = System.Drawing.Color.Transparent
        Me.lpsize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpsize.Location = New System.Drawing.Point(96, 291)
        Me.lpsize.Name = "lpsize"
        Me.lpsize.Size = New System.Drawing.Size(62, 15)
        Me.lpsize.TabIndex = 73
        Me.lpsize.Text = "Full Name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 15)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Picture size"
        '
        'lFsize
        '
        Me.lFsize.AutoSize = True
        Me.lFsize.BackColor = System.Drawing.Color.Transparent
        Me.lFsize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFsize.Location = New System.Drawing.Point(96, 270)
        Me.lFsize.Name = "lFsize"
        Me.lFsize.Size = New System.Drawing.Size(62, 15)
        Me.lFsize.TabIndex = 71
        Me.lFsize.Text = "Full Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 15)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Contact size"
        '
        'chkHid
        '
        Me.chkHid.AutoSize = True
        Me.chkHid.BackColor = System.Drawing.Color.Transparent
        Me.chkHid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHid.Location = New System.Drawing.Point(5, 325)
        Me.chkHid.Name = "chkHid"
        Me.chkHid.Size = New System.Drawing.Size(227, 17)
        Me.chkHid.TabIndex = 74
        Me.chkHid.Text = "Make this contact folder as a hidden folder"
        Me.chkHid.UseVisualStyleBackColor = False
        '
        'bSize
        '
        Me.bSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSize.Location = New System.Drawing.Point(207, 206)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(92, 23)
        Me.bSize.TabIndex = 75
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'lSize
        '
        Me.lSize.Location = New System.Drawing.Point(199, 261)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(100, 20)
        Me.lSize.TabIndex = 76
        Me.lSize.Visible = False
        '
        'llocation
        '
        Me.llocation.BackColor = System.Drawing.Color.White
        Me.llocation.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llocation.Location = New System.Drawing.Point(98, 206)
        Me.llocation.Name = "llocation"
        Me.llocation.ReadOnly = True
        Me.llocation.Size = New System.Drawing.Size(190, 23)
        Me.llocation.TabIndex = 77
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'fProp
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCancel
        Me.ClientSize = New System.Drawing.Size(301, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.llocation)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.chkHid)
        Me.Controls.Add(Me.lpsize)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lFsize)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lmodified)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lcreated)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lfname)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.pEditB)
        Me.Controls.Add(Me.pEditBox)
        Me.Controls.Add(Me.bLoad)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.lTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fProp"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pEditB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEditBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents bLoad As System.Windows.Forms.Button
    Friend WithEvents pEditB As System.Windows.Forms.PictureBox
    Friend WithEvents pEditBox As System.Windows.Forms.PictureBox
    Friend WithEvents lfname As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lcreated As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lmodified As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lpsize As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lFsize As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkHid As System.Windows.Forms.CheckBox
    Friend WithEvents bSize As System.Windows.Forms.Button
    Friend WithEvents lSize As System.Windows.Forms.TextBox
    Friend WithEvents llocation As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
