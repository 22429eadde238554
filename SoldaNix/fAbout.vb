''' <summary>
''' Shows the application's About details from its assembly info, the executable's own icon and the
''' process working set as a size label. Load fills every label once. bSize_Click recomputes the
''' size text, and each tUpdate tick calls it again, so the label follows memory use while the timer
''' runs. Both close buttons route through bOk_Click. F1 opens a help program with the /About switch
''' when that program exists under fMain.currpath.
''' </summary>
Public Class fAbout
    Private Sub fAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' The help program is launched only if it is present, so without a Help Desk folder F1
            ' does nothing.
            If My.Computer.FileSystem.FileExists(fMain.currpath + "\Help Desk\Help.exe") Then
                Shell(fMain.currpath + "\Help Desk\Help.exe /About", AppWinStyle.NormalFocus)
            End If
        End If
    End Sub
    Private Sub fAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Icon constructor picks the image in the resource closest to the requested size.
        bOk.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
        lDes.Text = My.Application.Info.Description
        lProduct.Text = ": " + My.Application.Info.ProductName
        lVersion.Text = ": " + My.Application.Info.Version.ToString
        lcopyright.Text = My.Application.Info.Copyright
        ' WorkingSet is in bytes. The chain divides by the largest power of 1024 that does not
        ' exceed it to choose a unit.
        Dim c As Double = My.Application.Info.WorkingSet
        If c < 1024 Then
            lSize.Text = c.ToString
            ' Text longer than five characters is cut to its first five. For example, 123456 bytes
            ' gives 120.5625 KB, shown as ": 120.5 KB".
            If lSize.Text.Length > 5 Then lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " Bytes"
        ElseIf c < 1024 * 1024 Then
            c = c / 1024
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " KB"
        ElseIf c < 1024 * 1024 * 1024 Then
            c = c / (1024 * 1024)
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " MB"
        Else
            c = c / (1024 * 1024 * 1024)
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then
                ' When the decimal point sits at index 5 or later, cutting at five would drop
                ' digits of the whole part, so the cut is made at the point instead.
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " GB"
                Else
                    lSize.Text = ": " + lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) + " GB"
                End If
            End If
        End If
        pIcon.BackgroundImage = System.Drawing.Icon.ExtractAssociatedIcon(Application.ExecutablePath).ToBitmap
    End Sub
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        ' Uses the same unit choice as the load step, but short values also get their unit, and
        ' the ": " prefix is added once at the end. For example, 5242880 bytes gives ": 5 MB".
        Dim c As Double = My.Application.Info.WorkingSet
        If c < 1024 Then
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " Bytes"
            Else
                lSize.Text = lSize.Text + " Bytes"
            End If
        ElseIf c < 1024 * 1024 Then
            c = c / 1024
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " KB"
            Else
                lSize.Text = lSize.Text + " KB"
            End If
        ElseIf c < 1024 * 1024 * 1024 Then
            c = c / (1024 * 1024)
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " MB"
            Else
                lSize.Text = lSize.Text + " MB"
            End If
        Else
            c = c / (1024 * 1024 * 1024)
            lSize.Text = c.ToString
            If lSize.Text.Length > 5 Then
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) + " GB"
                End If
            End If
        End If
        lSize.Text = ": " + lSize.Text
    End Sub
    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        Me.Close()
    End Sub
    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Delegates to bOk_Click so both buttons close the form the same way.
        bOk_Click(sender, e)
    End Sub
    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        ' Each tick reruns the size calculation, which refreshes lSize.
        bSize_Click(sender, e)
    End Sub
End Class
