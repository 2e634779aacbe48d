''' <summary>
''' The head of the typed DataSet DS whose tables and rows stand in the designer files: the
''' tables themselves, the row events and the L2F table.
''' </summary>
Partial Public Class DS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' One field per table, set by InitClass on construction and re-read by InitVars after a clone;
    ''' the public properties return these fields rather than looking the table up in Tables each
    ''' time.
    ''' </summary>
    Private tableL2F As L2FDataTable
    Private tableCheckPrint As CheckPrintDataTable
    Private tablePhoneBookTitle As PhoneBookTitleDataTable
    Private tableProperty As PropertyDataTable
    Private tableCheckTemplate As CheckTemplateDataTable
    Private tableBankInfo As BankInfoDataTable
    Private tableCheckInfo As CheckInfoDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so every table exists and every field is set
    ''' before the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps the table out of the designer's property grid; code still reaches it
    ''' through this property or through Tables by its name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property L2F() As L2FDataTable
        Get
            Return Me.tableL2F
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CheckPrint() As CheckPrintDataTable
        Get
            Return Me.tableCheckPrint
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PhoneBookTitle() As PhoneBookTitleDataTable
        Get
            Return Me.tablePhoneBookTitle
        End Get
    End Property

    ''' <summary>
    ''' The brackets are needed because Property is a Visual Basic keyword; in Tables the table is
    ''' simply named Property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property [Property]() As PropertyDataTable
        Get
            Return Me.tableProperty
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CheckTemplate() As CheckTemplateDataTable
        Get
            Return Me.tableCheckTemplate
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property BankInfo() As BankInfoDataTable
        Get
            Return Me.tableBankInfo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CheckInfo() As CheckInfoDataTable
        Get
            Return Me.tableCheckInfo
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, with no rows, into a new DS built by its own constructor
    ''' and then given copies of these tables, so InitVars must point the copy's fields at the
    ''' tables it now holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS = CType(MyBase.Clone,DS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Each table is found by name: a missing name gives Nothing, so that field stays Nothing and
    ''' its columns are not read, while a table that is not of the typed class makes CType throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableL2F = CType(MyBase.Tables("L2F"),L2FDataTable)
        If (Not (Me.tableL2F) Is Nothing) Then
            Me.tableL2F.InitVars
        End If
        Me.tableCheckPrint = CType(MyBase.Tables("CheckPrint"),CheckPrintDataTable)
        If (Not (Me.tableCheckPrint) Is Nothing) Then
            Me.tableCheckPrint.InitVars
        End If
        Me.tablePhoneBookTitle = CType(MyBase.Tables("PhoneBookTitle"),PhoneBookTitleDataTable)
        If (Not (Me.tablePhoneBookTitle) Is Nothing) Then
            Me.tablePhoneBookTitle.InitVars
        End If
        Me.tableProperty = CType(MyBase.Tables("Property"),PropertyDataTable)
        If (Not (Me.tableProperty) Is Nothing) Then
            Me.tableProperty.InitVars
        End If
        Me.tableCheckTemplate = CType(MyBase.Tables("CheckTemplate"),CheckTemplateDataTable)
        If (Not (Me.tableCheckTemplate) Is Nothing) Then
            Me.tableCheckTemplate.InitVars
        End If
        Me.tableBankInfo = CType(MyBase.Tables("BankInfo"),BankInfoDataTable)
        If (Not (Me.tableBankInfo) Is Nothing) Then
            Me.tableBankInfo.InitVars
        End If
        Me.tableCheckInfo = CType(MyBase.Tables("CheckInfo"),CheckInfoDataTable)
        If (Not (Me.tableCheckInfo) Is Nothing) Then
            Me.tableCheckInfo.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Tables are added in this fixed order, so by index L2F is Tables(0) and CheckInfo is
    ''' Tables(6); the name and namespace set here are what the set carries when written as XML.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DS"
        Me.Namespace = "http://tempuri.org/DS.xsd"
        Me.EnforceConstraints = true
        Me.tableL2F = New L2FDataTable()
        MyBase.Tables.Add(Me.tableL2F)
        Me.tableCheckPrint = New CheckPrintDataTable()
        MyBase.Tables.Add(Me.tableCheckPrint)
        Me.tablePhoneBookTitle = New PhoneBookTitleDataTable()
        MyBase.Tables.Add(Me.tablePhoneBookTitle)
        Me.tableProperty = New PropertyDataTable()
        MyBase.Tables.Add(Me.tableProperty)
        Me.tableCheckTemplate = New CheckTemplateDataTable()
        MyBase.Tables.Add(Me.tableCheckTemplate)
        Me.tableBankInfo = New BankInfoDataTable()
        MyBase.Tables.Add(Me.tableBankInfo)
        Me.tableCheckInfo = New CheckInfoDataTable()
        MyBase.Tables.Add(Me.tableCheckInfo)
    End Sub

    ''' <summary>
    ''' Each delegate is the handler shape for one table's row changes, taking the sender and the
    ''' matching RowChangeEvent that carries the row and the action.
    ''' </summary>
    Public Delegate Sub L2FRowChangeEventHandler(ByVal sender As Object, ByVal e As L2FRowChangeEvent)
    Public Delegate Sub CheckPrintRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckPrintRowChangeEvent)
    Public Delegate Sub PhoneBookTitleRowChangeEventHandler(ByVal sender As Object, ByVal e As PhoneBookTitleRowChangeEvent)
    Public Delegate Sub PropertyRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertyRowChangeEvent)
    Public Delegate Sub CheckTemplateRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckTemplateRowChangeEvent)
    Public Delegate Sub BankInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As BankInfoRowChangeEvent)
    Public Delegate Sub CheckInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckInfoRowChangeEvent)

    ''' <summary>
    ''' Typed table for L2F with two string columns; TypedTableBase lets its rows be enumerated as
    ''' L2FRow without casting.
    ''' </summary>
    Public Class L2FDataTable
        Inherits Global.System.Data.TypedTableBase(Of L2FRow)

        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and re-read by name in
        ''' InitVars, so the column accessors keep working on a cloned table.
        ''' </summary>
        Private columnLName As Global.System.Data.DataColumn

        Private columnFName As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before the columns are added, and it is this name that DS.InitVars
        ''' uses to find the table again.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "L2F"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property LNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLName
            End Get
        End Property

        Public ReadOnly Property FNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFName
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone and Copy create the new table through CreateInstance; returning
        ''' L2FDataTable keeps the copy typed, which the CType in DS.InitVars relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New L2FDataTable()
        End Function

        ''' <summary>
        ''' A column that is absent leaves its field Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnLName = MyBase.Columns("LName")
            Me.columnFName = MyBase.Columns("FName")
        End Sub

        ''' <summary>
        ''' Only LName rejects DBNull: adding a row with FName set and LName unset raises
        ''' NoNullAllowedException, while a row with LName set and FName left empty is accepted;
        ''' MappingType.Element writes each column as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnLName.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so every row this table makes is an L2FRow;
        ''' GetRowType reports that same type to the base class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New L2FRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(L2FRow)
        End Function
    End Class

    Partial Public Class L2FRowChangeEvent
        ''' <summary>
        ''' The arguments only carry the row and what happened to it; nothing here changes the row.
        ''' </summary>
        Public Sub New(ByVal row As L2FRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As L2FRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action is a DataRowAction such as Add, Change or Delete, telling the handler how to read
        ''' Row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class CheckPrintRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Both fields are set only by the constructor and only read through the properties below,
        ''' so the arguments stay as built for every handler that receives them.
        ''' </summary>
        Private eventRow As CheckPrintRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CheckPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CheckPrintRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PhoneBookTitleRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Same pair of fields for the PhoneBookTitle table, filled once by the constructor.
        ''' </summary>
        Private eventRow As PhoneBookTitleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PhoneBookTitleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PhoneBookTitleRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PropertyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PropertyRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row and action are stored as given, with no check for Nothing, so a handler may need
        ''' to test Row before using it.
        ''' </summary>
        Public Sub New(ByVal row As PropertyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PropertyRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class CheckTemplateRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CheckTemplateRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built for one CheckTemplate row and one action; a handler sees the same row object that
        ''' the table holds, not a copy of its values.
        ''' </summary>
        Public Sub New(ByVal row As CheckTemplateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CheckTemplateRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class BankInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BankInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The BankInfo variant keeps the same order of arguments as the others: the row first,
        ''' then the action.
        ''' </summary>
        Public Sub New(ByVal row As BankInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BankInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class CheckInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CheckInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Same shape as the other row events, for the CheckInfo table; a handler reads Row and
        ''' Action and gets back exactly what was passed here.
        ''' </summary>
        Public Sub New(ByVal row As CheckInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CheckInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only, so the action reported cannot be changed by one handler before the next one
        ''' reads it.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
