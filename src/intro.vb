''' <summary>
''' Empty form class; the start-screen tests watch its default instance close.
''' </summary>
Public Class intro

End Class
