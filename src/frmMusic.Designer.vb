<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMusic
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
        Me.txtsongentering = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtmusicsystem = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtsongcuttingcake = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtsongopeningfloor = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtsongexiting = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtwhoisincharge = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbostatus = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtbywhen = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtfirstreviewdate = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.dtfinalreviewdate = New System.Windows.Forms.DateTimePicker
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
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Song for entering:"
        '
        'txtsongentering
        '
        Me.txtsongentering.Location = New System.Drawing.Point(180, 15)
        Me.txtsongentering.Name = "txtsongentering"
        Me.txtsongentering.Size = New System.Drawing.Size(220, 20)
        Me.txtsongentering.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Music system:"
        '
        'txtmusicsystem
        '
        Me.txtmusicsystem.Location = New System.Drawing.Point(180, 41)
        Me.txtmusicsystem.Name = "txtmusicsystem"
        Me.txtmusicsystem.Size = New System.Drawing.Size(220, 20)
        Me.txtmusicsystem.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Song for cutting the cake:"
        '
        'txtsongcuttingcake
        '
        Me.txtsongcuttingcake.Location = New System.Drawing.Point(180, 67)
        Me.txtsongcuttingcake.Name = "txtsongcuttingcake"
        Me.txtsongcuttingcake.Size = New System.Drawing.Size(220, 20)
        Me.txtsongcuttingcake.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Song for opening the floor:"
        '
        'txtsongopeningfloor
        '
        Me.txtsongopeningfloor.Location = New System.Drawing.Point(180, 93)
        Me.txtsongopeningfloor.Name = "txtsongopeningfloor"
        Me.txtsongopeningfloor.Size = New System.Drawing.Size(220, 20)
        Me.txtsongopeningfloor.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Song for exiting:"
        '
        'txtsongexiting
        '
        Me.txtsongexiting.Location = New System.Drawing.Point(180, 119)
        Me.txtsongexiting.Name = "txtsongexiting"
        Me.txtsongexiting.Size = New System.Drawing.Size(220, 20)
        Me.txtsongexiting.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Who is in charge:"
        '
        'txtwhoisincharge
        '
        Me.txtwhoisincharge.Location = New System.Drawing.Point(180, 145)
        Me.txtwhoisincharge.Name = "txtwhoisincharge"
        Me.txtwhoisincharge.Size = New System.Drawing.Size(220, 20)
        Me.txtwhoisincharge.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Status:"
        '
        'cbostatus
        '
        Me.cbostatus.FormattingEnabled = True
        Me.cbostatus.Items.AddRange(New Object() {"Done", "Pending", "Not done"})
        Me.cbostatus.Location = New System.Drawing.Point(180, 171)
        Me.cbostatus.Name = "cbostatus"
        Me.cbostatus.Size = New System.Drawing.Size(220, 21)
        Me.cbostatus.TabIndex = 13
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "First review date:"
        '
        'dtfirstreviewdate
        '
        Me.dtfirstreviewdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtfirstreviewdate.Location = New System.Drawing.Point(180, 223)
        Me.dtfirstreviewdate.Name = "dtfirstreviewdate"
        Me.dtfirstreviewdate.Size = New System.Drawing.Size(220, 20)
        Me.dtfirstreviewdate.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 252)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Final review date:"
        '
        'dtfinalreviewdate
        '
        Me.dtfinalreviewdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtfinalreviewdate.Location = New System.Drawing.Point(180, 249)
        Me.dtfinalreviewdate.Name = "dtfinalreviewdate"
        Me.dtfinalreviewdate.Size = New System.Drawing.Size(220, 20)
        Me.dtfinalreviewdate.TabIndex = 19
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(420, 15)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(111, 32)
        Me.btnsave.TabIndex = 20
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btngotowebsite
        '
        Me.btngotowebsite.Location = New System.Drawing.Point(16, 285)
        Me.btngotowebsite.Name = "btngotowebsite"
        Me.btngotowebsite.Size = New System.Drawing.Size(218, 38)
        Me.btngotowebsite.TabIndex = 21
        Me.btngotowebsite.Text = "Go to Music Website"
        Me.btngotowebsite.UseVisualStyleBackColor = True
        '
        'txtLinkWebsite
        '
        Me.txtLinkWebsite.Location = New System.Drawing.Point(240, 285)
        Me.txtLinkWebsite.Multiline = True
        Me.txtLinkWebsite.Name = "txtLinkWebsite"
        Me.txtLinkWebsite.Size = New System.Drawing.Size(291, 35)
        Me.txtLinkWebsite.TabIndex = 22
        Me.txtLinkWebsite.Text = "http://planner-site.example/adverts.aspx"
        '
        'frmMusic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 335)
        Me.Controls.Add(Me.txtLinkWebsite)
        Me.Controls.Add(Me.btngotowebsite)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.dtfinalreviewdate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dtfirstreviewdate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtbywhen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbostatus)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtwhoisincharge)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtsongexiting)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtsongopeningfloor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtsongcuttingcake)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtmusicsystem)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtsongentering)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frmMusic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Music"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsongentering As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtmusicsystem As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtsongcuttingcake As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtsongopeningfloor As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtsongexiting As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtwhoisincharge As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbostatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtbywhen As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtfirstreviewdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtfinalreviewdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btngotowebsite As System.Windows.Forms.Button
    Friend WithEvents txtLinkWebsite As System.Windows.Forms.TextBox
End Class
