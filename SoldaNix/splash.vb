''' <summary>
''' Shown modally by fMain_Load while the program starts; closes itself when its timer ticks.
''' </summary>
Public Class splash

    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tClose.Enabled = True
    End Sub

    Private Sub tClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tClose.Tick
        tClose.Enabled = False
        Me.Close()
    End Sub
End Class
