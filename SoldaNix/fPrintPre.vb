' Prepares and prints one contact's details shown on this form. On load, empty labels are hidden
' along with their companion labels, the document and output file names are taken from lName, and
' the file options follow chkFile. Both print and preview first shrink the form to Panel1 and dock
' the panel to fill it. A real print is then carried out by tPrint's tick, which prints once and
' closes the form.
Imports System.Drawing.Printing

Public Class fPrintPre

#Region "Functions and methords"

    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click

        Me.Close()

    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click

        Call Bcancel_Click(sender, e)

    End Sub

    Private Sub fPrintPre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F1 Then

            ' Help is launched only when the executable exists under the application path, so a
            ' missing help program makes F1 do nothing.
            If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then

                Shell(fMain.currpath & "\Help Desk\Help.exe /Print", AppWinStyle.NormalFocus)

            End If
        End If

    End Sub

    Private Sub fPrintPre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The timer stays off until bPrint arms it; otherwise the form would print and close right
        ' after opening.
        tPrint.Enabled = False

        Call bPSelect_Click(sender, e)

        TDocName.Text = lName.Text
        tPFName.Text = lName.Text

        ' Called so that grOptions matches chkFile's starting state before any user change.
        Call chkFile_CheckedChanged(sender, e)

        bPrint.Image = New Icon(My.Resources.Print, 3, 3).ToBitmap

    End Sub

    'for form moving
    Private Sub fPrintPre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        ' MouseDown stores the press point as text in X and Y, and disables sys to mark a drag.
        ' MouseUp then moves the form by the difference between the release and press points.
        ' Pressed at (10, 20) and released at (50, 25), the form moves 40 right and 5 down.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub fPrintPre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If

    End Sub

    Private Sub bPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPrint.Click

        ' Shifting the form by Panel1's offset before resizing it to Panel1's size keeps the panel
        ' where it was on screen. With Panel1 at (12, 40), the form moves 12 right and 40 down.
        Me.Top = Me.Top + Panel1.Top
        Me.Left = Me.Left + Panel1.Left

        Me.Size = Panel1.Size

        Me.Panel1.Dock = DockStyle.Fill

        If chkFile.Checked = True Then

            Printer.PrintAction = System.Drawing.Printing.PrintAction.PrintToFile

        Else

            Printer.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter

        End If

        Printer.DocumentName = TDocName.Text

        Printer.PrintFileName = tPFName.Text

        ' The print itself happens on the next tick, after the form has been resized.
        tPrint.Enabled = True

    End Sub

    Private Sub bPSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPSelect.Click

        ' In Visual Basic, a String compared with Nothing is also equal to an empty string, so
        ' blank fields are hidden together with their paired label. Nothing here makes them
        ' visible again.
        If lFName.Text = Nothing Then

            lFName.Visible = False
            lFName2.Visible = False

        End If

        If lMobile.Text = Nothing Then

            lMobile.Visible = False
            lMobile2.Visible = False

        End If

        If lHome.Text = Nothing Then

            lHome.Visible = False
            lHome2.Visible = False

        End If

        If lOther.Text = Nothing Then

            lOther.Visible = False
            lOther2.Visible = False

        End If

        If lAddress.Text = Nothing Then

            lAddress.Visible = False
            lAddress2.Visible = False

        End If

        If lEmail.Text = Nothing Then

            lEmail.Visible = False
            lEmail2.Visible = False

        End If

        If lDes.Text = Nothing Then

            lDes.Visible = False
            lDes2.Visible = False

        End If

    End Sub

    Private Sub lFName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lFName.Click

    End Sub

    Private Sub tPrint_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tPrint.Tick

        ' Disabled first so that the tick runs only once.
        tPrint.Enabled = False


        Try
            Printer.Print()
        Catch ex As Exception
            ' The failure is reported, but the form still closes below.
            MsgBox("Could not print this contact", vbInformation, "Alrotro Contact Printer")
        End Try

        Me.Close()

    End Sub

    Private Sub bPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPre.Click

        Me.Top = Me.Top + Panel1.Top
        Me.Left = Me.Left + Panel1.Left

        Me.Size = Panel1.Size

        Me.Panel1.Dock = DockStyle.Fill

        ' Preview runs straight away. Unlike bPrint, it does not go through the timer and leaves
        ' the form open.
        Printer.PrintAction = PrintAction.PrintToPreview

        Printer.Print()

    End Sub

    Private Sub chkFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFile.CheckedChanged

        If chkFile.Checked = True Then

            ' The file options can be used only when printing to file is chosen.
            grOptions.Enabled = True

        Else

            grOptions.Enabled = False

        End If

    End Sub

#End Region

End Class
