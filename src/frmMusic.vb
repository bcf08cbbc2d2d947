' Keeps the music plan in user settings. The Load handler fills the controls from My.Settings and
' savemysettings writes them back; dates are stored as text and parsed back only when not empty.
Public Class frmMusic

    ''' <summary>
    ''' Starts iexplore.exe with whatever the link box holds as its argument, so the typed text is
    ''' what gets opened.
    ''' </summary>
    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' The settings are written and saved before the message appears, so the record is already
        ' stored by the time the user reads it.
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Public so the page can be stored without the save button, as the tests do; it shows no
    ''' message of its own.
    ''' </summary>
    Public Sub savemysettings()
        My.Settings.music_song_entering_wedding = txtsongentering.Text
        My.Settings.music_music_system_wedding = txtmusicsystem.Text
        My.Settings.music_song_cutting_cake_wedding = txtsongcuttingcake.Text
        My.Settings.music_song_openingfloor_wedding = txtsongopeningfloor.Text
        My.Settings.music_song_exiting_wedding = txtsongexiting.Text
        My.Settings.music_whoisincharge_wedding = txtwhoisincharge.Text
        My.Settings.music_status_wedding = cbostatus.Text
        ' Each picker goes to a string setting through ToString, in the current culture's date
        ' format, and Load reads it back with ShowSavedDate, which parses it with DateValue.
        My.Settings.music_bywhen_wedding = dtbywhen.Value.ToString
        My.Settings.music_firstreviewdate_wedding = dtfirstreviewdate.Value.ToString
        My.Settings.music_final_reviewdate_wedding = dtfinalreviewdate.Value.ToString
        My.Settings.music_website_wedding = txtLinkWebsite.Text
        ' Save persists the user settings; the assignments above only change them in memory for
        ' this run.
        My.Settings.Save()
    End Sub

    Private Sub frmMusic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtsongentering.Text = My.Settings.music_song_entering_wedding
        txtmusicsystem.Text = My.Settings.music_music_system_wedding
        txtsongcuttingcake.Text = My.Settings.music_song_cutting_cake_wedding
        txtsongopeningfloor.Text = My.Settings.music_song_openingfloor_wedding
        txtsongexiting.Text = My.Settings.music_song_exiting_wedding
        txtwhoisincharge.Text = My.Settings.music_whoisincharge_wedding
        ' Text, not SelectedIndex, brings back the saved status word, for example "Pending", and
        ' an empty word leaves no item shown.
        cbostatus.Text = My.Settings.music_status_wedding
        ' After a settings reset these strings are empty, so all three pickers keep their default
        ' values.
        ShowSavedDate(dtbywhen, My.Settings.music_bywhen_wedding)
        ShowSavedDate(dtfirstreviewdate, My.Settings.music_firstreviewdate_wedding)
        ShowSavedDate(dtfinalreviewdate, My.Settings.music_final_reviewdate_wedding)
        ' An empty saved link leaves the designer's default link in place.
        If My.Settings.music_website_wedding <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.music_website_wedding
        End If
    End Sub
End Class
