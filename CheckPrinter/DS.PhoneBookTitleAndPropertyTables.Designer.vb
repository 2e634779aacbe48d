Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PhoneBookTitleDataTable
        Inherits Global.System.Data.TypedTableBase(Of PhoneBookTitleRow)
        
        Public Event PhoneBookTitleRowDeleting As PhoneBookTitleRowChangeEventHandler
        
        Public Event PhoneBookTitleRowDeleted As PhoneBookTitleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPhoneBookTitleRow(ByVal row As PhoneBookTitleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPhoneBookTitleRow(ByVal Name As String, ByVal Description As String, ByVal ST As Boolean, ByVal Rstr1 As String, ByVal Rstr2 As String, ByVal Rstr3 As String, ByVal RNum1 As Integer) As PhoneBookTitleRow
            Dim rowPhoneBookTitleRow As PhoneBookTitleRow = CType(Me.NewRow,PhoneBookTitleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, ST, Rstr1, Rstr2, Rstr3, RNum1}
            rowPhoneBookTitleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPhoneBookTitleRow)
            Return rowPhoneBookTitleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As PhoneBookTitleRow
            Return CType(Me.Rows.Find(New Object() {ID}),PhoneBookTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PhoneBookTitleDataTable = CType(MyBase.Clone,PhoneBookTitleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PhoneBookTitleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnST = MyBase.Columns("ST")
            Me.columnRstr1 = MyBase.Columns("Rstr1")
            Me.columnRstr2 = MyBase.Columns("Rstr2")
            Me.columnRstr3 = MyBase.Columns("Rstr3")
            Me.columnRNum1 = MyBase.Columns("RNum1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnST = New Global.System.Data.DataColumn("ST", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST)
            Me.columnRstr1 = New Global.System.Data.DataColumn("Rstr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRstr1)
            Me.columnRstr2 = New Global.System.Data.DataColumn("Rstr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRstr2)
            Me.columnRstr3 = New Global.System.Data.DataColumn("Rstr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRstr3)
            Me.columnRNum1 = New Global.System.Data.DataColumn("RNum1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNum1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnRstr1.MaxLength = 255
            Me.columnRstr2.MaxLength = 255
            Me.columnRstr3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPhoneBookTitleRow() As PhoneBookTitleRow
            Return CType(Me.NewRow,PhoneBookTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PhoneBookTitleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PhoneBookTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PhoneBookTitleRowChanged(Me, New PhoneBookTitleRowChangeEvent(CType(e.Row,PhoneBookTitleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PhoneBookTitleRowChanging(Me, New PhoneBookTitleRowChangeEvent(CType(e.Row,PhoneBookTitleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PhoneBookTitleRowDeleted(Me, New PhoneBookTitleRowChangeEvent(CType(e.Row,PhoneBookTitleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PhoneBookTitleRowDeleting(Me, New PhoneBookTitleRowChangeEvent(CType(e.Row,PhoneBookTitleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePhoneBookTitleRow(ByVal row As PhoneBookTitleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim dataSetInstance As DS = New DS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = dataSetInstance.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PhoneBookTitleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = dataSetInstance.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnY As Global.System.Data.DataColumn
        
        Private columnVisible As Global.System.Data.DataColumn
        
        Private columnFontType As Global.System.Data.DataColumn
        
        Private columnFontSize As Global.System.Data.DataColumn
        
        Private columnFontU As Global.System.Data.DataColumn
        
        Private columnFontB As Global.System.Data.DataColumn
        
        Private columnFontI As Global.System.Data.DataColumn
        
        Private columnFontS As Global.System.Data.DataColumn
        
        Private columnTextDirection As Global.System.Data.DataColumn
        
        Private columnForeColor As Global.System.Data.DataColumn
        
        Private columnBackcolor As Global.System.Data.DataColumn
        
        Private columnBorder As Global.System.Data.DataColumn
        
        Private columnBorderColor As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnRotate As Global.System.Data.DataColumn
        
        Private columnReport1 As Global.System.Data.DataColumn
        
        Private columnReport2 As Global.System.Data.DataColumn
        
        Private columnReport3 As Global.System.Data.DataColumn
        
        Private columnSTR1 As Global.System.Data.DataColumn
        
        Private columnSTR2 As Global.System.Data.DataColumn
        
        Private columnSTR3 As Global.System.Data.DataColumn
        
        Private columnNUM1 As Global.System.Data.DataColumn
        
        Private columnNUM2 As Global.System.Data.DataColumn
        
        Private columnNUM3 As Global.System.Data.DataColumn
        
        Private columnNUM4 As Global.System.Data.DataColumn
        
        Private columnNUM5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Property"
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TextDirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackcolorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackcolor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorderColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RotateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRotate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyRow
            Get
                Return CType(Me.Rows(index),PropertyRow)
            End Get
        End Property
        
        Public Event PropertyRowChanging As PropertyRowChangeEventHandler
        
        Public Event PropertyRowChanged As PropertyRowChangeEventHandler
        
        Public Event PropertyRowDeleting As PropertyRowChangeEventHandler
        
        Public Event PropertyRowDeleted As PropertyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPropertyRow(ByVal row As PropertyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPropertyRow( _
                    ByVal ID As Integer,  _
                    ByVal Name As String,  _
                    ByVal Height As Integer,  _
                    ByVal Width As Integer,  _
                    ByVal X As Integer,  _
                    ByVal Y As Integer,  _
                    ByVal Visible As Boolean,  _
                    ByVal FontType As String,  _
                    ByVal FontSize As Integer,  _
                    ByVal FontU As Boolean,  _
                    ByVal FontB As Boolean,  _
                    ByVal FontI As Boolean,  _
                    ByVal FontS As Boolean,  _
                    ByVal TextDirection As Integer,  _
                    ByVal ForeColor As String,  _
                    ByVal Backcolor As String,  _
                    ByVal Border As Integer,  _
                    ByVal BorderColor As String,  _
                    ByVal Type As Integer,  _
                    ByVal Rotate As Integer,  _
                    ByVal Report1() As Byte,  _
                    ByVal Report2() As Byte,  _
                    ByVal Report3() As Byte,  _
                    ByVal STR1 As String,  _
                    ByVal STR2 As String,  _
                    ByVal STR3 As String,  _
                    ByVal NUM1 As Integer,  _
                    ByVal NUM2 As Integer,  _
                    ByVal NUM3 As Integer,  _
                    ByVal NUM4 As Integer,  _
                    ByVal NUM5 As Integer) As PropertyRow
            Dim rowPropertyRow As PropertyRow = CType(Me.NewRow,PropertyRow)
            Dim columnValuesArray() As Object = New Object() {ID, Name, Height, Width, X, Y, Visible, FontType, FontSize, FontU, FontB, FontI, FontS, TextDirection, ForeColor, Backcolor, Border, BorderColor, Type, Rotate, Report1, Report2, Report3, STR1, STR2, STR3, NUM1, NUM2, NUM3, NUM4, NUM5}
            rowPropertyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertyRow)
            Return rowPropertyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As PropertyRow
            Return CType(Me.Rows.Find(New Object() {ID}),PropertyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyDataTable = CType(MyBase.Clone,PropertyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnVisible = MyBase.Columns("Visible")
            Me.columnFontType = MyBase.Columns("FontType")
            Me.columnFontSize = MyBase.Columns("FontSize")
            Me.columnFontU = MyBase.Columns("FontU")
            Me.columnFontB = MyBase.Columns("FontB")
            Me.columnFontI = MyBase.Columns("FontI")
            Me.columnFontS = MyBase.Columns("FontS")
            Me.columnTextDirection = MyBase.Columns("TextDirection")
            Me.columnForeColor = MyBase.Columns("ForeColor")
            Me.columnBackcolor = MyBase.Columns("Backcolor")
            Me.columnBorder = MyBase.Columns("Border")
            Me.columnBorderColor = MyBase.Columns("BorderColor")
            Me.columnType = MyBase.Columns("Type")
            Me.columnRotate = MyBase.Columns("Rotate")
            Me.columnReport1 = MyBase.Columns("Report1")
            Me.columnReport2 = MyBase.Columns("Report2")
            Me.columnReport3 = MyBase.Columns("Report3")
            Me.columnSTR1 = MyBase.Columns("STR1")
            Me.columnSTR2 = MyBase.Columns("STR2")
            Me.columnSTR3 = MyBase.Columns("STR3")
            Me.columnNUM1 = MyBase.Columns("NUM1")
            Me.columnNUM2 = MyBase.Columns("NUM2")
            Me.columnNUM3 = MyBase.Columns("NUM3")
            Me.columnNUM4 = MyBase.Columns("NUM4")
            Me.columnNUM5 = MyBase.Columns("NUM5")
        End Sub
        
    End Class
    
End Class
