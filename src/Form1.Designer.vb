<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeddingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilmingAndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StationeryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirthdayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KitchenPartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherFunctionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picWeddingAttire = New System.Windows.Forms.PictureBox()
        Me.picWeddingBand = New System.Windows.Forms.PictureBox()
        Me.piccards = New System.Windows.Forms.PictureBox()
        Me.picpa = New System.Windows.Forms.PictureBox()
        Me.pictransport = New System.Windows.Forms.PictureBox()
        Me.picvenue = New System.Windows.Forms.PictureBox()
        Me.piccamera = New System.Windows.Forms.PictureBox()
        Me.picreport = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeddingAttire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeddingBand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piccards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picpa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictransport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picvenue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piccamera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picreport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.WeddingToolStripMenuItem, Me.BirthdayToolStripMenuItem, Me.KitchenPartyToolStripMenuItem, Me.OtherFunctionToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(863, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'WeddingToolStripMenuItem
        '
        Me.WeddingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VenuesToolStripMenuItem, Me.MusicToolStripMenuItem, Me.FilmingAndToolStripMenuItem, Me.StationeryToolStripMenuItem, Me.TransportToolStripMenuItem, Me.SimpleReportToolStripMenuItem, Me.BandsToolStripMenuItem, Me.AttireToolStripMenuItem})
        Me.WeddingToolStripMenuItem.Name = "WeddingToolStripMenuItem"
        Me.WeddingToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.WeddingToolStripMenuItem.Text = "Wedding"
        '
        'VenuesToolStripMenuItem
        '
        Me.VenuesToolStripMenuItem.Name = "VenuesToolStripMenuItem"
        Me.VenuesToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.VenuesToolStripMenuItem.Text = "Venues"
        '
        'MusicToolStripMenuItem
        '
        Me.MusicToolStripMenuItem.Name = "MusicToolStripMenuItem"
        Me.MusicToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.MusicToolStripMenuItem.Text = "Music"
        '
        'FilmingAndToolStripMenuItem
        '
        Me.FilmingAndToolStripMenuItem.Name = "FilmingAndToolStripMenuItem"
        Me.FilmingAndToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.FilmingAndToolStripMenuItem.Text = "Filming / Photographing"
        '
        'StationeryToolStripMenuItem
        '
        Me.StationeryToolStripMenuItem.Name = "StationeryToolStripMenuItem"
        Me.StationeryToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.StationeryToolStripMenuItem.Text = "Stationery"
        '
        'TransportToolStripMenuItem
        '
        Me.TransportToolStripMenuItem.Name = "TransportToolStripMenuItem"
        Me.TransportToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TransportToolStripMenuItem.Text = "Transport"
        '
        'SimpleReportToolStripMenuItem
        '
        Me.SimpleReportToolStripMenuItem.Name = "SimpleReportToolStripMenuItem"
        Me.SimpleReportToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SimpleReportToolStripMenuItem.Text = "Simple Report"
        '
        'BandsToolStripMenuItem
        '
        Me.BandsToolStripMenuItem.Name = "BandsToolStripMenuItem"
        Me.BandsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.BandsToolStripMenuItem.Text = "Bands"
        '
        'AttireToolStripMenuItem
        '
        Me.AttireToolStripMenuItem.Name = "AttireToolStripMenuItem"
        Me.AttireToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AttireToolStripMenuItem.Text = "Attire"
        '
        'BirthdayToolStripMenuItem
        '
        Me.BirthdayToolStripMenuItem.Enabled = False
        Me.BirthdayToolStripMenuItem.Name = "BirthdayToolStripMenuItem"
        Me.BirthdayToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.BirthdayToolStripMenuItem.Text = "Birthday"
        '
        'KitchenPartyToolStripMenuItem
        '
        Me.KitchenPartyToolStripMenuItem.Enabled = False
        Me.KitchenPartyToolStripMenuItem.Name = "KitchenPartyToolStripMenuItem"
        Me.KitchenPartyToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.KitchenPartyToolStripMenuItem.Text = "Kitchen-Party"
        '
        'OtherFunctionToolStripMenuItem
        '
        Me.OtherFunctionToolStripMenuItem.Name = "OtherFunctionToolStripMenuItem"
        Me.OtherFunctionToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.OtherFunctionToolStripMenuItem.Text = "Other-Function"
        Me.OtherFunctionToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(380, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Click on an item"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.marriagecounsellinginfo
        Me.PictureBox1.Location = New System.Drawing.Point(369, 368)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 95)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'picWeddingAttire
        '
        Me.picWeddingAttire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWeddingAttire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWeddingAttire.Image = My.Resources.Resources.weddingattire
        Me.picWeddingAttire.Location = New System.Drawing.Point(489, 368)
        Me.picWeddingAttire.Name = "picWeddingAttire"
        Me.picWeddingAttire.Size = New System.Drawing.Size(116, 95)
        Me.picWeddingAttire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWeddingAttire.TabIndex = 16
        Me.picWeddingAttire.TabStop = False
        '
        'picWeddingBand
        '
        Me.picWeddingBand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWeddingBand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWeddingBand.Image = My.Resources.Resources.weddingbands
        Me.picWeddingBand.Location = New System.Drawing.Point(240, 368)
        Me.picWeddingBand.Name = "picWeddingBand"
        Me.picWeddingBand.Size = New System.Drawing.Size(123, 95)
        Me.picWeddingBand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWeddingBand.TabIndex = 15
        Me.picWeddingBand.TabStop = False
        '
        'piccards
        '
        Me.piccards.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.piccards.Cursor = System.Windows.Forms.Cursors.Hand
        Me.piccards.Image = My.Resources.Resources.invitation_cards
        Me.piccards.Location = New System.Drawing.Point(489, 262)
        Me.piccards.Name = "piccards"
        Me.piccards.Size = New System.Drawing.Size(116, 95)
        Me.piccards.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piccards.TabIndex = 13
        Me.piccards.TabStop = False
        '
        'picpa
        '
        Me.picpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picpa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picpa.Image = My.Resources.Resources.music_pa_sy
        Me.picpa.Location = New System.Drawing.Point(240, 129)
        Me.picpa.Name = "picpa"
        Me.picpa.Size = New System.Drawing.Size(123, 115)
        Me.picpa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picpa.TabIndex = 11
        Me.picpa.TabStop = False
        '
        'pictransport
        '
        Me.pictransport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictransport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pictransport.Image = My.Resources.Resources.wedding_vehicle
        Me.pictransport.Location = New System.Drawing.Point(489, 129)
        Me.pictransport.Name = "pictransport"
        Me.pictransport.Size = New System.Drawing.Size(116, 115)
        Me.pictransport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictransport.TabIndex = 10
        Me.pictransport.TabStop = False
        '
        'picvenue
        '
        Me.picvenue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picvenue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picvenue.Image = My.Resources.Resources.venue
        Me.picvenue.Location = New System.Drawing.Point(240, 262)
        Me.picvenue.Name = "picvenue"
        Me.picvenue.Size = New System.Drawing.Size(123, 95)
        Me.picvenue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picvenue.TabIndex = 9
        Me.picvenue.TabStop = False
        '
        'piccamera
        '
        Me.piccamera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.piccamera.Cursor = System.Windows.Forms.Cursors.Hand
        Me.piccamera.Image = My.Resources.Resources.filming
        Me.piccamera.InitialImage = My.Resources.Resources.wedding_vehicle
        Me.piccamera.Location = New System.Drawing.Point(369, 129)
        Me.piccamera.Name = "piccamera"
        Me.piccamera.Size = New System.Drawing.Size(114, 115)
        Me.piccamera.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piccamera.TabIndex = 8
        Me.piccamera.TabStop = False
        '
        'picreport
        '
        Me.picreport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picreport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picreport.Image = My.Resources.Resources.report
        Me.picreport.Location = New System.Drawing.Point(369, 262)
        Me.picreport.Name = "picreport"
        Me.picreport.Size = New System.Drawing.Size(114, 95)
        Me.picreport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picreport.TabIndex = 7
        Me.picreport.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(863, 526)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.picWeddingAttire)
        Me.Controls.Add(Me.picWeddingBand)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.piccards)
        Me.Controls.Add(Me.picpa)
        Me.Controls.Add(Me.pictransport)
        Me.Controls.Add(Me.picvenue)
        Me.Controls.Add(Me.piccamera)
        Me.Controls.Add(Me.picreport)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Easy Planner"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeddingAttire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeddingBand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piccards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picpa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictransport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picvenue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piccamera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picreport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WeddingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirthdayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KitchenPartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherFunctionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picreport As System.Windows.Forms.PictureBox
    Friend WithEvents piccamera As System.Windows.Forms.PictureBox
    Friend WithEvents picvenue As System.Windows.Forms.PictureBox
    Friend WithEvents pictransport As System.Windows.Forms.PictureBox
    Friend WithEvents picpa As System.Windows.Forms.PictureBox
    Friend WithEvents piccards As System.Windows.Forms.PictureBox
    Friend WithEvents VenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilmingAndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StationeryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BandsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picWeddingAttire As System.Windows.Forms.PictureBox
    Friend WithEvents picWeddingBand As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
