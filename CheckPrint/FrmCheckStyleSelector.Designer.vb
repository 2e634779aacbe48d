<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCheckStyleSelector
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGrid = New System.Windows.Forms.DataGridView()
        Me.DGTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckTemplateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCheckPrint = New CheckPrint.DSCheckPrint()
        Me.BTNPrint = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TXTSearch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckTemplateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCheckPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(426, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "چک را از طرف تاریخ در پرینتر قرار دهید و سپس کلید چاپ چک را بفشارید"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGrid
        '
        Me.DGrid.AllowUserToAddRows = False
        Me.DGrid.AllowUserToDeleteRows = False
        Me.DGrid.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGrid.AutoGenerateColumns = False
        Me.DGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGTitle, Me.DGID})
        Me.DGrid.DataSource = Me.CheckTemplateBindingSource
        Me.DGrid.Location = New System.Drawing.Point(12, 338)
        Me.DGrid.MultiSelect = False
        Me.DGrid.Name = "DGrid"
        Me.DGrid.ReadOnly = True
        Me.DGrid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DGrid.RowHeadersVisible = False
        Me.DGrid.RowTemplate.Height = 29
        Me.DGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGrid.Size = New System.Drawing.Size(441, 183)
        Me.DGrid.TabIndex = 1
        '
        'DGTitle
        '
        Me.DGTitle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DGTitle.DataPropertyName = "Name"
        Me.DGTitle.HeaderText = "عنوان"
        Me.DGTitle.Name = "DGTitle"
        Me.DGTitle.ReadOnly = True
        '
        'DGID
        '
        Me.DGID.DataPropertyName = "ID"
        Me.DGID.HeaderText = "ID"
        Me.DGID.Name = "DGID"
        Me.DGID.ReadOnly = True
        Me.DGID.Visible = False
        '
        'CheckTemplateBindingSource
        '
        Me.CheckTemplateBindingSource.DataMember = "CheckTemplate"
        Me.CheckTemplateBindingSource.DataSource = Me.DSCheckPrint
        '
        'DSCheckPrint
        '
        Me.DSCheckPrint.DataSetName = "DSCheckPrint"
        Me.DSCheckPrint.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BTNPrint
        '
        Me.BTNPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNPrint.Location = New System.Drawing.Point(12, 527)
        Me.BTNPrint.Name = "BTNPrint"
        Me.BTNPrint.Size = New System.Drawing.Size(441, 29)
        Me.BTNPrint.TabIndex = 2
        Me.BTNPrint.Text = "چاپ چک"
        Me.BTNPrint.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CheckTemplateBindingSource, "Pic", True))
        Me.PictureBox1.Image = My.Resources.CheckTemp
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(441, 223)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'TXTSearch
        '
        Me.TXTSearch.Location = New System.Drawing.Point(6, 59)
        Me.TXTSearch.Name = "TXTSearch"
        Me.TXTSearch.Size = New System.Drawing.Size(362, 23)
        Me.TXTSearch.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(374, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "جستجو :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TXTSearch)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 241)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 91)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'FrmCheckStyleSelector
        '
        Me.AcceptButton = Me.BTNPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 568)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BTNPrint)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DGrid)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCheckStyleSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب چک"
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckTemplateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCheckPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BTNPrint As System.Windows.Forms.Button
    Friend WithEvents CheckTemplateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCheckPrint As CheckPrint.DSCheckPrint
    Friend WithEvents DGTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXTSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
