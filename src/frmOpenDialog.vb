' The start-up dialog: it shows the event being planned from My.Settings, and OK writes the
' controls back and closes it. The event date is a Date setting with no default, so the picker is
' set from it only once it holds a date.
Public Class frmOpenDialog

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        savemysettings()
        Me.Close()
    End Sub

    Public Sub savemysettings()
        My.Settings.open_event_type = cboeventtype.Text
        My.Settings.open_event_name = txteventname.Text
        My.Settings.open_event_date = dteventdate.Value
        My.Settings.open_event_venue = txteventvenue.Text
        My.Settings.Save()
    End Sub

    Private Sub frmOpenDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboeventtype.Text = My.Settings.open_event_type
        txteventname.Text = My.Settings.open_event_name
        If My.Settings.open_event_date <> Nothing Then
            dteventdate.Value = My.Settings.open_event_date
        End If
        txteventvenue.Text = My.Settings.open_event_venue
    End Sub
End Class
