' Lists what the pages have saved in My.Settings: one line a setting, its name and its value.
Public Class frmSimpleReport

    Private Sub frmSimpleReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lines As New List(Of String)
        For Each setting As System.Configuration.SettingsProperty In My.Settings.Properties
            lines.Add(setting.Name & ": " & My.Settings(setting.Name))
        Next
        ' Sorted by name, so each page's settings stand together.
        lines.Sort()
        txtreport.Lines = lines.ToArray
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
