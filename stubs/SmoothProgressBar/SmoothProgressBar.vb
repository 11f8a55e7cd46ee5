' Stand-in for the SmoothProgressBar control library that the program loads from its own resources;
' the library is not in the repository. A plain progress bar is enough for the disk usage window.
Namespace Tom
    Public Class SmoothProgressBar
        Inherits System.Windows.Forms.ProgressBar
    End Class
End Namespace
