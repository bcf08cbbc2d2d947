<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVenues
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
        Me.txttown = New System.Windows.Forms.TextBox
        Me.chkindoor = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtplaces = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtisdayfree = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtpersonincharge = New System.Windows.Forms.TextBox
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
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Town:"
        '
        'txttown
        '
        Me.txttown.Location = New System.Drawing.Point(180, 15)
        Me.txttown.Name = "txttown"
        Me.txttown.Size = New System.Drawing.Size(220, 20)
        Me.txttown.TabIndex = 1
        '
        'chkindoor
        '
        Me.chkindoor.AutoSize = True
        Me.chkindoor.Location = New System.Drawing.Point(180, 41)
        Me.chkindoor.Name = "chkindoor"
        Me.chkindoor.Size = New System.Drawing.Size(60, 17)
        Me.chkindoor.TabIndex = 2
        Me.chkindoor.Text = "Indoor"
        Me.chkindoor.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Places:"
        '
        'txtplaces
        '
        Me.txtplaces.Location = New System.Drawing.Point(180, 67)
        Me.txtplaces.Name = "txtplaces"
        Me.txtplaces.Size = New System.Drawing.Size(220, 20)
        Me.txtplaces.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Is the day free:"
        '
        'txtisdayfree
        '
        Me.txtisdayfree.Location = New System.Drawing.Point(180, 93)
        Me.txtisdayfree.Name = "txtisdayfree"
        Me.txtisdayfree.Size = New System.Drawing.Size(220, 20)
        Me.txtisdayfree.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Person in charge:"
        '
        'txtpersonincharge
        '
        Me.txtpersonincharge.Location = New System.Drawing.Point(180, 119)
        Me.txtpersonincharge.Name = "txtpersonincharge"
        Me.txtpersonincharge.Size = New System.Drawing.Size(220, 20)
        Me.txtpersonincharge.TabIndex = 8
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(420, 15)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(111, 32)
        Me.btnsave.TabIndex = 9
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btngotowebsite
        '
        Me.btngotowebsite.Location = New System.Drawing.Point(16, 155)
        Me.btngotowebsite.Name = "btngotowebsite"
        Me.btngotowebsite.Size = New System.Drawing.Size(218, 38)
        Me.btngotowebsite.TabIndex = 10
        Me.btngotowebsite.Text = "Go to Venues Website"
        Me.btngotowebsite.UseVisualStyleBackColor = True
        '
        'txtLinkWebsite
        '
        Me.txtLinkWebsite.Location = New System.Drawing.Point(240, 155)
        Me.txtLinkWebsite.Multiline = True
        Me.txtLinkWebsite.Name = "txtLinkWebsite"
        Me.txtLinkWebsite.Size = New System.Drawing.Size(291, 35)
        Me.txtLinkWebsite.TabIndex = 11
        Me.txtLinkWebsite.Text = "http://planner-site.example/adverts.aspx"
        '
        'frmVenues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 205)
        Me.Controls.Add(Me.txtLinkWebsite)
        Me.Controls.Add(Me.btngotowebsite)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.txtpersonincharge)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtisdayfree)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtplaces)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkindoor)
        Me.Controls.Add(Me.txttown)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frmVenues"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Venues"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txttown As System.Windows.Forms.TextBox
    Friend WithEvents chkindoor As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtplaces As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtisdayfree As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtpersonincharge As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btngotowebsite As System.Windows.Forms.Button
    Friend WithEvents txtLinkWebsite As System.Windows.Forms.TextBox
End Class
