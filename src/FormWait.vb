''' <summary>
''' Shown while Module1.rentabilidad recalculates; its label names the step in progress.
''' </summary>
Public Class FormWait
End Class
