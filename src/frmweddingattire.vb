' Tracks seven attire checklist items, each in a status combo box, and stores their statuses,
' notes, review dates, shop details and a web link in My.Settings. Picking a status in any combo
' passes the combo and its text to ColorCombo, then recounts how many read Done to set the
' progress bar. The Load handler fills the controls from the settings. The save button writes the
' controls back and commits them with My.Settings.Save.
Public Class frmWeddingAttire

    ''' <summary>
    ''' All seven status handlers share this shape: hand the combo and its new text to ColorCombo,
    ''' then recompute the bar, so the bar follows each selection.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ColorCombo(ComboBox2, ComboBox2.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ColorCombo(ComboBox3, ComboBox3.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ColorCombo(ComboBox4, ComboBox4.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ColorCombo(ComboBox5, ComboBox5.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ColorCombo(ComboBox6, ComboBox6.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ColorCombo(ComboBox7, ComboBox7.Text)
        Call calculatePercentageStatus()
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ColorCombo(ComboBox8, ComboBox8.Text)
        Call calculatePercentageStatus()
    End Sub
    ''' <summary>
    ''' Copies every control into its setting, but nothing is written to disk until Save at the end;
    ''' a new field needs an assignment here and a matching read in the Load handler.
    ''' </summary>
    Public Sub savemysettings()

        My.Settings.attire_guln = ComboBox2.Text
        My.Settings.attire_veil = ComboBox3.Text
        My.Settings.attire_groomssuit = ComboBox4.Text
        My.Settings.attire_groomaccessories = ComboBox5.Text
        My.Settings.attire_bestmens = ComboBox6.Text
        My.Settings.attire_boyslineup = ComboBox7.Text
        My.Settings.attire_girlslineup = ComboBox8.Text
        My.Settings.attire_details = TextBox2.Text
        My.Settings.attire_personincharge = TextBox4.Text
        ' The pickers' Date values go into settings that the Load handler reads back as strings
        ' and parses with DateValue.
        My.Settings.attire_firstreviewdate = DateTimePicker1.Value
        My.Settings.attire_secondreviewdate = DateTimePicker2.Value
        My.Settings.attire_bridalshops = TextBox14.Text
        My.Settings.attire_contactsatbridalshops = TextBox13.Text
        My.Settings.attire_website_wedding = txtLinkWebsite.Text
        My.Settings.Save()


    End Sub
  
    Private Sub frmWeddingAttire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      


        ' An empty stored date skips parsing and leaves the picker at its default value.
        If My.Settings.attire_firstreviewdate.Length > 0 Then
            Dim mydatevalue1 As Date = DateValue(My.Settings.attire_firstreviewdate)

            If IsDate(mydatevalue1) Then
                DateTimePicker1.Value = mydatevalue1
            End If
        End If

        If My.Settings.attire_secondreviewdate.Length > 0 Then
            Dim mydatevalue2 As Date = DateValue(My.Settings.attire_secondreviewdate)

            If IsDate(mydatevalue2) Then
                DateTimePicker2.Value = mydatevalue2
            End If
        End If

        ' Setting Text to a value that matches a list item selects that item, which raises
        ' SelectedIndexChanged, so the bar is recomputed while the form loads.
        ComboBox2.Text = My.Settings.attire_guln
        ComboBox3.Text = My.Settings.attire_veil
        ComboBox4.Text = My.Settings.attire_groomssuit
        ComboBox5.Text = My.Settings.attire_groomaccessories
        ComboBox6.Text = My.Settings.attire_bestmens
        ComboBox7.Text = My.Settings.attire_boyslineup
        ComboBox8.Text = My.Settings.attire_girlslineup
        TextBox2.Text = My.Settings.attire_details
        TextBox4.Text = My.Settings.attire_personincharge


        TextBox14.Text = My.Settings.attire_bridalshops
        TextBox13.Text = My.Settings.attire_contactsatbridalshops
        If My.Settings.attire_website_wedding <> String.Empty Then
            txtLinkWebsite.Text = My.Settings.attire_website_wedding
        End If

    End Sub
    ''' <summary>
    ''' Writes every field before confirming, so the message appears only after Save has returned.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        savemysettings()
        MsgBox("Record saved.", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Counts combos whose text is exactly "Done" (case-sensitive); "Pending", "Not done", blank or
    ''' typed variants add nothing.
    ''' </summary>
    Public Function calculatePercentageStatus() As Single
        ''grab the current value then do calculations. percentage buddy

        Dim total_done As Single = 0.0


        If ComboBox2.Text = "Done" Then
            total_done = total_done + 1
        End If

        If ComboBox3.Text = "Done" Then
            total_done = total_done + 1
        End If
        If ComboBox4.Text = "Done" Then
            total_done = total_done + 1
        End If
        If ComboBox5.Text = "Done" Then
            total_done = total_done + 1
        End If
        If ComboBox6.Text = "Done" Then
            total_done = total_done + 1
        End If
        If ComboBox7.Text = "Done" Then
            total_done = total_done + 1
        End If


        If ComboBox8.Text = "Done" Then
            total_done = total_done + 1
        End If


        Dim percentage As Single


        ' Divides by a fixed total of 7 items. For example, 3 done gives 3 / 7 * 100 ≈ 42.86,
        ' which becomes 43 when converted to the bar's Integer Value, and all 7 give 100.
        percentage = total_done / 7.0 * 100.0

        ProgressBar1.Value = percentage

        Return percentage
    End Function

    ''' <summary>
    ''' Starts Internet Explorer with the text box contents as its argument, so the link it opens is
    ''' whatever the box holds at that moment.
    ''' </summary>
    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        System.Diagnostics.Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub
End Class
