''' <summary>
''' Other part defines the controls; both parts must keep this name.
''' </summary>
Public Class UpdatePlumbing


End Class
