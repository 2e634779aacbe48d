<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMDesignerMain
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
        Me.TV = New System.Windows.Forms.TreeView
        Me.BTNAdd = New System.Windows.Forms.Button
        Me.BTNDelete = New System.Windows.Forms.Button
        Me.BTNEdit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TV
        '
        Me.TV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TV.BackColor = System.Drawing.Color.Cornsilk
        Me.TV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TV.Location = New System.Drawing.Point(112, 12)
        Me.TV.Name = "TV"
        Me.TV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TV.RightToLeftLayout = True
        Me.TV.Size = New System.Drawing.Size(368, 330)
        Me.TV.TabIndex = 1
        '
        'BTNAdd
        '
        Me.BTNAdd.Location = New System.Drawing.Point(12, 41)
        Me.BTNAdd.Name = "BTNAdd"
        Me.BTNAdd.Size = New System.Drawing.Size(94, 23)
        Me.BTNAdd.TabIndex = 3
        Me.BTNAdd.Text = "اضافه"
        Me.BTNAdd.UseVisualStyleBackColor = True
        '
        'BTNDelete
        '
        Me.BTNDelete.Location = New System.Drawing.Point(12, 12)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(94, 23)
        Me.BTNDelete.TabIndex = 4
        Me.BTNDelete.Text = "حذف"
        Me.BTNDelete.UseVisualStyleBackColor = True
        '
        'BTNEdit
        '
        Me.BTNEdit.Location = New System.Drawing.Point(12, 70)
        Me.BTNEdit.Name = "BTNEdit"
        Me.BTNEdit.Size = New System.Drawing.Size(94, 23)
        Me.BTNEdit.TabIndex = 5
        Me.BTNEdit.Text = "ویرایش"
        Me.BTNEdit.UseVisualStyleBackColor = True
        '
        'FRMDesignerMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.ClientSize = New System.Drawing.Size(492, 354)
        Me.Controls.Add(Me.BTNEdit)
        Me.Controls.Add(Me.BTNDelete)
        Me.Controls.Add(Me.BTNAdd)
        Me.Controls.Add(Me.TV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMDesignerMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "طراح چک پرینت"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TV As System.Windows.Forms.TreeView
    Friend WithEvents BTNAdd As System.Windows.Forms.Button
    Friend WithEvents BTNDelete As System.Windows.Forms.Button
    Friend WithEvents BTNEdit As System.Windows.Forms.Button
End Class
