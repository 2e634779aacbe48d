Option Strict Off
Option Explicit On

Partial Public Class DSCheck2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VCheckMDataTable
        Inherits Global.System.Data.TypedTableBase(Of VCheckMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As VCheckMRow
            Return CType(Me.Rows.Find(New Object() {ID}),VCheckMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VCheckMDataTable = CType(MyBase.Clone,VCheckMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VCheckMDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSTName = MyBase.Columns("STName")
            Me.columnDateSanad = MyBase.Columns("DateSanad")
            Me.columnDateSanadM = MyBase.Columns("DateSanadM")
            Me.columnDateCheck = MyBase.Columns("DateCheck")
            Me.columnDateCheckM = MyBase.Columns("DateCheckM")
            Me.columnDateBargashtORVosol = MyBase.Columns("DateBargashtORVosol")
            Me.columnDateBargashtORVosolM = MyBase.Columns("DateBargashtORVosolM")
            Me.columnDateToPlace = MyBase.Columns("DateToPlace")
            Me.columnPlace = MyBase.Columns("Place")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnIDSanad = MyBase.Columns("IDSanad")
            Me.columnPardakhtID = MyBase.Columns("PardakhtID")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnHesabNum = MyBase.Columns("HesabNum")
            Me.columnCustomerFullName = MyBase.Columns("CustomerFullName")
            Me.columnAval2re = MyBase.Columns("Aval2re")
            Me.columnPoshtNomreh = MyBase.Columns("PoshtNomreh")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSTName = New Global.System.Data.DataColumn("STName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTName)
            Me.columnDateSanad = New Global.System.Data.DataColumn("DateSanad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSanad)
            Me.columnDateSanadM = New Global.System.Data.DataColumn("DateSanadM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSanadM)
            Me.columnDateCheck = New Global.System.Data.DataColumn("DateCheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCheck)
            Me.columnDateCheckM = New Global.System.Data.DataColumn("DateCheckM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCheckM)
            Me.columnDateBargashtORVosol = New Global.System.Data.DataColumn("DateBargashtORVosol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBargashtORVosol)
            Me.columnDateBargashtORVosolM = New Global.System.Data.DataColumn("DateBargashtORVosolM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBargashtORVosolM)
            Me.columnDateToPlace = New Global.System.Data.DataColumn("DateToPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateToPlace)
            Me.columnPlace = New Global.System.Data.DataColumn("Place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlace)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnIDSanad = New Global.System.Data.DataColumn("IDSanad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSanad)
            Me.columnPardakhtID = New Global.System.Data.DataColumn("PardakhtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPardakhtID)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnHesabNum = New Global.System.Data.DataColumn("HesabNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHesabNum)
            Me.columnCustomerFullName = New Global.System.Data.DataColumn("CustomerFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerFullName)
            Me.columnAval2re = New Global.System.Data.DataColumn("Aval2re", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAval2re)
            Me.columnPoshtNomreh = New Global.System.Data.DataColumn("PoshtNomreh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoshtNomreh)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnBankName.AllowDBNull = false
            Me.columnBankName.MaxLength = 50
            Me.columnPrice.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnSTName.MaxLength = 50
            Me.columnDateSanad.ReadOnly = true
            Me.columnDateSanad.MaxLength = 10
            Me.columnDateSanadM.ReadOnly = true
            Me.columnDateCheck.ReadOnly = true
            Me.columnDateCheck.MaxLength = 10
            Me.columnDateCheckM.AllowDBNull = false
            Me.columnDateBargashtORVosol.ReadOnly = true
            Me.columnDateBargashtORVosol.MaxLength = 10
            Me.columnDateBargashtORVosolM.ReadOnly = true
            Me.columnDateToPlace.ReadOnly = true
            Me.columnDateToPlace.MaxLength = 10
            Me.columnPlace.ReadOnly = true
            Me.columnPlace.MaxLength = 500
            Me.columnDescription.MaxLength = 2147483647
            Me.columnNumber.AllowDBNull = false
            Me.columnNumber.MaxLength = 50
            Me.columnPersonal.AllowDBNull = false
            Me.columnHesabNum.MaxLength = 20
            Me.columnCustomerFullName.ReadOnly = true
            Me.columnCustomerFullName.MaxLength = 2147483647
            Me.columnAval2re.AllowDBNull = false
            Me.columnPoshtNomreh.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVCheckMRow() As VCheckMRow
            Return CType(Me.NewRow,VCheckMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VCheckMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VCheckMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VCheckMRowChangedEvent) Is Nothing) Then
                RaiseEvent VCheckMRowChanged(Me, New VCheckMRowChangeEvent(CType(e.Row,VCheckMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VCheckMRowChangingEvent) Is Nothing) Then
                RaiseEvent VCheckMRowChanging(Me, New VCheckMRowChangeEvent(CType(e.Row,VCheckMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VCheckMRowDeletedEvent) Is Nothing) Then
                RaiseEvent VCheckMRowDeleted(Me, New VCheckMRowChangeEvent(CType(e.Row,VCheckMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VCheckMRowDeletingEvent) Is Nothing) Then
                RaiseEvent VCheckMRowDeleting(Me, New VCheckMRowChangeEvent(CType(e.Row,VCheckMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVCheckMRow(ByVal row As VCheckMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSCheck2 = New DSCheck2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VCheckMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sp_Check_BedehiTalabDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_Check_BedehiTalabRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnTypeName As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnST As Global.System.Data.DataColumn
        
        Private columnDateSH As Global.System.Data.DataColumn
        
        Private columnDateM As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnCustomerFullName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_Check_BedehiTalab"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerFullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_Check_BedehiTalabRow
            Get
                Return CType(Me.Rows(index),sp_Check_BedehiTalabRow)
            End Get
        End Property
        
        Public Event sp_Check_BedehiTalabRowChanging As sp_Check_BedehiTalabRowChangeEventHandler
        
        Public Event sp_Check_BedehiTalabRowChanged As sp_Check_BedehiTalabRowChangeEventHandler
        
        Public Event sp_Check_BedehiTalabRowDeleting As sp_Check_BedehiTalabRowChangeEventHandler
        
        Public Event sp_Check_BedehiTalabRowDeleted As sp_Check_BedehiTalabRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsp_Check_BedehiTalabRow(ByVal row As sp_Check_BedehiTalabRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsp_Check_BedehiTalabRow(ByVal ID As Integer, ByVal Type As String, ByVal TypeName As String, ByVal BankName As String, ByVal Price As Decimal, ByVal ST As String, ByVal DateSH As String, ByVal DateM As Date, ByVal Number As String, ByVal CustomerFullName As String) As sp_Check_BedehiTalabRow
            Dim rowsp_Check_BedehiTalabRow As sp_Check_BedehiTalabRow = CType(Me.NewRow,sp_Check_BedehiTalabRow)
            Dim columnValuesArray() As Object = New Object() {ID, Type, TypeName, BankName, Price, ST, DateSH, DateM, Number, CustomerFullName}
            rowsp_Check_BedehiTalabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_Check_BedehiTalabRow)
            Return rowsp_Check_BedehiTalabRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_Check_BedehiTalabDataTable = CType(MyBase.Clone,sp_Check_BedehiTalabDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_Check_BedehiTalabDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnTypeName = MyBase.Columns("TypeName")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnST = MyBase.Columns("ST")
            Me.columnDateSH = MyBase.Columns("DateSH")
            Me.columnDateM = MyBase.Columns("DateM")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnCustomerFullName = MyBase.Columns("CustomerFullName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnTypeName = New Global.System.Data.DataColumn("TypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeName)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnST = New Global.System.Data.DataColumn("ST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST)
            Me.columnDateSH = New Global.System.Data.DataColumn("DateSH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSH)
            Me.columnDateM = New Global.System.Data.DataColumn("DateM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateM)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnCustomerFullName = New Global.System.Data.DataColumn("CustomerFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerFullName)
            Me.columnID.ReadOnly = true
            Me.columnType.ReadOnly = true
            Me.columnType.MaxLength = 1
            Me.columnTypeName.ReadOnly = true
            Me.columnTypeName.MaxLength = 12
            Me.columnBankName.ReadOnly = true
            Me.columnBankName.MaxLength = 2147483647
            Me.columnPrice.ReadOnly = true
            Me.columnST.ReadOnly = true
            Me.columnST.MaxLength = 50
            Me.columnDateSH.ReadOnly = true
            Me.columnDateSH.MaxLength = 10
            Me.columnDateM.ReadOnly = true
            Me.columnNumber.ReadOnly = true
            Me.columnNumber.MaxLength = 50
            Me.columnCustomerFullName.ReadOnly = true
            Me.columnCustomerFullName.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsp_Check_BedehiTalabRow() As sp_Check_BedehiTalabRow
            Return CType(Me.NewRow,sp_Check_BedehiTalabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_Check_BedehiTalabRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_Check_BedehiTalabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_Check_BedehiTalabRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_Check_BedehiTalabRowChanged(Me, New sp_Check_BedehiTalabRowChangeEvent(CType(e.Row,sp_Check_BedehiTalabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_Check_BedehiTalabRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_Check_BedehiTalabRowChanging(Me, New sp_Check_BedehiTalabRowChangeEvent(CType(e.Row,sp_Check_BedehiTalabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_Check_BedehiTalabRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_Check_BedehiTalabRowDeleted(Me, New sp_Check_BedehiTalabRowChangeEvent(CType(e.Row,sp_Check_BedehiTalabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_Check_BedehiTalabRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_Check_BedehiTalabRowDeleting(Me, New sp_Check_BedehiTalabRowChangeEvent(CType(e.Row,sp_Check_BedehiTalabRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesp_Check_BedehiTalabRow(ByVal row As sp_Check_BedehiTalabRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
