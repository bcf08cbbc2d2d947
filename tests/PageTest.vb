' Base for the tests: each test starts from reset settings, opens pages as the program's own
' handlers do (a new instance each time) and disposes them afterwards.
Public MustInherit Class PageTest

    Private ReadOnly opened As New List(Of Form)

    <SetUp>
    Public Sub ResetSettings()
        Global.EasyPlanner.My.Settings.Reset()
    End Sub

    <TearDown>
    Public Sub CloseOpenedPages()
        For Each page As Form In opened
            page.Dispose()
        Next
        opened.Clear()
    End Sub

    ''' <summary>Creates and shows a page, which runs its Load handler.</summary>
    Protected Function Open(Of T As {Form, New})() As T
        Dim page As New T
        opened.Add(page)
        page.Show()
        Return page
    End Function
End Class
