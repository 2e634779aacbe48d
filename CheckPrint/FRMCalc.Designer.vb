<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMCalc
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
        Me.netCalculator2 = New Softgroup.NetCalculator.NetCalculator()
        Me.SuspendLayout()
        '
        'netCalculator2
        '
        Me.netCalculator2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.netCalculator2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.netCalculator2.ButtonsBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.netCalculator2.CancelsForeColor = System.Drawing.Color.Gainsboro
        Me.netCalculator2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.netCalculator2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netCalculator2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.netCalculator2.Location = New System.Drawing.Point(0, 0)
        Me.netCalculator2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.netCalculator2.Name = "netCalculator2"
        Me.netCalculator2.OperatorsForeColor = System.Drawing.Color.GhostWhite
        Me.netCalculator2.ResultBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.netCalculator2.ResultForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.netCalculator2.Size = New System.Drawing.Size(351, 335)
        Me.netCalculator2.TabIndex = 16
        '
        'FRMCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 335)
        Me.Controls.Add(Me.netCalculator2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FRMCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ماشین حساب"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents netCalculator2 As Softgroup.NetCalculator.NetCalculator
End Class
