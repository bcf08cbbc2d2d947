' Main window of the planner. Its constructor first refuses to run past a fixed year, and its Load
' handler then shows a start-up dialog. After that, each menu item or picture tile opens one
' planning page as a modal dialog. Each page is created on every click and shown with ShowDialog,
' so this window waits until the page closes, and the page is then disposed. Most picture tiles
' call the matching menu handler, so changing how a page opens there also changes the tile.
Public Class Form1

   
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
   
    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub WeddingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WeddingToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The Birthday item is disabled in the designer, so this message shows only if that item is
    ''' enabled.
    ''' </summary>
    Private Sub BirthdayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BirthdayToolStripMenuItem.Click
        MsgBox("Birthday Party not available at the moment. Try the next version.", MsgBoxStyle.Information)


    End Sub

   
    ''' <summary>
    ''' The Other-Function item is hidden in the designer, so this runs only if it is made visible.
    ''' </summary>
    Private Sub OtherFunctionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtherFunctionToolStripMenuItem.Click
        MsgBox("Other Functions not available at the moment. Try the next version.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Like Birthday, the Kitchen-Party item starts disabled, so this message is reached only once
    ''' it is enabled.
    ''' </summary>
    Private Sub KitchenPartyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KitchenPartyToolStripMenuItem.Click
        MsgBox("Kitchen Party not available at the moment. Try the next version.", MsgBoxStyle.Information)
    End Sub

   
    ''' <summary>
    ''' A form shown with ShowDialog is not disposed when it closes, hence the explicit Dispose
    ''' after it returns. Every page handler below keeps the same order: create, show, dispose.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New AboutBox1
        frmAbout.ShowDialog()
        frmAbout.Dispose()
    End Sub

    ''' <summary>
    ''' Quit from the File menu ends the whole process immediately, in the same way as
    ''' btnQuit_Click.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        End
    End Sub

    Private Sub MusicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MusicToolStripMenuItem.Click
        Dim frmMu As New frmMusic
        frmMu.ShowDialog()
        frmMu.Dispose()
    End Sub

    Private Sub FilmingAndToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FilmingAndToolStripMenuItem.Click
        Dim frmFi As New frmFilming
        frmFi.ShowDialog()
        frmFi.Dispose()
    End Sub

    Private Sub StationeryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StationeryToolStripMenuItem.Click
        Dim frmSta As New frmStationery
        frmSta.ShowDialog()
        frmSta.Dispose()
    End Sub

    Private Sub TransportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransportToolStripMenuItem.Click
        Dim frmTrans As New frmTransport
        frmTrans.ShowDialog()
        frmTrans.Dispose()
    End Sub

    ''' <summary>
    ''' This tile shows the report image and opens the simple report; the venues page is opened by
    ''' picvenue.
    ''' </summary>
    Private Sub picreport_Click(sender As Object, e As EventArgs) Handles picreport.Click
        SimpleReportToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub piccamera_Click(sender As Object, e As EventArgs) Handles piccamera.Click
        FilmingAndToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub pictransport_Click(sender As Object, e As EventArgs) Handles pictransport.Click
        TransportToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub picvenue_Click(sender As Object, e As EventArgs) Handles picvenue.Click
        VenuesToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub picpa_Click(sender As Object, e As EventArgs) Handles picpa.Click
        MusicToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub piccards_Click(sender As Object, e As EventArgs) Handles piccards.Click
        StationeryToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub VenuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VenuesToolStripMenuItem.Click

        Dim frmVnue As New frmVenues
        frmVnue.ShowDialog()
        frmVnue.Dispose()

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub SimpleReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimpleReportToolStripMenuItem.Click
        Dim frmSimpRep As New frmSimpleReport
        frmSimpRep.ShowDialog()
        frmSimpRep.Dispose()
    End Sub

    ''' <summary>
    ''' Load runs before the window is first shown, so the start-up dialog appears and must be
    ''' closed before the main screen becomes visible.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim frmOpen As New frmOpenDialog
        frmOpen.ShowDialog()
        frmOpen.Dispose()

    End Sub
    ''' <summary>
    ''' Builds the controls first, then checks the clock before the form can be shown.
    ''' </summary>
    Public Sub New()


        InitializeComponent()
        Dim td As Date
        td = Now
        ' Only the year of the current local date counts. Any date in 2015 passes, while a clock
        ' reading in 2016 gives 2016 > 2015, which shows the critical message, and End exits
        ' before Load ever runs.
        If td.Date.Year > 2015 Then
            MsgBox("This is an alpha/ trial version. Please install another version.", MsgBoxStyle.Critical)
            End
        End If
    End Sub

    Private Sub BandsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BandsToolStripMenuItem.Click
        Dim frmBand As New frmWeddingBand
        frmBand.ShowDialog()
        frmBand.Dispose()
    End Sub

    Private Sub AttireToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttireToolStripMenuItem.Click
        Dim frmTtre As New frmWeddingAttire
        frmTtre.ShowDialog()
        frmTtre.Dispose()
    End Sub

    ''' <summary>
    ''' This tile and picWeddingAttire repeat the menu handlers' code instead of calling them, so a
    ''' change to how the band or attire page opens must be made in both places.
    ''' </summary>
    Private Sub picWeddingBand_Click(sender As Object, e As EventArgs) Handles picWeddingBand.Click
        Dim frmBand As New frmWeddingBand
        frmBand.ShowDialog()
        frmBand.Dispose()
    End Sub

    Private Sub picWeddingAttire_Click(sender As Object, e As EventArgs) Handles picWeddingAttire.Click
        Dim frmTtre As New frmWeddingAttire
        frmTtre.ShowDialog()
        frmTtre.Dispose()
    End Sub

    ''' <summary>
    ''' The counselling-info page has no menu entry, so this tile is its only way in.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim frmMCI As New frmMarriageCounsellingInfo
        frmMCI.ShowDialog()
        frmMCI.Dispose()
    End Sub
End Class
