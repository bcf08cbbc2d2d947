' The start-up dialog, the simple report and the About box.
<TestFixture>
Public Class StartupReportAboutTests
    Inherits PageTest

    <Test>
    Public Sub StartupDialogShowsAndStoresTheEvent()
        Dim dialog = Open(Of frmOpenDialog)()
        ' A reset leaves the event date at Nothing, which Load skips, so the picker shows today.
        Assert.AreEqual(Date.Today, dialog.dteventdate.Value.Date)
        Assert.AreEqual("", dialog.txteventname.Text)

        ' Index 0 is the first event type, read back as "Wedding".
        dialog.cboeventtype.SelectedIndex = 0
        dialog.txteventname.Text = "Mary and John"
        dialog.dteventdate.Value = New Date(2015, 10, 24)
        dialog.txteventvenue.Text = "Garden hall"
        ' PerformClick runs btnOK_Click, which saves before Close, so the settings already hold
        ' the new values once the dialog is hidden.
        dialog.btnOK.PerformClick()
        Assert.IsFalse(dialog.Visible, "OK closes the dialog")
        Assert.AreEqual("Wedding", Global.EasyPlanner.My.Settings.open_event_type)
        Assert.AreEqual(New Date(2015, 10, 24), Global.EasyPlanner.My.Settings.open_event_date.Date)

        Dim again = Open(Of frmOpenDialog)()
        Assert.AreEqual("Wedding", again.cboeventtype.Text)
        Assert.AreEqual("Mary and John", again.txteventname.Text)
        Assert.AreEqual(New Date(2015, 10, 24), again.dteventdate.Value.Date)
        Assert.AreEqual("Garden hall", again.txteventvenue.Text)
    End Sub

    <Test>
    Public Sub ReportListsWhatAPageSaved()
        ' TextBox7 is stored as stationery_programofevents_wedding, which the report prints as
        ' name, colon, space, value.
        Dim stationery = Open(Of frmStationery)()
        stationery.TextBox7.Text = "Church at ten"
        stationery.savemysettings()

        Dim report = Open(Of frmSimpleReport)()
        CollectionAssert.Contains(report.txtreport.Lines, "stationery_programofevents_wedding: Church at ten")
    End Sub

    <Test>
    Public Sub AboutBoxShowsTheVersion()
        Dim about = Open(Of AboutBox1)()
        Dim version = GetType(AboutBox1).Assembly.GetName().Version.ToString
        ' Contains is used because the label puts "Version " before the number.
        StringAssert.Contains(version, about.lblversion.Text)
        Assert.AreEqual("Easy Planner", about.lbltitle.Text)
    End Sub
End Class
