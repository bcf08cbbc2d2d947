' Restores the card plan from user settings when the form loads, writes it back on Save, and keeps
' a two-part completion gauge current. Load sets both date pickers, the program box and the link,
' then refreshes the gauge. Leaving either name box also refreshes it. Dates are stored as text
' and parsed back on load, so saved values must stay readable as dates.
Public Class frmStationery

    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        ' Hands the link box text to the browser as its command-line argument.
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub

    Public Sub savemysettings()
        ' Dates are saved with Value.ToString, so their text form follows the current culture
        ' settings.
        My.Settings.stationery_printingcards_wedding = dtprintingcards.Value.ToString
        My.Settings.stationery_distributingcards_wedding = dtdistributingofcards.Value.ToString
        My.Settings.stationery_programofevents_wedding = TextBox7.Text
        My.Settings.stationery_website_wedding = txtLinkWebsite.Text
        My.Settings.Save()
    End Sub
    Private Sub frmStationery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DateValue keeps only the date part of the saved text; a stored date that is empty or doesn't
        ' read as a date in the current culture skips parsing and leaves the picker at its default value.
        If IsDate(My.Settings.stationery_printingcards_wedding) Then
            Dim dtprintingcards1 As Date = DateValue(My.Settings.stationery_printingcards_wedding)
            If IsDate(dtprintingcards1) Then
                dtprintingcards.Value = dtprintingcards1
            End If
        End If
        If IsDate(My.Settings.stationery_distributingcards_wedding) Then
            Dim dtdistributingofcards1 As Date = DateValue(My.Settings.stationery_distributingcards_wedding)
            If IsDate(dtdistributingofcards1) Then
                dtdistributingofcards.Value = dtdistributingofcards1
            End If
        End If

        TextBox7.Text = My.Settings.stationery_programofevents_wedding
        ' An empty saved link leaves the designer's default link in place.
        If Not My.Settings.stationery_website_wedding = String.Empty Then
            txtLinkWebsite.Text = My.Settings.stationery_website_wedding
        End If
        calculatePercentageStatus()
    End Sub

    ''' <summary>
    ''' Each non-empty name box counts as one of two parts. With one box filled, percentage is (1 /
    ''' 2) * 100 = 50.
    ''' </summary>
    Public Function calculatePercentageStatus() As Single
        Dim counted As Single = 0
        If TextBox7.Text.Length > 0 Then counted += 1
        If TextBox1.Text.Length > 0 Then counted += 1

        Dim percentage As Single = (counted / 2) * 100
        ProgressBar1.Value = CInt(percentage)
        Return percentage
    End Function

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        calculatePercentageStatus()
    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        calculatePercentageStatus()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
