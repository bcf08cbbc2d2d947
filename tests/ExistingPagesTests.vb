' The pages of the first commit: stationery, attire and counselling info.
<TestFixture>
Public Class ExistingPagesTests
    Inherits PageTest

    <Test>
    Public Sub StationeryOpensOnEmptySettingsAndKeepsItsPlan()
        ' On reset settings the bar reads 50, which the message ties to an empty program box
        ' beside a filled dealers box.
        Dim page = Open(Of frmStationery)()
        Assert.AreEqual(50, page.ProgressBar1.Value, "program box empty, dealers box filled")
        page.TextBox7.Text = "Church, then reception"
        ' The test calls calculatePercentageStatus itself after editing the box; filling the
        ' program box takes the bar from 50 to 100.
        page.calculatePercentageStatus()
        Assert.AreEqual(100, page.ProgressBar1.Value)

        page.dtprintingcards.Value = New Date(2015, 3, 2)
        page.dtdistributingofcards.Value = New Date(2015, 4, 6)
        page.txtLinkWebsite.Text = "http://cards.example/"
        page.savemysettings()

        ' A new instance can only learn these values from My.Settings, so matching values prove
        ' savemysettings stored them and Load restored them.
        Dim again = Open(Of frmStationery)()
        ' .Date compares the day alone, ignoring any time of day the picker carries.
        Assert.AreEqual(New Date(2015, 3, 2), again.dtprintingcards.Value.Date)
        Assert.AreEqual(New Date(2015, 4, 6), again.dtdistributingofcards.Value.Date)
        Assert.AreEqual("Church, then reception", again.TextBox7.Text)
        Assert.AreEqual("http://cards.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub StationeryReopensAfterTheCultureChanged()
        ' The starting culture is kept and put back in Finally, so later tests run under it.
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Dim page = Open(Of frmStationery)()
            ' Day 31 cannot be read as a month, so this day-first date under en-GB cannot pass as
            ' a month-first date under en-US.
            page.dtprintingcards.Value = New Date(2015, 12, 31)
            page.TextBox7.Text = "Church, then reception"
            page.savemysettings()

            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
            Dim again = Open(Of frmStationery)()
            ' Only the text is asserted after the switch; the date is not checked.
            Assert.AreEqual("Church, then reception", again.TextBox7.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    <Test>
    Public Sub StationeryKeepsTheDefaultLinkWhenNoneIsSaved()
        Dim page = Open(Of frmStationery)()
        ' Contains allows other text around the site address in the default link.
        StringAssert.Contains("http://planner-site.example/", page.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub AttireStatusesColourTheCombosAndSetTheBar()
        Dim page = Open(Of frmWeddingAttire)()
        ' Three combos get the first status item, one the second and one the third, while
        ' ComboBox7 is left without a status.
        page.ComboBox2.SelectedIndex = 0
        page.ComboBox3.SelectedIndex = 0
        page.ComboBox4.SelectedIndex = 0
        page.ComboBox5.SelectedIndex = 1
        page.ComboBox6.SelectedIndex = 2
        ' Three combos at the first item give 43; the last step removes one of them and gives 29,
        ' so each such status moves the bar by 14.
        Assert.AreEqual(43, page.ProgressBar1.Value)
        Assert.AreEqual(page.ComboBox3.BackColor, page.ComboBox2.BackColor)
        Dim colours = {page.ComboBox2.BackColor, page.ComboBox5.BackColor, page.ComboBox6.BackColor, page.ComboBox7.BackColor}
        CollectionAssert.AllItemsAreUnique(colours, "Done, Pending, Not done and no status each have their own colour")
        ' A combo with no status takes the default window colour, as in ColorCombo's Case Else.
        Assert.AreEqual(Drawing.SystemColors.Window, page.ComboBox7.BackColor)

        ' Lower-case text with the selection cleared drops the bar to 29, so the count compares
        ' the text exactly, case included.
        page.ComboBox2.Text = "done"
        page.ComboBox2.SelectedIndex = -1
        Assert.AreEqual(29, page.ProgressBar1.Value, "only an exact ""Done"" counts")
    End Sub

    <Test>
    Public Sub AttireKeepsStatusesTextAndReviewDates()
        Dim page = Open(Of frmWeddingAttire)()
        page.ComboBox2.SelectedIndex = 0
        page.ComboBox8.SelectedIndex = 1
        page.TextBox2.Text = "Ivory, long veil"
        page.TextBox14.Text = "Bridal House"
        page.DateTimePicker1.Value = New Date(2015, 5, 1)
        page.DateTimePicker2.Value = New Date(2015, 6, 15)
        page.savemysettings()

        Dim again = Open(Of frmWeddingAttire)()
        Assert.AreEqual("Done", again.ComboBox2.Text)
        Assert.AreEqual("Pending", again.ComboBox8.Text)
        ' One combo at "Done" gives 14; the "Pending" one adds nothing.
        Assert.AreEqual(14, again.ProgressBar1.Value)
        Assert.AreEqual("Ivory, long veil", again.TextBox2.Text)
        Assert.AreEqual("Bridal House", again.TextBox14.Text)
        Assert.AreEqual(New Date(2015, 5, 1), again.DateTimePicker1.Value.Date)
        Assert.AreEqual(New Date(2015, 6, 15), again.DateTimePicker2.Value.Date)
    End Sub

    <Test>
    Public Sub AttireKeepsTheDefaultLinkWhenNoneIsSaved()
        Dim page = Open(Of frmWeddingAttire)()
        StringAssert.Contains("http://planner-site.example/", page.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub CounsellingOpensAGivenFileAndStoresItsPath()
        ' GetTempFileName creates a real empty file, so the page opens a path that exists; Finally
        ' deletes it.
        Dim file = Path.GetTempFileName()
        Try
            Dim page = Open(Of frmMarriageCounsellingInfo)()
            page.OpenAFileGivenPath(file)
            Assert.AreEqual(file, page.txtselectedfolderOrFilepath.Text)
            ' The path is in My.Settings with no save call, and a fresh instance shows it again.
            Assert.AreEqual(file, Global.EasyPlanner.My.Settings.counselling_folderlocation)
            Assert.AreEqual(file, Open(Of frmMarriageCounsellingInfo)().txtselectedfolderOrFilepath.Text)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Test>
    Public Sub CounsellingStoresAnEditedLinkButNotAnEmptyOne()
        Dim page = Open(Of frmMarriageCounsellingInfo)()
        page.txtLinkWebsite.Text = "http://counsel.example/"
        page.savemysettings(1)
        Assert.AreEqual("http://counsel.example/", Global.EasyPlanner.My.Settings.counselling_website)

        ' Saving with an empty box leaves the earlier link stored, so clearing the box cannot
        ' erase a saved link.
        page.txtLinkWebsite.Text = ""
        page.savemysettings(1)
        Assert.AreEqual("http://counsel.example/", Global.EasyPlanner.My.Settings.counselling_website)
    End Sub
End Class
