<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarriageCounsellingInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLinkWebsite = New System.Windows.Forms.TextBox()
        Me.btngotowebsite = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.lstfiletoopen = New System.Windows.Forms.ListBox()
        Me.txtselectedfolderOrFilepath = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnbrowse = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnopenfile = New System.Windows.Forms.Button()
        Me.btnopenFilesNew = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtLinkWebsite
        '
        Me.txtLinkWebsite.Location = New System.Drawing.Point(12, 12)
        Me.txtLinkWebsite.Multiline = True
        Me.txtLinkWebsite.Name = "txtLinkWebsite"
        Me.txtLinkWebsite.Size = New System.Drawing.Size(337, 35)
        Me.txtLinkWebsite.TabIndex = 47
        Me.txtLinkWebsite.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://planner.example/pelroto/counselling.aspx"
        '
        'btngotowebsite
        '
        Me.btngotowebsite.Location = New System.Drawing.Point(355, 12)
        Me.btngotowebsite.Name = "btngotowebsite"
        Me.btngotowebsite.Size = New System.Drawing.Size(199, 38)
        Me.btngotowebsite.TabIndex = 46
        Me.btngotowebsite.Text = "Go to Marriage Counselling Website"
        Me.btngotowebsite.UseVisualStyleBackColor = True
        '
        'lstfiletoopen
        '
        Me.lstfiletoopen.FormattingEnabled = True
        Me.lstfiletoopen.Location = New System.Drawing.Point(471, 56)
        Me.lstfiletoopen.Name = "lstfiletoopen"
        Me.lstfiletoopen.Size = New System.Drawing.Size(98, 30)
        Me.lstfiletoopen.TabIndex = 50
        Me.lstfiletoopen.Visible = False
        '
        'txtselectedfolderOrFilepath
        '
        Me.txtselectedfolderOrFilepath.Location = New System.Drawing.Point(12, 89)
        Me.txtselectedfolderOrFilepath.Name = "txtselectedfolderOrFilepath"
        Me.txtselectedfolderOrFilepath.Size = New System.Drawing.Size(349, 20)
        Me.txtselectedfolderOrFilepath.TabIndex = 51
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Open a file from your computer:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(468, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Click on a file to open:"
        Me.Label2.Visible = False
        '
        'btnbrowse
        '
        Me.btnbrowse.Location = New System.Drawing.Point(582, 29)
        Me.btnbrowse.Name = "btnbrowse"
        Me.btnbrowse.Size = New System.Drawing.Size(60, 21)
        Me.btnbrowse.TabIndex = 54
        Me.btnbrowse.Text = "Browse"
        Me.btnbrowse.UseVisualStyleBackColor = True
        Me.btnbrowse.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 122)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(620, 593)
        Me.WebBrowser1.TabIndex = 55
        '
        'btnopenfile
        '
        Me.btnopenfile.Location = New System.Drawing.Point(367, 85)
        Me.btnopenfile.Name = "btnopenfile"
        Me.btnopenfile.Size = New System.Drawing.Size(29, 26)
        Me.btnopenfile.TabIndex = 56
        Me.btnopenfile.Text = "o"
        Me.btnopenfile.UseVisualStyleBackColor = True
        '
        'btnopenFilesNew
        '
        Me.btnopenFilesNew.Location = New System.Drawing.Point(440, 85)
        Me.btnopenFilesNew.Name = "btnopenFilesNew"
        Me.btnopenFilesNew.Size = New System.Drawing.Size(102, 27)
        Me.btnopenFilesNew.TabIndex = 57
        Me.btnopenFilesNew.Text = "Browse"
        Me.btnopenFilesNew.UseVisualStyleBackColor = True
        '
        'frmMarriageCounsellingInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 750)
        Me.Controls.Add(Me.btnopenFilesNew)
        Me.Controls.Add(Me.btnopenfile)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.btnbrowse)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtselectedfolderOrFilepath)
        Me.Controls.Add(Me.lstfiletoopen)
        Me.Controls.Add(Me.txtLinkWebsite)
        Me.Controls.Add(Me.btngotowebsite)
        Me.Name = "frmMarriageCounsellingInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Marriage Counselling Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLinkWebsite As System.Windows.Forms.TextBox
    Friend WithEvents btngotowebsite As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lstfiletoopen As System.Windows.Forms.ListBox
    Friend WithEvents txtselectedfolderOrFilepath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnbrowse As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnopenfile As System.Windows.Forms.Button
    Friend WithEvents btnopenFilesNew As System.Windows.Forms.Button
End Class
