' Keeps the transport plan in user settings. The Load handler fills the controls from My.Settings
' and savemysettings writes them back; dates are stored as text and parsed back only when not
' empty.
Public Class frmTransport

    ''' <summary>
    ''' Passes the link text unchanged as the argument to iexplore.exe.
    ''' </summary>
    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Saving comes first, so the message only follows once My.Settings holds and has persisted
        ' the page.
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Called by the save button and directly by the tests; it writes every control and ends with
    ''' one Save.
    ''' </summary>
    Public Sub savemysettings()
        My.Settings.transport_bridegroom = txtbridegroom.Text
        My.Settings.transport_bridalparty = txtbridalparty.Text
        My.Settings.transport_parents = txtparents.Text
        My.Settings.transport_otherrelatives = txtotherrelatives.Text
        My.Settings.transport_fuelforcar = txtfuelforcar.Text
        My.Settings.transport_decorationforcar = txtdecorationforcar.Text
        My.Settings.transport_whoincharge_of_transport = txtwhoincharge.Text
        My.Settings.transport_status = cbostatus.Text
        ' Dates are kept as text made by ToString in the current culture; ShowSavedDate turns them
        ' back on Load.
        My.Settings.transport_bywhen = dtbywhen.Value.ToString
        My.Settings.transport_first_reviewdate = dtfirstreviewdate.Value.ToString
        My.Settings.transport_final_reviewdate = dtfinalreviewdate.Value.ToString
        My.Settings.transport_website = txtLinkWebsite.Text
        ' Without Save the new values would last only until the program ends.
        My.Settings.Save()
    End Sub

    Private Sub frmTransport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtbridegroom.Text = My.Settings.transport_bridegroom
        txtbridalparty.Text = My.Settings.transport_bridalparty
        txtparents.Text = My.Settings.transport_parents
        txtotherrelatives.Text = My.Settings.transport_otherrelatives
        txtfuelforcar.Text = My.Settings.transport_fuelforcar
        txtdecorationforcar.Text = My.Settings.transport_decorationforcar
        txtwhoincharge.Text = My.Settings.transport_whoincharge_of_transport
        ' Setting Text restores the stored status word itself rather than a list position.
        cbostatus.Text = My.Settings.transport_status
        ' An empty string, the state after a reset, leaves a picker on its default value, so the
        ' page opens on today's date.
        ShowSavedDate(dtbywhen, My.Settings.transport_bywhen)
        ShowSavedDate(dtfirstreviewdate, My.Settings.transport_first_reviewdate)
        ShowSavedDate(dtfinalreviewdate, My.Settings.transport_final_reviewdate)
        ' An empty saved link leaves the designer's default link in place.
        If My.Settings.transport_website <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.transport_website
        End If
    End Sub
End Class
