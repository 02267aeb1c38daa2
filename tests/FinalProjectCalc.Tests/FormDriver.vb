<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the windows as a user does. A modal dialog blocks the click that opens it, so the answer
''' is given from a timer that runs inside the dialog's own message loop. Nothing is asserted there:
''' the answers note what they saw, and the test asserts once the click returns.
''' </summary>
Module FormDriver
    Public iMessagesClosed As Integer

    ''' <summary>
    ''' Calls answer with the next window of type T that is shown.
    ''' </summary>
    Sub WhenShown(Of T As Form)(answer As Action(Of T), Optional isWanted As Func(Of T, Boolean) = Nothing)
        Dim tmrWait As New Timer With {.Interval = 20}
        AddHandler tmrWait.Tick,
            Sub()
                Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (isWanted Is Nothing OrElse isWanted(f)))
                If frm Is Nothing Then Return
                tmrWait.Dispose()
                answer(frm)
            End Sub
        tmrWait.Start()
    End Sub

    ''' <summary>
    ''' Counts and closes the next message box.
    ''' </summary>
    Sub CloseNextMessage()
        WhenShown(Of Form)(Sub(msg)
                               iMessagesClosed += 1
                               msg.Close()
                           End Sub, Function(frm) frm.GetType().Assembly Is GetType(Form).Assembly)
    End Sub

    ''' <summary>
    ''' A main window shown on its starting figures, with the program's shared state as at start.
    ''' </summary>
    Function NewMainPage() As mainPage
        cDiscountDetails = New DiscountDetails
        cOrderDetails = New OrderDetails
        For Each sRows As String() In {sLightingNames, sLightingPrices, sCarpenteryNames, sCarpenteryPrices, sPlumbingNames, sPlumbingPrices}
            Array.Clear(sRows, 0, sRows.Length)
        Next
        iMessagesClosed = 0
        Dim frmMain As New mainPage
        frmMain.Show()
        Return frmMain
    End Function
End Module
