<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeddingBand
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtbridesring = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtgroomsring = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtwheretobuy = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtsetdaytobuy = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtcomment = New System.Windows.Forms.TextBox
        Me.chkalarmnotify = New System.Windows.Forms.CheckBox
        Me.btnsave = New System.Windows.Forms.Button
        Me.btngotowebsite = New System.Windows.Forms.Button
        Me.txtLinkWebsite = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bride's ring:"
        '
        'txtbridesring
        '
        Me.txtbridesring.Location = New System.Drawing.Point(180, 15)
        Me.txtbridesring.Name = "txtbridesring"
        Me.txtbridesring.Size = New System.Drawing.Size(220, 20)
        Me.txtbridesring.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Groom's ring:"
        '
        'txtgroomsring
        '
        Me.txtgroomsring.Location = New System.Drawing.Point(180, 41)
        Me.txtgroomsring.Name = "txtgroomsring"
        Me.txtgroomsring.Size = New System.Drawing.Size(220, 20)
        Me.txtgroomsring.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Where to buy:"
        '
        'txtwheretobuy
        '
        Me.txtwheretobuy.Location = New System.Drawing.Point(180, 67)
        Me.txtwheretobuy.Name = "txtwheretobuy"
        Me.txtwheretobuy.Size = New System.Drawing.Size(220, 20)
        Me.txtwheretobuy.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Day to buy:"
        '
        'dtsetdaytobuy
        '
        Me.dtsetdaytobuy.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtsetdaytobuy.Location = New System.Drawing.Point(180, 93)
        Me.dtsetdaytobuy.Name = "dtsetdaytobuy"
        Me.dtsetdaytobuy.Size = New System.Drawing.Size(220, 20)
        Me.dtsetdaytobuy.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Comment:"
        '
        'txtcomment
        '
        Me.txtcomment.Location = New System.Drawing.Point(180, 119)
        Me.txtcomment.Name = "txtcomment"
        Me.txtcomment.Size = New System.Drawing.Size(220, 20)
        Me.txtcomment.TabIndex = 9
        '
        'chkalarmnotify
        '
        Me.chkalarmnotify.AutoSize = True
        Me.chkalarmnotify.Location = New System.Drawing.Point(180, 145)
        Me.chkalarmnotify.Name = "chkalarmnotify"
        Me.chkalarmnotify.Size = New System.Drawing.Size(126, 17)
        Me.chkalarmnotify.TabIndex = 10
        Me.chkalarmnotify.Text = "Alarm / notify me"
        Me.chkalarmnotify.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(420, 15)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(111, 32)
        Me.btnsave.TabIndex = 11
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btngotowebsite
        '
        Me.btngotowebsite.Location = New System.Drawing.Point(16, 181)
        Me.btngotowebsite.Name = "btngotowebsite"
        Me.btngotowebsite.Size = New System.Drawing.Size(218, 38)
        Me.btngotowebsite.TabIndex = 12
        Me.btngotowebsite.Text = "Go to Bands Website"
        Me.btngotowebsite.UseVisualStyleBackColor = True
        '
        'txtLinkWebsite
        '
        Me.txtLinkWebsite.Location = New System.Drawing.Point(240, 181)
        Me.txtLinkWebsite.Multiline = True
        Me.txtLinkWebsite.Name = "txtLinkWebsite"
        Me.txtLinkWebsite.Size = New System.Drawing.Size(291, 35)
        Me.txtLinkWebsite.TabIndex = 13
        Me.txtLinkWebsite.Text = "http://planner-site.example/adverts.aspx"
        '
        'frmWeddingBand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 231)
        Me.Controls.Add(Me.txtLinkWebsite)
        Me.Controls.Add(Me.btngotowebsite)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.chkalarmnotify)
        Me.Controls.Add(Me.txtcomment)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtsetdaytobuy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtwheretobuy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtgroomsring)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtbridesring)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frmWeddingBand"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wedding Bands"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtbridesring As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtgroomsring As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtwheretobuy As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtsetdaytobuy As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtcomment As System.Windows.Forms.TextBox
    Friend WithEvents chkalarmnotify As System.Windows.Forms.CheckBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btngotowebsite As System.Windows.Forms.Button
    Friend WithEvents txtLinkWebsite As System.Windows.Forms.TextBox
End Class
