<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilming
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
        Me.txtfilming = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtdetails = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtvideographer = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtphotographer = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtbuyfilms = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cbostatus = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtadditionalcameras = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtbywhen = New System.Windows.Forms.DateTimePicker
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
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Filming:"
        '
        'txtfilming
        '
        Me.txtfilming.Location = New System.Drawing.Point(180, 15)
        Me.txtfilming.Name = "txtfilming"
        Me.txtfilming.Size = New System.Drawing.Size(220, 20)
        Me.txtfilming.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Details:"
        '
        'txtdetails
        '
        Me.txtdetails.Location = New System.Drawing.Point(180, 41)
        Me.txtdetails.Name = "txtdetails"
        Me.txtdetails.Size = New System.Drawing.Size(220, 20)
        Me.txtdetails.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Videographer:"
        '
        'txtvideographer
        '
        Me.txtvideographer.Location = New System.Drawing.Point(180, 67)
        Me.txtvideographer.Name = "txtvideographer"
        Me.txtvideographer.Size = New System.Drawing.Size(220, 20)
        Me.txtvideographer.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Photographer:"
        '
        'txtphotographer
        '
        Me.txtphotographer.Location = New System.Drawing.Point(180, 93)
        Me.txtphotographer.Name = "txtphotographer"
        Me.txtphotographer.Size = New System.Drawing.Size(220, 20)
        Me.txtphotographer.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Buy films:"
        '
        'txtbuyfilms
        '
        Me.txtbuyfilms.Location = New System.Drawing.Point(180, 119)
        Me.txtbuyfilms.Name = "txtbuyfilms"
        Me.txtbuyfilms.Size = New System.Drawing.Size(220, 20)
        Me.txtbuyfilms.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Status:"
        '
        'cbostatus
        '
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Items.AddRange(New Object() {"Done", "Pending", "Not done"})
        Me.cbostatus.Location = New System.Drawing.Point(180, 145)
        Me.cbostatus.Name = "cbostatus"
        Me.cbostatus.Size = New System.Drawing.Size(220, 21)
        Me.cbostatus.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Additional cameras:"
        '
        'txtadditionalcameras
        '
        Me.txtadditionalcameras.Location = New System.Drawing.Point(180, 171)
        Me.txtadditionalcameras.Name = "txtadditionalcameras"
        Me.txtadditionalcameras.Size = New System.Drawing.Size(220, 20)
        Me.txtadditionalcameras.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "By when:"
        '
        'dtbywhen
        '
        Me.dtbywhen.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtbywhen.Location = New System.Drawing.Point(180, 197)
        Me.dtbywhen.Name = "dtbywhen"
        Me.dtbywhen.Size = New System.Drawing.Size(220, 20)
        Me.dtbywhen.TabIndex = 15
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(420, 15)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(111, 32)
        Me.btnsave.TabIndex = 16
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btngotowebsite
        '
        Me.btngotowebsite.Location = New System.Drawing.Point(16, 233)
        Me.btngotowebsite.Name = "btngotowebsite"
        Me.btngotowebsite.Size = New System.Drawing.Size(218, 38)
        Me.btngotowebsite.TabIndex = 17
        Me.btngotowebsite.Text = "Go to Filming Website"
        Me.btngotowebsite.UseVisualStyleBackColor = True
        '
        'txtLinkWebsite
        '
        Me.txtLinkWebsite.Location = New System.Drawing.Point(240, 233)
        Me.txtLinkWebsite.Multiline = True
        Me.txtLinkWebsite.Name = "txtLinkWebsite"
        Me.txtLinkWebsite.Size = New System.Drawing.Size(291, 35)
        Me.txtLinkWebsite.TabIndex = 18
        Me.txtLinkWebsite.Text = "http://planner-site.example/adverts.aspx"
        '
        'frmFilming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 283)
        Me.Controls.Add(Me.txtLinkWebsite)
        Me.Controls.Add(Me.btngotowebsite)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.dtbywhen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtadditionalcameras)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbostatus)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtbuyfilms)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtphotographer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtvideographer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtdetails)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtfilming)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frmFilming"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filming / Photographing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtfilming As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtdetails As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtvideographer As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtphotographer As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtbuyfilms As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbostatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtadditionalcameras As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtbywhen As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btngotowebsite As System.Windows.Forms.Button
    Friend WithEvents txtLinkWebsite As System.Windows.Forms.TextBox
End Class
