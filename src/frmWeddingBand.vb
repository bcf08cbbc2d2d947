' Keeps the wedding band plan in user settings. The Load handler fills the controls from
' My.Settings and savemysettings writes them back. The day to buy is a Date setting with no
' default, so the picker is set from it only once it holds a date.
Public Class frmWeddingBand

    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    Public Sub savemysettings()
        My.Settings.band_bridesring = txtbridesring.Text
        My.Settings.band_groomsring = txtgroomsring.Text
        My.Settings.band_wheretobuy = txtwheretobuy.Text
        My.Settings.band_setdaytobuy = dtsetdaytobuy.Value
        My.Settings.band_comment = txtcomment.Text
        My.Settings.band_alarmnotify = chkalarmnotify.Checked
        My.Settings.band_website_wedding = txtLinkWebsite.Text
        My.Settings.Save()
    End Sub

    Private Sub frmWeddingBand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtbridesring.Text = My.Settings.band_bridesring
        txtgroomsring.Text = My.Settings.band_groomsring
        txtwheretobuy.Text = My.Settings.band_wheretobuy
        If My.Settings.band_setdaytobuy <> Nothing Then
            dtsetdaytobuy.Value = My.Settings.band_setdaytobuy
        End If
        txtcomment.Text = My.Settings.band_comment
        chkalarmnotify.Checked = My.Settings.band_alarmnotify
        ' An empty saved link leaves the designer's default link in place.
        If My.Settings.band_website_wedding <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.band_website_wedding
        End If
    End Sub
End Class
