<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fView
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picBox = New System.Windows.Forms.PictureBox
        Me.lName = New System.Windows.Forms.Label
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBox
        '
        Me.picBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picBox.Name = "picBox"
        Me.picBox.TabStop = False
        '
        'lName
        '
        Me.lName.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(400, 24)
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 424)
        Me.Controls.Add(Me.picBox)
        Me.Controls.Add(Me.lName)
        Me.MinimizeBox = False
        Me.Name = "fView"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contact picture"
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picBox As System.Windows.Forms.PictureBox
    Friend WithEvents lName As System.Windows.Forms.Label
End Class
