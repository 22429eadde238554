''' <summary>
''' The contact picture shown large: picBox.BackgroundImage and lName are set by
''' fMain.picBox_Click before it is shown.
''' </summary>
Public Class fView

End Class
