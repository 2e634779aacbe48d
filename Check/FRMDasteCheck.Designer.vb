<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FRMDasteCheck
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMDasteCheck))
        Me.NUDSerial1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CMBBank = New System.Windows.Forms.ComboBox()
        Me.BankhesabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New Check.DSCheck2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NUDCount = New System.Windows.Forms.NumericUpDown()
        Me.NUDSerial2 = New System.Windows.Forms.NumericUpDown()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNCancel = New System.Windows.Forms.Button()
        CType(Me.NUDSerial1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDSerial2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NUDSerial1
        '
        Me.NUDSerial1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDSerial1.ForeColor = System.Drawing.Color.Red
        Me.NUDSerial1.Location = New System.Drawing.Point(206, 54)
        Me.NUDSerial1.Maximum = New Decimal(New Integer() {-1981284353, -1966660860, 0, 0})
        Me.NUDSerial1.Name = "NUDSerial1"
        Me.NUDSerial1.Size = New System.Drawing.Size(140, 29)
        Me.NUDSerial1.TabIndex = 3
        Me.NUDSerial1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CMBBank)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NUDCount)
        Me.GroupBox1.Controls.Add(Me.NUDSerial2)
        Me.GroupBox1.Controls.Add(Me.NUDSerial1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 127)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CMBBank
        '
        Me.CMBBank.DataSource = Me.BankhesabBindingSource
        Me.CMBBank.DisplayMember = "Name"
        Me.CMBBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBBank.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBBank.FormattingEnabled = True
        Me.CMBBank.Location = New System.Drawing.Point(6, 17)
        Me.CMBBank.Name = "CMBBank"
        Me.CMBBank.Size = New System.Drawing.Size(362, 31)
        Me.CMBBank.TabIndex = 1
        Me.CMBBank.ValueMember = "ID"
        '
        'BankhesabBindingSource
        '
        Me.BankhesabBindingSource.DataMember = "Bank_hesab"
        Me.BankhesabBindingSource.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "DSCheck2"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 29)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "تعداد برگه :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(352, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 29)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "تا سریال :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(374, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 31)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "بانک :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(352, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 29)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "از سریال :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUDCount
        '
        Me.NUDCount.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDCount.Location = New System.Drawing.Point(6, 54)
        Me.NUDCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDCount.Name = "NUDCount"
        Me.NUDCount.Size = New System.Drawing.Size(72, 29)
        Me.NUDCount.TabIndex = 5
        Me.NUDCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDSerial2
        '
        Me.NUDSerial2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NUDSerial2.Enabled = False
        Me.NUDSerial2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDSerial2.ForeColor = System.Drawing.Color.Red
        Me.NUDSerial2.Location = New System.Drawing.Point(206, 89)
        Me.NUDSerial2.Maximum = New Decimal(New Integer() {-1981284353, -1966660860, 0, 0})
        Me.NUDSerial2.Name = "NUDSerial2"
        Me.NUDSerial2.ReadOnly = True
        Me.NUDSerial2.Size = New System.Drawing.Size(140, 29)
        Me.NUDSerial2.TabIndex = 7
        Me.NUDSerial2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTNOK
        '
        Me.BTNOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNOK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNOK.Image = CType(resources.GetObject("BTNOK.Image"), System.Drawing.Image)
        Me.BTNOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNOK.Location = New System.Drawing.Point(116, 147)
        Me.BTNOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(96, 40)
        Me.BTNOK.TabIndex = 1
        Me.BTNOK.Text = "تایید"
        Me.BTNOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNCancel
        '
        Me.BTNCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTNCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNCancel.Image = CType(resources.GetObject("BTNCancel.Image"), System.Drawing.Image)
        Me.BTNCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTNCancel.Location = New System.Drawing.Point(14, 147)
        Me.BTNCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BTNCancel.Name = "BTNCancel"
        Me.BTNCancel.Size = New System.Drawing.Size(96, 40)
        Me.BTNCancel.TabIndex = 2
        Me.BTNCancel.Text = "انصراف"
        Me.BTNCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTNCancel.UseVisualStyleBackColor = True
        '
        'FRMDasteCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 200)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.BTNCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMDasteCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف دسته چک"
        CType(Me.NUDSerial1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDSerial2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NUDSerial1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NUDCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDSerial2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CMBBank As System.Windows.Forms.ComboBox
    Friend WithEvents BankhesabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS As Check.DSCheck2
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
