<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMDasteCheckMain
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMDasteCheckMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CBSaderNashode = New System.Windows.Forms.CheckBox
        Me.CBSaderShode = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CMBBank = New System.Windows.Forms.ComboBox
        Me.BankhesabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New DSCheck2
        Me.DGrid = New System.Windows.Forms.DataGridView
        Me.DGNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGBankID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSaderShode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DasteCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BTNEdit = New System.Windows.Forms.Button
        Me.BTNAdd = New System.Windows.Forms.Button
        Me.BTNDelete = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LBLCount = New System.Windows.Forms.Label
        Me.BTNSelect = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DasteCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CBSaderNashode)
        Me.GroupBox1.Controls.Add(Me.CBSaderShode)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CMBBank)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 78)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CBSaderNashode
        '
        Me.CBSaderNashode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBSaderNashode.BackColor = System.Drawing.Color.Transparent
        Me.CBSaderNashode.Checked = True
        Me.CBSaderNashode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBSaderNashode.Location = New System.Drawing.Point(208, 48)
        Me.CBSaderNashode.Name = "CBSaderNashode"
        Me.CBSaderNashode.Size = New System.Drawing.Size(112, 18)
        Me.CBSaderNashode.TabIndex = 2
        Me.CBSaderNashode.Text = "صادر نشده"
        Me.CBSaderNashode.UseVisualStyleBackColor = False
        '
        'CBSaderShode
        '
        Me.CBSaderShode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBSaderShode.BackColor = System.Drawing.Color.Transparent
        Me.CBSaderShode.Checked = True
        Me.CBSaderShode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBSaderShode.Location = New System.Drawing.Point(326, 48)
        Me.CBSaderShode.Name = "CBSaderShode"
        Me.CBSaderShode.Size = New System.Drawing.Size(110, 18)
        Me.CBSaderShode.TabIndex = 2
        Me.CBSaderShode.Text = "صادر شده"
        Me.CBSaderShode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(442, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "بانک :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CMBBank
        '
        Me.CMBBank.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMBBank.DataSource = Me.BankhesabBindingSource
        Me.CMBBank.DisplayMember = "Name"
        Me.CMBBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBBank.FormattingEnabled = True
        Me.CMBBank.Location = New System.Drawing.Point(7, 20)
        Me.CMBBank.Name = "CMBBank"
        Me.CMBBank.Size = New System.Drawing.Size(429, 22)
        Me.CMBBank.TabIndex = 0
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
        'DGrid
        '
        Me.DGrid.AllowUserToAddRows = False
        Me.DGrid.AllowUserToDeleteRows = False
        Me.DGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGrid.AutoGenerateColumns = False
        Me.DGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGNumber, Me.DGBankID, Me.DGSaderShode})
        Me.DGrid.DataSource = Me.DasteCheckBindingSource
        Me.DGrid.Location = New System.Drawing.Point(72, 97)
        Me.DGrid.MultiSelect = False
        Me.DGrid.Name = "DGrid"
        Me.DGrid.ReadOnly = True
        Me.DGrid.RowHeadersVisible = False
        Me.DGrid.RowTemplate.Height = 29
        Me.DGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGrid.Size = New System.Drawing.Size(440, 327)
        Me.DGrid.TabIndex = 5
        '
        'DGNumber
        '
        Me.DGNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DGNumber.DataPropertyName = "Number"
        Me.DGNumber.HeaderText = "سریال"
        Me.DGNumber.Name = "DGNumber"
        Me.DGNumber.ReadOnly = True
        '
        'DGBankID
        '
        Me.DGBankID.DataPropertyName = "BankID"
        Me.DGBankID.HeaderText = "ردیف بانک"
        Me.DGBankID.Name = "DGBankID"
        Me.DGBankID.ReadOnly = True
        Me.DGBankID.Visible = False
        '
        'DGSaderShode
        '
        Me.DGSaderShode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DGSaderShode.DataPropertyName = "SaderShode"
        DataGridViewCellStyle2.Format = "1='True';2='False'"
        Me.DGSaderShode.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGSaderShode.HeaderText = "وضعیت"
        Me.DGSaderShode.Name = "DGSaderShode"
        Me.DGSaderShode.ReadOnly = True
        Me.DGSaderShode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGSaderShode.Visible = False
        '
        'DasteCheckBindingSource
        '
        Me.DasteCheckBindingSource.DataMember = "DasteCheck"
        Me.DasteCheckBindingSource.DataSource = Me.DS
        '
        'BTNEdit
        '
        Me.BTNEdit.BackgroundImage = CType(resources.GetObject("BTNEdit.BackgroundImage"), System.Drawing.Image)
        Me.BTNEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTNEdit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BTNEdit.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BTNEdit.Location = New System.Drawing.Point(12, 193)
        Me.BTNEdit.Name = "BTNEdit"
        Me.BTNEdit.Size = New System.Drawing.Size(54, 42)
        Me.BTNEdit.TabIndex = 60
        Me.BTNEdit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTNEdit, "ویرایش")
        Me.BTNEdit.UseVisualStyleBackColor = True
        Me.BTNEdit.Visible = False
        '
        'BTNAdd
        '
        Me.BTNAdd.BackgroundImage = CType(resources.GetObject("BTNAdd.BackgroundImage"), System.Drawing.Image)
        Me.BTNAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTNAdd.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BTNAdd.Location = New System.Drawing.Point(12, 145)
        Me.BTNAdd.Name = "BTNAdd"
        Me.BTNAdd.Size = New System.Drawing.Size(54, 42)
        Me.BTNAdd.TabIndex = 59
        Me.BTNAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTNAdd, "تعریف دسته چک")
        Me.BTNAdd.UseVisualStyleBackColor = True
        '
        'BTNDelete
        '
        Me.BTNDelete.BackgroundImage = CType(resources.GetObject("BTNDelete.BackgroundImage"), System.Drawing.Image)
        Me.BTNDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTNDelete.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BTNDelete.Location = New System.Drawing.Point(12, 97)
        Me.BTNDelete.Name = "BTNDelete"
        Me.BTNDelete.Size = New System.Drawing.Size(54, 42)
        Me.BTNDelete.TabIndex = 58
        Me.BTNDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BTNDelete, "حذف")
        Me.BTNDelete.UseVisualStyleBackColor = True
        '
        'LBLCount
        '
        Me.LBLCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLCount.BackColor = System.Drawing.Color.Transparent
        Me.LBLCount.ForeColor = System.Drawing.Color.Blue
        Me.LBLCount.Location = New System.Drawing.Point(4, 431)
        Me.LBLCount.Name = "LBLCount"
        Me.LBLCount.Size = New System.Drawing.Size(508, 22)
        Me.LBLCount.TabIndex = 61
        Me.LBLCount.Text = "-"
        Me.LBLCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTNSelect
        '
        Me.BTNSelect.Location = New System.Drawing.Point(12, 97)
        Me.BTNSelect.Name = "BTNSelect"
        Me.BTNSelect.Size = New System.Drawing.Size(54, 139)
        Me.BTNSelect.TabIndex = 62
        Me.BTNSelect.Text = "انتخاب چک"
        Me.BTNSelect.UseVisualStyleBackColor = True
        Me.BTNSelect.Visible = False
        '
        'FRMDasteCheckMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 462)
        Me.Controls.Add(Me.LBLCount)
        Me.Controls.Add(Me.BTNEdit)
        Me.Controls.Add(Me.BTNAdd)
        Me.Controls.Add(Me.BTNDelete)
        Me.Controls.Add(Me.DGrid)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BTNSelect)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(288, 284)
        Me.Name = "FRMDasteCheckMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش دسته چک"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.BankhesabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DasteCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMBBank As System.Windows.Forms.ComboBox
    Friend WithEvents DasteCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS As DSCheck2
    Friend WithEvents BTNEdit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTNAdd As System.Windows.Forms.Button
    Friend WithEvents BTNDelete As System.Windows.Forms.Button
    Friend WithEvents BankhesabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CBSaderNashode As System.Windows.Forms.CheckBox
    Friend WithEvents CBSaderShode As System.Windows.Forms.CheckBox
    Friend WithEvents DGNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGBankID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSaderShode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LBLCount As System.Windows.Forms.Label
    Friend WithEvents BTNSelect As System.Windows.Forms.Button
End Class
