' The five planning pages: each one's entries come back on a new instance after savemysettings.
<TestFixture>
Public Class PlanningPagesTests
    Inherits PageTest

    ''' <summary>
    ''' Values written straight to My.Settings before Open show that Load reads the settings, not
    ''' just what the page saved.
    ''' </summary>
    <Test>
    Public Sub VenuesKeepTheirEntries()
        ' Mono's My.Settings.Save, as the start-up dialog calls it, stores the unread indoor setting as "".
        Global.EasyPlanner.My.Settings.venue_places_wedding = "Town hall"
        ' With the indoor setting empty, Load skips CBool, which would throw on an empty string,
        ' and the box stays unchecked.
        Global.EasyPlanner.My.Settings.venue_indooroutdoor_wedding = String.Empty
        Dim page = Open(Of frmVenues)()
        Assert.AreEqual("Town hall", page.txtplaces.Text)
        Assert.IsFalse(page.chkindoor.Checked)

        page.txttown.Text = "Lusaka"
        ' Checked True is stored as the text "True" and turned back into a Boolean by CBool on
        ' Load.
        page.chkindoor.Checked = True
        page.txtplaces.Text = "Garden hall"
        page.txtisdayfree.Text = "Yes"
        page.txtpersonincharge.Text = "Mr Banda"
        page.txtLinkWebsite.Text = "http://venues.example/"
        ' savemysettings is called directly, so no message box opens and no click is needed.
        page.savemysettings()

        ' The second instance shares nothing with the first but My.Settings.
        Dim again = Open(Of frmVenues)()
        Assert.AreEqual("Lusaka", again.txttown.Text)
        Assert.IsTrue(again.chkindoor.Checked)
        Assert.AreEqual("Garden hall", again.txtplaces.Text)
        Assert.AreEqual("Yes", again.txtisdayfree.Text)
        Assert.AreEqual("Mr Banda", again.txtpersonincharge.Text)
        Assert.AreEqual("http://venues.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub MusicKeepsItsEntries()
        Dim page = Open(Of frmMusic)()
        page.txtsongentering.Text = "Song A"
        page.txtmusicsystem.Text = "PA hire"
        page.txtsongcuttingcake.Text = "Song B"
        page.txtsongopeningfloor.Text = "Song C"
        page.txtsongexiting.Text = "Song D"
        page.txtwhoisincharge.Text = "DJ Kay"
        ' Index 1 is the second status item, which must read back as "Pending".
        page.cbostatus.SelectedIndex = 1
        ' Each picker gets a different date, so a by-when value swapped with a review value would
        ' fail an assertion.
        page.dtbywhen.Value = New Date(2015, 7, 1)
        page.dtfirstreviewdate.Value = New Date(2015, 6, 1)
        page.dtfinalreviewdate.Value = New Date(2015, 6, 20)
        page.txtLinkWebsite.Text = "http://music.example/"
        page.savemysettings()

        Dim again = Open(Of frmMusic)()
        Assert.AreEqual("Song A", again.txtsongentering.Text)
        Assert.AreEqual("PA hire", again.txtmusicsystem.Text)
        Assert.AreEqual("Song B", again.txtsongcuttingcake.Text)
        Assert.AreEqual("Song C", again.txtsongopeningfloor.Text)
        Assert.AreEqual("Song D", again.txtsongexiting.Text)
        Assert.AreEqual("DJ Kay", again.txtwhoisincharge.Text)
        Assert.AreEqual("Pending", again.cbostatus.Text)
        ' The dates make the round trip through ToString and DateValue under one culture, and
        ' .Date drops the time part.
        Assert.AreEqual(New Date(2015, 7, 1), again.dtbywhen.Value.Date)
        Assert.AreEqual(New Date(2015, 6, 1), again.dtfirstreviewdate.Value.Date)
        Assert.AreEqual(New Date(2015, 6, 20), again.dtfinalreviewdate.Value.Date)
        Assert.AreEqual("http://music.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub FilmingKeepsItsEntries()
        Dim page = Open(Of frmFilming)()
        page.txtfilming.Text = "Full day"
        page.txtdetails.Text = "Church and reception"
        page.txtvideographer.Text = "Vid Co"
        page.txtphotographer.Text = "Photo Co"
        page.txtbuyfilms.Text = "Two rolls"
        ' Index 0 is the first status item, read back as "Done".
        page.cbostatus.SelectedIndex = 0
        page.txtadditionalcameras.Text = "One"
        page.dtbywhen.Value = New Date(2015, 8, 3)
        page.txtLinkWebsite.Text = "http://filming.example/"
        ' The one date on this page is stored as text like the others and must return to the same
        ' day.
        page.savemysettings()

        Dim again = Open(Of frmFilming)()
        Assert.AreEqual("Full day", again.txtfilming.Text)
        Assert.AreEqual("Church and reception", again.txtdetails.Text)
        Assert.AreEqual("Vid Co", again.txtvideographer.Text)
        Assert.AreEqual("Photo Co", again.txtphotographer.Text)
        Assert.AreEqual("Two rolls", again.txtbuyfilms.Text)
        Assert.AreEqual("Done", again.cbostatus.Text)
        Assert.AreEqual("One", again.txtadditionalcameras.Text)
        Assert.AreEqual(New Date(2015, 8, 3), again.dtbywhen.Value.Date)
        Assert.AreEqual("http://filming.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub TransportKeepsItsEntries()
        Dim page = Open(Of frmTransport)()
        page.txtbridegroom.Text = "Sedan"
        page.txtbridalparty.Text = "Wagon"
        page.txtparents.Text = "SUV"
        page.txtotherrelatives.Text = "Bus"
        page.txtfuelforcar.Text = "Full tank"
        page.txtdecorationforcar.Text = "Ribbons"
        page.txtwhoincharge.Text = "Uncle Joe"
        ' Index 2 is the third status item, read back as "Not done".
        page.cbostatus.SelectedIndex = 2
        page.dtbywhen.Value = New Date(2015, 9, 5)
        page.dtfirstreviewdate.Value = New Date(2015, 8, 1)
        page.dtfinalreviewdate.Value = New Date(2015, 9, 1)
        page.txtLinkWebsite.Text = "http://transport.example/"
        ' All twelve controls the page stores are set first, so each assertion below checks one
        ' setting.
        page.savemysettings()

        Dim again = Open(Of frmTransport)()
        Assert.AreEqual("Sedan", again.txtbridegroom.Text)
        Assert.AreEqual("Wagon", again.txtbridalparty.Text)
        Assert.AreEqual("SUV", again.txtparents.Text)
        Assert.AreEqual("Bus", again.txtotherrelatives.Text)
        Assert.AreEqual("Full tank", again.txtfuelforcar.Text)
        Assert.AreEqual("Ribbons", again.txtdecorationforcar.Text)
        Assert.AreEqual("Uncle Joe", again.txtwhoincharge.Text)
        Assert.AreEqual("Not done", again.cbostatus.Text)
        Assert.AreEqual(New Date(2015, 9, 5), again.dtbywhen.Value.Date)
        Assert.AreEqual(New Date(2015, 8, 1), again.dtfirstreviewdate.Value.Date)
        Assert.AreEqual(New Date(2015, 9, 1), again.dtfinalreviewdate.Value.Date)
        Assert.AreEqual("http://transport.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub WeddingBandKeepsItsEntries()
        Dim page = Open(Of frmWeddingBand)()
        page.txtbridesring.Text = "Gold, size 6"
        page.txtgroomsring.Text = "Gold, size 9"
        page.txtwheretobuy.Text = "Jewellers"
        ' This date goes to a Date setting as it is, with no text step, and comes back only
        ' because it is no longer Nothing.
        page.dtsetdaytobuy.Value = New Date(2015, 4, 10)
        page.txtcomment.Text = "Engrave dates"
        ' The check box goes to a Boolean setting directly, with no text conversion.
        page.chkalarmnotify.Checked = True
        page.txtLinkWebsite.Text = "http://bands.example/"
        page.savemysettings()

        Dim again = Open(Of frmWeddingBand)()
        Assert.AreEqual("Gold, size 6", again.txtbridesring.Text)
        Assert.AreEqual("Gold, size 9", again.txtgroomsring.Text)
        Assert.AreEqual("Jewellers", again.txtwheretobuy.Text)
        Assert.AreEqual(New Date(2015, 4, 10), again.dtsetdaytobuy.Value.Date)
        Assert.AreEqual("Engrave dates", again.txtcomment.Text)
        Assert.IsTrue(again.chkalarmnotify.Checked)
        Assert.AreEqual("http://bands.example/", again.txtLinkWebsite.Text)
    End Sub

    <Test>
    Public Sub PagesOpenOnEmptySettingsWithTheirDefaults()
        ' After a reset band_setdaytobuy is Nothing, so Load skips it and the picker stays on
        ' today.
        Dim band = Open(Of frmWeddingBand)()
        Assert.AreEqual(Date.Today, band.dtsetdaytobuy.Value.Date)
        Assert.IsFalse(band.chkalarmnotify.Checked)
        StringAssert.Contains("http://planner-site.example/", band.txtLinkWebsite.Text)

        Dim transport = Open(Of frmTransport)()
        ' Transport's date strings are empty, so ShowSavedDate leaves these pickers on today; the
        ' first review date is not checked here.
        Assert.AreEqual(Date.Today, transport.dtbywhen.Value.Date)
        Assert.AreEqual(Date.Today, transport.dtfinalreviewdate.Value.Date)
        StringAssert.Contains("http://planner-site.example/", transport.txtLinkWebsite.Text)

        ' An empty indoor setting skips CBool, so the box opens unchecked.
        Assert.IsFalse(Open(Of frmVenues)().chkindoor.Checked)
    End Sub
End Class
