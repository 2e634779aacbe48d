<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMSSMSSH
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
        Me.BTNZaman = New System.Windows.Forms.Button()
        Me.BTNFori = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BTNZaman
        '
        Me.BTNZaman.Location = New System.Drawing.Point(12, 89)
        Me.BTNZaman.Name = "BTNZaman"
        Me.BTNZaman.Size = New System.Drawing.Size(189, 77)
        Me.BTNZaman.TabIndex = 3
        Me.BTNZaman.Text = "ارسال در سررسید"
        Me.BTNZaman.UseVisualStyleBackColor = True
        '
        'BTNFori
        '
        Me.BTNFori.Location = New System.Drawing.Point(12, 12)
        Me.BTNFori.Name = "BTNFori"
        Me.BTNFori.Size = New System.Drawing.Size(189, 71)
        Me.BTNFori.TabIndex = 2
        Me.BTNFori.Text = "ارسال فوری"
        Me.BTNFori.UseVisualStyleBackColor = True
        '
        'FRMSSMSSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCoral
        Me.ClientSize = New System.Drawing.Size(212, 178)
        Me.Controls.Add(Me.BTNZaman)
        Me.Controls.Add(Me.BTNFori)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FRMSSMSSH"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FRMSSMSSH"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTNZaman As System.Windows.Forms.Button
    Friend WithEvents BTNFori As System.Windows.Forms.Button
End Class
