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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.litem = New System.Windows.Forms.Label
        Me.tValue = New System.Windows.Forms.TextBox
        Me.bclose = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.bEdit = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tFile = New System.Windows.Forms.TextBox
        Me.pbox = New System.Windows.Forms.PictureBox
        Me.picB = New System.Windows.Forms.PictureBox
        CType(Me.pbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'litem
        '
        Me.litem.AutoSize = True
        Me.litem.BackColor = System.Drawing.Color.Transparent
        Me.litem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.litem.Location = New System.Drawing.Point(3, 9)
        Me.litem.Name = "litem"
        Me.litem.Size = New System.Drawing.Size(71, 18)
        Me.litem.TabIndex = 20
        Me.litem.Text = "Full Name"
        '
        'tValue
        '
        Me.tValue.BackColor = System.Drawing.Color.White
        Me.tValue.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tValue.Location = New System.Drawing.Point(7, 30)
        Me.tValue.Multiline = True
        Me.tValue.Name = "tValue"
        Me.tValue.ReadOnly = True
        Me.tValue.Size = New System.Drawing.Size(379, 91)
        Me.tValue.TabIndex = 3
        Me.tValue.TabStop = False
        Me.tValue.Text = "Name"
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = Global.ContactViewer.My.Resources.Resources.pClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(364, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 6
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(223, 2)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 25
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(282, 2)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 24
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(177, 2)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 23
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'bEdit
        '
        Me.bEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bEdit.Location = New System.Drawing.Point(6, 127)
        Me.bEdit.Name = "bEdit"
        Me.bEdit.Size = New System.Drawing.Size(75, 23)
        Me.bEdit.TabIndex = 2
        Me.bEdit.Text = "     Edit"
        Me.bEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bEdit, "Edit this detail")
        Me.bEdit.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(311, 127)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 1
        Me.bOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'tFile
        '
        Me.tFile.Location = New System.Drawing.Point(12, 74)
        Me.tFile.Name = "tFile"
        Me.tFile.Size = New System.Drawing.Size(366, 20)
        Me.tFile.TabIndex = 26
        Me.tFile.Visible = False
        '
        'pbox
        '
        Me.pbox.BackColor = System.Drawing.Color.Transparent
        Me.pbox.BackgroundImage = Global.ContactViewer.My.Resources.Resources.Loading
        Me.pbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbox.Location = New System.Drawing.Point(7, 30)
        Me.pbox.Name = "pbox"
        Me.pbox.Size = New System.Drawing.Size(116, 91)
        Me.pbox.TabIndex = 27
        Me.pbox.TabStop = False
        Me.pbox.Visible = False
        '
        'picB
        '
        Me.picB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picB.Location = New System.Drawing.Point(57, 110)
        Me.picB.Name = "picB"
        Me.picB.Size = New System.Drawing.Size(4, 5)
        Me.picB.TabIndex = 28
        Me.picB.TabStop = False
        Me.picB.Visible = False
        '
        'fMain
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = Global.ContactViewer.My.Resources.Resources.NewBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(390, 156)
        Me.Controls.Add(Me.picB)
        Me.Controls.Add(Me.pbox)
        Me.Controls.Add(Me.tFile)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.litem)
        Me.Controls.Add(Me.bEdit)
        Me.Controls.Add(Me.tValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contact Viewer"
        CType(Me.pbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents litem As System.Windows.Forms.Label
    Friend WithEvents tValue As System.Windows.Forms.TextBox
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bEdit As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tFile As System.Windows.Forms.TextBox
    Friend WithEvents pbox As System.Windows.Forms.PictureBox
    Friend WithEvents picB As System.Windows.Forms.PictureBox

End Class
