' Partial part of the main window form: it declares the form's controls and menus as WithEvents
' fields, keeps three Boolean flags and the executable's folder as instance state, and manages
' creation and teardown. Field initializers, including currpath, run before the constructor body,
' which then calls InitializeComponent. Dispose releases the designer's component container before
' handing off to the base Form, so event handlers in other parts of this partial class work
' against controls that exist for the form's whole lifetime.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region "Variables & Form functions"

    ''' <summary>
    ''' Three instance flags declared on one line; every new form starts with accepted False and
    ''' with add and saved True, and they change only where code assigns them.
    ''' </summary>
    Dim accepted As Boolean = False, add As Boolean = True, saved As Boolean = True
    ''' <summary>
    ''' Evaluated once when the form is constructed, before the body of New runs. GetParentPath
    ''' drops the last path segment, so an executable at C:\Book\Phonebook.exe gives C:\Book with no
    ''' trailing backslash; a separator must be added before joining a file name to it.
    ''' </summary>
    Friend currpath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    ''' <summary>
    ''' Because field initializers have already run when InitializeComponent is called, currpath and
    ''' the flags hold their starting values while the controls are being created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when no designer component needed a container, so the check avoids
        ' calling Dispose on nothing; when disposing is False, as on the finalizer path, managed
        ' objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs unconditionally, in both the disposing and finalizer paths, so the base Form always
        ' releases its window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class bind to these controls with Handles
    ''' clauses; assigning a new object to one of these fields moves those handlers onto the new
    ''' object.
    ''' </summary>
    Friend WithEvents bclear As System.Windows.Forms.Button
    Friend WithEvents pEditBox As System.Windows.Forms.PictureBox
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lHome As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tHome As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lAddress As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ItemMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuTitle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menusep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menusep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bResize As System.Windows.Forms.Button
    Friend WithEvents tPicPath As System.Windows.Forms.TextBox
    Friend WithEvents bGO As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Tup As System.Windows.Forms.TextBox
    Friend WithEvents pIcon As System.Windows.Forms.PictureBox
    Friend WithEvents bClose As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can read and change the
    ''' form's controls directly.
    ''' </summary>
    Friend WithEvents tmrStartup As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem

End Class
