''' <summary>
''' The ten name and price boxes and the OK button are declared in the designer partial.
''' </summary>
Public Class UpdateLightning

End Class
