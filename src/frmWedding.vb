' Adds the venue button's click handler to the designer-built wedding form.
Public Class frmWedding

    ''' <summary>
    ''' Handles works because the designer partial declares btnVenues WithEvents.
    ''' </summary>
    Private Sub btnVenues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVenues.Click

    End Sub
End Class
