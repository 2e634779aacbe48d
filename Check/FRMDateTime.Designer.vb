<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMDateTime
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LBLMessage = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXTDate = New CurrencyTextBox.FarsiDate()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBLMessage
        '
        Me.LBLMessage.Location = New System.Drawing.Point(12, 9)
        Me.LBLMessage.Name = "LBLMessage"
        Me.LBLMessage.Size = New System.Drawing.Size(330, 40)
        Me.LBLMessage.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(270, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "تاریخ :"
        '
        'TXTDate
        '
        Me.TXTDate.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDate.Location = New System.Drawing.Point(130, 55)
        Me.TXTDate.Name = "TXTDate"
        Me.TXTDate.Size = New System.Drawing.Size(120, 29)
        Me.TXTDate.TabIndex = 2
        '
        'BTNOK
        '
        Me.BTNOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BTNOK.Location = New System.Drawing.Point(186, 100)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(75, 30)
        Me.BTNOK.TabIndex = 3
        Me.BTNOK.Text = "تایید"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNCancel
        '
        Me.BTNCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTNCancel.Location = New System.Drawing.Point(95, 100)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(75, 30)
        Me.BTNCancel.TabIndex = 4
        Me.BTNCancel.Text = "انصراف"
        Me.BTNCancel.UseVisualStyleBackColor = True
        '
        'FRMDateTime
        '
        Me.AcceptButton = Me.BTNOK
        Me.CancelButton = Me.BTNCancel
        Me.ClientSize = New System.Drawing.Size(354, 142)
        Me.Controls.Add(Me.BTNCancel)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.TXTDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LBLMessage)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMDateTime"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBLMessage As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXTDate As CurrencyTextBox.FarsiDate
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNCancel As System.Windows.Forms.Button
End Class
