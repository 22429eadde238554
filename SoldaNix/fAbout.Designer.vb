<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAbout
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAbout))
        Me.bSize = New System.Windows.Forms.Button()
        Me.lcopyright = New System.Windows.Forms.Label()
        Me.lDeployment = New System.Windows.Forms.Label()
        Me.lSize = New System.Windows.Forms.Label()
        Me.lVersion = New System.Windows.Forms.Label()
        Me.lAuthor = New System.Windows.Forms.Label()
        Me.lProduct = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lDes = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bOk = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pIcon = New System.Windows.Forms.PictureBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bSize
        '
        Me.bSize.Location = New System.Drawing.Point(158, 3)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(40, 23)
        Me.bSize.TabIndex = 63
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'lcopyright
        '
        Me.lcopyright.AutoSize = True
        Me.lcopyright.BackColor = System.Drawing.Color.Transparent
        Me.lcopyright.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcopyright.ForeColor = System.Drawing.Color.Black
        Me.lcopyright.Location = New System.Drawing.Point(3, 220)
        Me.lcopyright.Name = "lcopyright"
        Me.lcopyright.Size = New System.Drawing.Size(72, 15)
        Me.lcopyright.TabIndex = 62
        Me.lcopyright.Text = "Deployment"
        '
        'lDeployment
        '
        Me.lDeployment.AutoSize = True
        Me.lDeployment.BackColor = System.Drawing.Color.Transparent
        Me.lDeployment.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDeployment.ForeColor = System.Drawing.Color.Black
        Me.lDeployment.Location = New System.Drawing.Point(113, 184)
        Me.lDeployment.Name = "lDeployment"
        Me.lDeployment.Size = New System.Drawing.Size(185, 15)
        Me.lDeployment.TabIndex = 61
        Me.lDeployment.Text = ": From 03:09:2008 to 21:01:2010"
        '
        'lSize
        '
        Me.lSize.AutoSize = True
        Me.lSize.BackColor = System.Drawing.Color.Transparent
        Me.lSize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSize.ForeColor = System.Drawing.Color.Black
        Me.lSize.Location = New System.Drawing.Point(113, 166)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(88, 15)
        Me.lSize.TabIndex = 60
        Me.lSize.Text = "Memory Usage"
        '
        'lVersion
        '
        Me.lVersion.AutoSize = True
        Me.lVersion.BackColor = System.Drawing.Color.Transparent
        Me.lVersion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVersion.ForeColor = System.Drawing.Color.Black
        Me.lVersion.Location = New System.Drawing.Point(113, 148)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(49, 15)
        Me.lVersion.TabIndex = 59
        Me.lVersion.Text = "Version"
        '
        'lAuthor
        '
        Me.lAuthor.AutoSize = True
        Me.lAuthor.BackColor = System.Drawing.Color.Transparent
        Me.lAuthor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAuthor.ForeColor = System.Drawing.Color.Black
        Me.lAuthor.Location = New System.Drawing.Point(113, 130)
        Me.lAuthor.Name = "lAuthor"
        Me.lAuthor.Size = New System.Drawing.Size(118, 15)
        Me.lAuthor.TabIndex = 58
        Me.lAuthor.Text = ": J. Doe"
        '
        'lProduct
        '
        Me.lProduct.AutoSize = True
        Me.lProduct.BackColor = System.Drawing.Color.Transparent
        Me.lProduct.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProduct.ForeColor = System.Drawing.Color.Black
        Me.lProduct.Location = New System.Drawing.Point(113, 112)
        Me.lProduct.Name = "lProduct"
        Me.lProduct.Size = New System.Drawing.Size(84, 15)
        Me.lProduct.TabIndex = 57
        Me.lProduct.Text = "Product Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Deployment"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 15)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Memory Usage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 15)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Version"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Author"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Product Name"
        '
        'lDes
        '
        Me.lDes.BackColor = System.Drawing.Color.Transparent
        Me.lDes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDes.ForeColor = System.Drawing.Color.Black
        Me.lDes.Location = New System.Drawing.Point(100, 69)
        Me.lDes.Name = "lDes"
        Me.lDes.Size = New System.Drawing.Size(285, 34)
        Me.lDes.TabIndex = 51
        Me.lDes.Text = "DalmeVia"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(338, 212)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 47
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.pClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(391, 0)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 46
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(285, 5)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 45
        Me.X.Visible = False
        '
        'tUpdate
        '
        Me.tUpdate.Enabled = True
        Me.tUpdate.Interval = 1000
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(212, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 26)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Phonebook"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Brush Script MT", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(95, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 43)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Alrotro"
        '
        'pIcon
        '
        Me.pIcon.BackColor = System.Drawing.Color.Transparent
        Me.pIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pIcon.Location = New System.Drawing.Point(27, 35)
        Me.pIcon.Name = "pIcon"
        Me.pIcon.Size = New System.Drawing.Size(52, 52)
        Me.pIcon.TabIndex = 48
        Me.pIcon.TabStop = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(344, 5)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 44
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(239, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 43
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 18)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "About"
        '
        'fAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(414, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.lcopyright)
        Me.Controls.Add(Me.lDeployment)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.lVersion)
        Me.Controls.Add(Me.lAuthor)
        Me.Controls.Add(Me.lProduct)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lDes)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pIcon)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bSize As System.Windows.Forms.Button
    Friend WithEvents lcopyright As System.Windows.Forms.Label
    Friend WithEvents lDeployment As System.Windows.Forms.Label
    Friend WithEvents lSize As System.Windows.Forms.Label
    Friend WithEvents lVersion As System.Windows.Forms.Label
    Friend WithEvents lAuthor As System.Windows.Forms.Label
    Friend WithEvents lProduct As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lDes As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents tUpdate As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
