''' <summary>
''' Empty form class that declares no members or behaviour.
''' </summary>
Public Class fPic

End Class
