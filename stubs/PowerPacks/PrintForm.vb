' Stand-in for the Visual Basic Power Packs PrintForm component (not to be had here): only the
' members that Phonebook's print dialog uses. Print draws the form as it stands and, by
' PrintAction, previews it, writes it to PrintFileName, or sends it to the printer.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Private ReadOnly document As New PrintDocument

        Public Sub New(container As IContainer)
            container.Add(Me)
            AddHandler document.PrintPage, AddressOf PrintPage
        End Sub

        ''' <summary>The form that is printed.</summary>
        Public Property Form As Form

        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        ''' <summary>The file written when PrintAction is PrintToFile.</summary>
        Public Property PrintFileName As String

        Public Property DocumentName As String
            Get
                Return document.DocumentName
            End Get
            Set(value As String)
                document.DocumentName = value
            End Set
        End Property

        ''' <summary>The printer; Nothing gives the default printer's settings.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return document.PrinterSettings
            End Get
            Set(value As PrinterSettings)
                document.PrinterSettings = value
            End Set
        End Property

        Public Sub Print()
            Select Case PrintAction
                Case PrintAction.PrintToPreview
                    Using preview As New PrintPreviewDialog With {.Document = document}
                        preview.ShowDialog()
                    End Using
                Case PrintAction.PrintToFile
                    Using picture = Snapshot()
                        picture.Save(PrintFileName)
                    End Using
                Case Else
                    document.Print()
            End Select
        End Sub

        ''' <summary>The form's client area as it is drawn on screen now.</summary>
        Private Function Snapshot() As Bitmap
            Dim picture As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Form.DrawToBitmap(picture, New Rectangle(Point.Empty, Form.ClientSize))
            DrawChildren(Form, picture, Point.Empty)
            Return picture
        End Function

        ''' <summary>Mono's DrawToBitmap paints a control without its children: this draws each
        ''' visible child at its place in the parent's client area (at origin), the back one first,
        ''' and then its own children.</summary>
        Private Shared Sub DrawChildren(parent As Control, picture As Bitmap, origin As Point)
            For i = parent.Controls.Count - 1 To 0 Step -1
                Dim child = parent.Controls(i)
                If child.Visible Then
                    Dim place As New Point(origin.X + child.Left, origin.Y + child.Top)
                    child.DrawToBitmap(picture, New Rectangle(place, child.Size))
                    ' The client area sits inside the child's border.
                    place.Offset((child.Width - child.ClientSize.Width) \ 2, (child.Height - child.ClientSize.Height) \ 2)
                    DrawChildren(child, picture, place)
                End If
            Next
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Using picture = Snapshot()
                e.Graphics.DrawImage(picture, e.MarginBounds.Location)
            End Using
        End Sub
    End Class
End Namespace
