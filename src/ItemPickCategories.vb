Public Class ItemPickCategories

    Dim sCat As String
    ''' <summary>
    ''' Holds the result of the most recent category-change dialog, and each Change handler
    ''' overwrites it before testing it.
    ''' </summary>
    Dim rs As DialogResult
    Private Sub PlumbingChange_Click(sender As Object, e As EventArgs) Handles PlumbingChange.Click
        Dim CatChangeForm As New CategoryChange

        CatChangeForm.Activate()

        ' ShowDialog blocks until the CategoryChange form closes, so iCatChange is read only after
        ' the user has finished there.
        rs = CatChangeForm.ShowDialog()

        ' Only an OK result copies iCatChange into both the label and cDiscountDetails, so a value
        ' of 15 shows as "15%"; any other result leaves both unchanged.
        If rs = DialogResult.OK Then
            PlumbingDiscount.Text = iCatChange & "%"
            cDiscountDetails.iPlumbingDiscount = iCatChange
        End If


        sCat = "Plumbing"
    End Sub

    Private Sub LightingChange_Click(sender As Object, e As EventArgs) Handles LightingChange.Click

        Dim CatChangeForm As New CategoryChange

        CatChangeForm.Activate()

        rs = CatChangeForm.ShowDialog()

        If rs = DialogResult.OK Then
            LightingDiscount.Text = iCatChange & "%"
            cDiscountDetails.iLightingDiscount = iCatChange
        End If


        sCat = "Lightning"

    End Sub

    Private Sub ElectricityChange_Click(sender As Object, e As EventArgs) Handles ElectricityChange.Click
        Dim CatChangeForm As New CategoryChange

        CatChangeForm.Activate()
        rs = CatChangeForm.ShowDialog()

        If rs = DialogResult.OK Then
            ElectricityDiscount.Text = iCatChange & "%"
            ' This handler stores its value in iCarpenteryDiscount.
            cDiscountDetails.iCarpenteryDiscount = iCatChange
        End If


        sCat = "Carpentry"
    End Sub

    Private Sub Lighting_Click(sender As Object, e As EventArgs) Handles Lighting.Click
        Dim LightingFrom As New LightningItems

        LightingFrom.Activate()
        ' Show is non-modal, so each click opens another independent LightningItems window.
        LightingFrom.Show()

    End Sub

    Private Sub electricity_Click(sender As Object, e As EventArgs) Handles electricity.Click
        Dim ElecFrom As New CarpentaryItems

        ElecFrom.Activate()
        ElecFrom.Show()
    End Sub

    Private Sub Plumbing_Click(sender As Object, e As EventArgs) Handles Plumbing.Click
        Dim PlumbingForm As New PlumbingItems
        PlumbingForm.Activate()
        PlumbingForm.Show()
    End Sub

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        ' bOK ends up True only when the form is left through Back, because Load resets it to
        ' False each time the form loads.
        bOK = True
        Me.Close()
    End Sub

    Private Sub ItemPickCategories_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bOK = False
    End Sub
End Class
