<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWedding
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
        Me.btnVenues = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnVenues
        '
        Me.btnVenues.Location = New System.Drawing.Point(67, 32)
        Me.btnVenues.Name = "btnVenues"
        Me.btnVenues.Size = New System.Drawing.Size(243, 38)
        Me.btnVenues.TabIndex = 0
        Me.btnVenues.Text = "Venue"
        Me.btnVenues.UseVisualStyleBackColor = True
        '
        'frmWedding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 343)
        Me.Controls.Add(Me.btnVenues)
        Me.MaximizeBox = False
        Me.Name = "frmWedding"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmWedding"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnVenues As System.Windows.Forms.Button
End Class
