<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMRas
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
        Me.components = New System.ComponentModel.Container
        Me.BTNOK = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMASave = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LBLCount = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LBLBahreTotal = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LBLBahreMonth = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TXTBahreZarib = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LBLComent = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LBLTotalSum = New System.Windows.Forms.Label
        Me.LBLRasMonth = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LBLRasDay = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTNOK
        '
        Me.BTNOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNOK.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BTNOK.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTNOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BTNOK.Location = New System.Drawing.Point(12, 336)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(457, 33)
        Me.BTNOK.TabIndex = 11
        Me.BTNOK.TabStop = False
        Me.BTNOK.Text = "تایید"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMASave})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(159, 26)
        '
        'CMASave
        '
        Me.CMASave.Name = "CMASave"
        Me.CMASave.Size = New System.Drawing.Size(158, 22)
        Me.CMASave.Text = "ذخیره تنظیمات فرم"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GroupBox1.Controls.Add(Me.LBLCount)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.LBLBahreTotal)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LBLBahreMonth)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TXTBahreZarib)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.LBLComent)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LBLTotalSum)
        Me.GroupBox1.Controls.Add(Me.LBLRasMonth)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LBLRasDay)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(457, 318)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "راس گیری"
        '
        'LBLCount
        '
        Me.LBLCount.BackColor = System.Drawing.Color.Transparent
        Me.LBLCount.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLCount.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLCount.Location = New System.Drawing.Point(8, 105)
        Me.LBLCount.Name = "LBLCount"
        Me.LBLCount.Size = New System.Drawing.Size(122, 29)
        Me.LBLCount.TabIndex = 17
        Me.LBLCount.Text = "LBLCount"
        Me.LBLCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(306, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 29)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "بهره کل :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLBahreTotal
        '
        Me.LBLBahreTotal.BackColor = System.Drawing.Color.Transparent
        Me.LBLBahreTotal.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLBahreTotal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBahreTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLBahreTotal.Location = New System.Drawing.Point(4, 276)
        Me.LBLBahreTotal.Name = "LBLBahreTotal"
        Me.LBLBahreTotal.Size = New System.Drawing.Size(298, 29)
        Me.LBLBahreTotal.TabIndex = 15
        Me.LBLBahreTotal.Text = "LBLBahreTotal"
        Me.LBLBahreTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(306, 244)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 29)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "بهره ماهیانه :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLBahreMonth
        '
        Me.LBLBahreMonth.BackColor = System.Drawing.Color.Transparent
        Me.LBLBahreMonth.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLBahreMonth.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBahreMonth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLBahreMonth.Location = New System.Drawing.Point(4, 244)
        Me.LBLBahreMonth.Name = "LBLBahreMonth"
        Me.LBLBahreMonth.Size = New System.Drawing.Size(298, 29)
        Me.LBLBahreMonth.TabIndex = 13
        Me.LBLBahreMonth.Text = "LBLBahreMonth"
        Me.LBLBahreMonth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(211, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 29)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(306, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 29)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "درصد بهره :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXTBahreZarib
        '
        Me.TXTBahreZarib.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TXTBahreZarib.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXTBahreZarib.Location = New System.Drawing.Point(252, 212)
        Me.TXTBahreZarib.MaxLength = 5
        Me.TXTBahreZarib.Name = "TXTBahreZarib"
        Me.TXTBahreZarib.Size = New System.Drawing.Size(50, 29)
        Me.TXTBahreZarib.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label6.Location = New System.Drawing.Point(371, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "محاسبه راس"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(6, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(378, 23)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "___________________________________________________________________________________________________________________________________________________"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLComent
        '
        Me.LBLComent.BackColor = System.Drawing.Color.Transparent
        Me.LBLComent.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLComent.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLComent.ForeColor = System.Drawing.Color.Olive
        Me.LBLComent.Location = New System.Drawing.Point(6, 21)
        Me.LBLComent.Name = "LBLComent"
        Me.LBLComent.Size = New System.Drawing.Size(404, 59)
        Me.LBLComent.TabIndex = 7
        Me.LBLComent.Text = "دریافت وجوه انتخاب شده معادل با دریافت کل وجه در تاریخ 21/12/88 میبایشد ."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(371, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "محاسبه بهره"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(310, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "جمع وجوه انتخاب شده :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLTotalSum
        '
        Me.LBLTotalSum.BackColor = System.Drawing.Color.Transparent
        Me.LBLTotalSum.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLTotalSum.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLTotalSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLTotalSum.Location = New System.Drawing.Point(136, 105)
        Me.LBLTotalSum.Name = "LBLTotalSum"
        Me.LBLTotalSum.Size = New System.Drawing.Size(170, 29)
        Me.LBLTotalSum.TabIndex = 3
        Me.LBLTotalSum.Text = "LBLTotalSum"
        Me.LBLTotalSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLRasMonth
        '
        Me.LBLRasMonth.BackColor = System.Drawing.Color.Transparent
        Me.LBLRasMonth.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLRasMonth.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLRasMonth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLRasMonth.Location = New System.Drawing.Point(-4, 137)
        Me.LBLRasMonth.Name = "LBLRasMonth"
        Me.LBLRasMonth.Size = New System.Drawing.Size(138, 29)
        Me.LBLRasMonth.TabIndex = 2
        Me.LBLRasMonth.Text = "LBLRasMonth"
        Me.LBLRasMonth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(310, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "راس وجوه انتخاب شده :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLRasDay
        '
        Me.LBLRasDay.BackColor = System.Drawing.Color.Transparent
        Me.LBLRasDay.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBLRasDay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLRasDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LBLRasDay.Location = New System.Drawing.Point(152, 137)
        Me.LBLRasDay.Name = "LBLRasDay"
        Me.LBLRasDay.Size = New System.Drawing.Size(154, 29)
        Me.LBLRasDay.TabIndex = 0
        Me.LBLRasDay.Text = "LBLRasDay"
        Me.LBLRasDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(6, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(366, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "___________________________________________________________________________________________________________________________________________________"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FRMRas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 381)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BTNOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMRas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "راس گیری"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBLRasDay As System.Windows.Forms.Label
    Friend WithEvents LBLRasMonth As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBLTotalSum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBLComent As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXTBahreZarib As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LBLBahreTotal As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LBLBahreMonth As System.Windows.Forms.Label
    Friend WithEvents LBLCount As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMASave As System.Windows.Forms.ToolStripMenuItem
End Class
