''' <summary>
''' Holds the commodities and rice/beans switches. The layout is in the designer file.
''' </summary>
Public Class AdvancedFood

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        'Back to the pantry set up
        Me.Hide()
        ConfigFood.Show()
    End Sub
End Class
