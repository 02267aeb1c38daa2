''' <summary>
''' The program's shared state: the order, its discounts, and what the last window handed back.
''' </summary>
Module glbls
    ' True once a window closes through its OK or Back button.
    Public bOK As Boolean
    ' The percentage that the CategoryChange dialog hands back.
    Public iCatChange As Integer
    Public cDiscountDetails As New DiscountDetails
    Public cOrderDetails As New OrderDetails
End Module
