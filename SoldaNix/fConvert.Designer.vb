<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fConvert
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
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GRUpdate = New System.Windows.Forms.GroupBox
        Me.probar = New System.Windows.Forms.ProgressBar
        Me.lstatus = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.bHelp = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.ListB = New System.Windows.Forms.ListBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GRUpdate.SuspendLayout()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(186, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 16
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(245, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 15
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(226, 9)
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
        Me.bclose.Location = New System.Drawing.Point(310, 1)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 13
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 18)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Update contact information"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(0, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(327, 26)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "This will convert contact information from ealier versions to Alrotro " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phonebook 2.0 version and debug contacts."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(0, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Click start to check and update..."
        '
        'GRUpdate
        '
        Me.GRUpdate.BackColor = System.Drawing.Color.Transparent
        Me.GRUpdate.Controls.Add(Me.probar)
        Me.GRUpdate.Controls.Add(Me.lstatus)
        Me.GRUpdate.Controls.Add(Me.Label11)
        Me.GRUpdate.Location = New System.Drawing.Point(5, 98)
        Me.GRUpdate.Name = "GRUpdate"
        Me.GRUpdate.Size = New System.Drawing.Size(324, 100)
        Me.GRUpdate.TabIndex = 19
        Me.GRUpdate.TabStop = False
        Me.GRUpdate.Text = "Update"
        Me.GRUpdate.Visible = False
        '
        'probar
        '
        Me.probar.Location = New System.Drawing.Point(8, 51)
        Me.probar.Name = "probar"
        Me.probar.Size = New System.Drawing.Size(312, 10)
        Me.probar.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.probar, "Progress of cnverting")
        '
        'lstatus
        '
        Me.lstatus.AutoSize = True
        Me.lstatus.BackColor = System.Drawing.Color.Transparent
        Me.lstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatus.Location = New System.Drawing.Point(6, 64)
        Me.lstatus.Name = "lstatus"
        Me.lstatus.Size = New System.Drawing.Size(273, 13)
        Me.lstatus.TabIndex = 26
        Me.lstatus.Text = "Checking the versions of contact information..."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(241, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Please wait while update your contacts..."
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 201)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(92, 23)
        Me.bHelp.TabIndex = 24
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCancel.Location = New System.Drawing.Point(139, 200)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(92, 23)
        Me.bCancel.TabIndex = 23
        Me.bCancel.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel and close")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(237, 201)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(92, 23)
        Me.bOK.TabIndex = 22
        Me.bOK.Text = "Start"
        Me.ToolTip.SetToolTip(Me.bOK, "Start converting")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.FormattingEnabled = True
        Me.ListB.Location = New System.Drawing.Point(1, 237)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(326, 121)
        Me.ListB.TabIndex = 25
        Me.ListB.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Snow
        Me.ToolTip.ShowAlways = True
        '
        'fConvert
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCancel
        Me.ClientSize = New System.Drawing.Size(333, 232)
        Me.ControlBox = False
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.GRUpdate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fConvert"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GRUpdate.ResumeLayout(False)
        Me.GRUpdate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GRUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents probar As System.Windows.Forms.ProgressBar
    Friend WithEvents lstatus As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
