' Keeps the venue plan in user settings. The Load handler fills the controls from My.Settings and
' savemysettings writes them back; the indoor check box is stored as its Checked text.
Public Class frmVenues

    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    Public Sub savemysettings()
        My.Settings.venue_town_wedding = txttown.Text
        My.Settings.venue_indooroutdoor_wedding = chkindoor.Checked.ToString
        My.Settings.venue_places_wedding = txtplaces.Text
        My.Settings.venue_isdayfree_wedding = txtisdayfree.Text
        My.Settings.venue_personincharge_wedding = txtpersonincharge.Text
        My.Settings.venue_website_wedding = txtLinkWebsite.Text
        My.Settings.Save()
    End Sub

    Private Sub frmVenues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txttown.Text = My.Settings.venue_town_wedding
        If My.Settings.venue_indooroutdoor_wedding <> String.Empty Then
            chkindoor.Checked = CBool(My.Settings.venue_indooroutdoor_wedding)
        End If
        txtplaces.Text = My.Settings.venue_places_wedding
        txtisdayfree.Text = My.Settings.venue_isdayfree_wedding
        txtpersonincharge.Text = My.Settings.venue_personincharge_wedding
        ' An empty saved link leaves the designer's default link in place.
        If My.Settings.venue_website_wedding <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.venue_website_wedding
        End If
    End Sub
End Class
