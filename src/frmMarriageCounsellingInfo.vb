' Lets the user open the saved counselling link in an outside browser and show a chosen local file
' in the embedded browser pane. The Load handler fills the link and path boxes from user settings,
' and savemysettings writes them back: code 1 stores the link, code 2 stores a file path, and both
' end by saving all settings. The file-opening routines navigate the pane, put the path in the
' path box, then call savemysettings with code 2, so the box must be filled before the save reads
' it. The folder Browse button and the file list are hidden in the designer.
Imports System.IO
Public Class frmMarriageCounsellingInfo
    ''' <summary>
    ''' The link is saved before launching so an edited link comes back on the next load; the box's
    ''' current text, not the stored setting, is passed to the browser process.
    ''' </summary>
    Private Sub btngotowebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngotowebsite.Click
        savemysettings(1) 'maybe the user has updated the link
        Process.Start("iexplore.exe", txtLinkWebsite.Text)
    End Sub

    ''' <summary>
    ''' An empty SelectedPath, as when nothing has been chosen, skips both the message and the
    ''' folder opening.
    ''' </summary>
    Private Sub btnbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowse.Click
        FolderBrowserDialog1.ShowDialog()
        txtselectedfolderOrFilepath.Text = FolderBrowserDialog1.SelectedPath
        If txtselectedfolderOrFilepath.Text.Length > 0 Then
            MsgBox("The system will open the selected folder, please open the required files using windows explorer.", MsgBoxStyle.Information)
            OpenTheFolderContainingFiles()
        End If
    End Sub

    Private Sub lstfiletoopen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstfiletoopen.SelectedIndexChanged
        ' Only indexes above 0 show the message; the first item and no selection (-1) do nothing.
        If lstfiletoopen.SelectedIndex > 0 Then
            MsgBox("Files cannot be opened in this version. ", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick a file, shows it in the browser pane, then records its path in the path
    ''' box and in settings.
    ''' </summary>
    Sub OpenAFile()

        Dim fd As OpenFileDialog = New OpenFileDialog()
        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If fd.Filter <> "*.txt" Or fd.Filter <> "*.jpeg" Or fd.Filter <> "*.bmp" Then
                With fd
                    WebBrowser1.Navigate(fd.FileName)
                    fd.Dispose()
                End With
                txtselectedfolderOrFilepath.Text = fd.FileName
                savemysettings(2, fd.FileName)
            Else
                MsgBox("Not Supported!.Try Open using Windows Explorer", MsgBoxStyle.MsgBoxHelp)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Works like OpenAFile but takes the path from the caller instead of a dialog; the dialog
    ''' object only carries the file name through to the path box and the save.
    ''' </summary>
    Sub OpenAFileGivenPath(ByVal givenpath As String)

        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd.FileName = givenpath
        If fd.Filter <> "*.txt" Or fd.Filter <> "*.jpeg" Or fd.Filter <> "*.bmp" Then
            With fd
                WebBrowser1.Navigate(givenpath)
                fd.Dispose()
            End With
            txtselectedfolderOrFilepath.Text = fd.FileName
            savemysettings(2, fd.FileName)
        Else
            MsgBox("Not Supported!.Try Open using Windows Explorer", MsgBoxStyle.MsgBoxHelp)
        End If


    End Sub

    ''' <summary>
    ''' With code 2 the path box is checked but folderpath is stored, e.g. savemysettings(2,
    ''' "C:\a.pdf") with an empty path box stores nothing; My.Settings.Save still runs on every
    ''' call.
    ''' </summary>
    Sub savemysettings(ByVal saveWebsiteAs1SaveFolderPathAs2 As Integer, Optional ByVal folderpath As String = "")
        Select Case saveWebsiteAs1SaveFolderPathAs2
            Case 1
                If txtLinkWebsite.Text.Length = 0 Then
                    'do nothing
                Else
                    My.Settings.counselling_website = txtLinkWebsite.Text
                End If
            Case 2
                If txtselectedfolderOrFilepath.Text.Length = 0 Then
                    'do nothing
                Else
                    My.Settings.counselling_folderlocation = folderpath
                End If
        End Select
        'save all
        Call My.Settings.Save()

    End Sub

    Private Sub frmMarriageCounsellingInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only non-empty saved values replace the box contents, so on first run the designer's
        ' default link stays.
        If My.Settings.counselling_folderlocation.Length > 0 Then
            txtselectedfolderOrFilepath.Text = My.Settings.counselling_folderlocation
        End If
        If My.Settings.counselling_website.Length > 0 Then
            txtLinkWebsite.Text = My.Settings.counselling_website
        End If


    End Sub
    ''' <summary>
    ''' Makes sure the app's folder under My Documents exists; Directory.CreateDirectory also
    ''' creates any missing parent folders.
    ''' </summary>
    Sub CheckifDownloadsFolderExistsInApp()
        Dim PCDownloadsPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "/pelroto easy planner files"
        If Directory.Exists(PCDownloadsPath) Then 'ok
        Else 'create the folder
            Directory.CreateDirectory(PCDownloadsPath)

        End If
    End Sub

    Private Sub btnopenfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnopenfile.Click
        OpenAFileGivenPath(txtselectedfolderOrFilepath.Text)
    End Sub

    ''' <summary>
    ''' Starting a process with a folder path opens it in a shell window; a file path opens the file
    ''' in its associated program.
    ''' </summary>
    Sub OpenTheFolderContainingFiles()
        If txtselectedfolderOrFilepath.Text.Length > 0 Then
            Process.Start(txtselectedfolderOrFilepath.Text)
        End If
    End Sub

    Private Sub btnopenFilesNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnopenFilesNew.Click
        OpenAFile()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
