''' <summary>
''' Merges with the designer partial class, which supplies Form and controls.
''' </summary>
Public Class CarpenteryUpdate

End Class
