' Keeps the filming and photographing plan in user settings. The Load handler fills the controls
' from My.Settings and savemysettings writes them back; the date is stored as text and parsed back
' only when not empty.
Public Class frmFilming

    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    Public Sub savemysettings()
        My.Settings.filming_filming = txtfilming.Text
        My.Settings.filming_details = txtdetails.Text
        My.Settings.filming_videographer = txtvideographer.Text
        My.Settings.filming_photographer = txtphotographer.Text
        My.Settings.filming_buyfilms = txtbuyfilms.Text
        My.Settings.filming_status = cbostatus.Text
        My.Settings.filming_additional_cameras = txtadditionalcameras.Text
        My.Settings.filming_bywhen = dtbywhen.Value.ToString
        My.Settings.filming_website = txtLinkWebsite.Text
        My.Settings.Save()
    End Sub

    Private Sub frmFilming_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtfilming.Text = My.Settings.filming_filming
        txtdetails.Text = My.Settings.filming_details
        txtvideographer.Text = My.Settings.filming_videographer
        txtphotographer.Text = My.Settings.filming_photographer
        txtbuyfilms.Text = My.Settings.filming_buyfilms
        cbostatus.Text = My.Settings.filming_status
        txtadditionalcameras.Text = My.Settings.filming_additional_cameras
        ShowSavedDate(dtbywhen, My.Settings.filming_bywhen)
        ' An empty saved link leaves the designer's default link in place.
        If My.Settings.filming_website <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.filming_website
        End If
    End Sub
End Class
