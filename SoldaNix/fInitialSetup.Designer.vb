<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInitialSetup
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
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bOK = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GRSelect = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.bFChange = New System.Windows.Forms.Button()
        Me.tpath = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FolderD = New System.Windows.Forms.FolderBrowserDialog()
        Me.GRSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 323)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(92, 23)
        Me.bHelp.TabIndex = 35
        Me.bHelp.Text = "Help"
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCancel.Location = New System.Drawing.Point(173, 323)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(92, 23)
        Me.bCancel.TabIndex = 34
        Me.bCancel.Text = "Close"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(272, 323)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(92, 23)
        Me.bOK.TabIndex = 33
        Me.bOK.Text = "Start"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 18)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Read before start"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(10, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(327, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Be sure to select a accessible folder which has read and write ability"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(9, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(348, 26)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Also you can get the existing contacts (build with version 1.6 or greater). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just select " & _
            "the relevant folder. It automatically read those contacts there"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(9, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(348, 26)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Also you can get the existing contacts (build with version 1.6 or greater). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just select " & _
            "the relevant folder. It automatically read those contacts."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(351, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "You can select any of your folders in you local hard disk to store contacts"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(9, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(349, 26)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Here you can change your contact folder which includes all the relevant " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data about your" & _
            " contacts"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(219, 5)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 26
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(278, 5)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 25
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(173, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 24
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
        Me.bclose.Location = New System.Drawing.Point(340, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 23
        Me.bclose.TabStop = False
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(249, 18)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Initial Setup : SoldaNix"
        '
        'GRSelect
        '
        Me.GRSelect.BackColor = System.Drawing.Color.Transparent
        Me.GRSelect.Controls.Add(Me.Label9)
        Me.GRSelect.Controls.Add(Me.bFChange)
        Me.GRSelect.Controls.Add(Me.tpath)
        Me.GRSelect.Location = New System.Drawing.Point(5, 56)
        Me.GRSelect.Name = "GRSelect"
        Me.GRSelect.Size = New System.Drawing.Size(357, 67)
        Me.GRSelect.TabIndex = 36
        Me.GRSelect.TabStop = False
        Me.GRSelect.Text = "Contact folder"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(5, 42)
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
        Me.bFChange.Location = New System.Drawing.Point(259, 18)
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
        Me.tpath.Location = New System.Drawing.Point(7, 19)
        Me.tpath.Name = "tpath"
        Me.tpath.ReadOnly = True
        Me.tpath.Size = New System.Drawing.Size(250, 20)
        Me.tpath.TabIndex = 14
        Me.tpath.TabStop = False
        Me.tpath.Text = "C:\Alrotro"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(2, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 18)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Select a folder as contact folder"
        '
        'FolderD
        '
        Me.FolderD.Description = "Choose a folder to store your contacts"
        '
        'fInitialSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(365, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GRSelect)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "fInitialSetup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GRSelect.ResumeLayout(False)
        Me.GRSelect.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GRSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bFChange As System.Windows.Forms.Button
    Friend WithEvents tpath As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FolderD As System.Windows.Forms.FolderBrowserDialog
End Class
