Option Strict Off
Option Explicit On

Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckPrintDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckPrintRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnW As Global.System.Data.DataColumn
        
        Private columnH As Global.System.Data.DataColumn
        
        Private columnIMG1 As Global.System.Data.DataColumn
        
        Private columnIMG2 As Global.System.Data.DataColumn
        
        Private columnDateNumber As Global.System.Data.DataColumn
        
        Private columnDateText As Global.System.Data.DataColumn
        
        Private columnPriceNumber As Global.System.Data.DataColumn
        
        Private columnPriceText As Global.System.Data.DataColumn
        
        Private columnPricePerferaj As Global.System.Data.DataColumn
        
        Private columnMokhatab As Global.System.Data.DataColumn
        
        Private columnFaghedPoshtNevisi As Global.System.Data.DataColumn
        
        Private columnP_TXT1 As Global.System.Data.DataColumn
        
        Private columnP_TXT2 As Global.System.Data.DataColumn
        
        Private columnP_TXT3 As Global.System.Data.DataColumn
        
        Private columnP_TXT4 As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSTR1 As Global.System.Data.DataColumn
        
        Private columnSTR2 As Global.System.Data.DataColumn
        
        Private columnSTR3 As Global.System.Data.DataColumn
        
        Private columnSTR4 As Global.System.Data.DataColumn
        
        Private columnNUM1 As Global.System.Data.DataColumn
        
        Private columnNUM2 As Global.System.Data.DataColumn
        
        Private columnNUM3 As Global.System.Data.DataColumn
        
        Private columnNUM4 As Global.System.Data.DataColumn
        
        Private columnNum5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckPrint"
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
        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PricePerferajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricePerferaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MokhatabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMokhatab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaghedPoshtNevisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaghedPoshtNevisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_TXT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_TXT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_TXT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_TXT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_TXT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_TXT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_TXT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_TXT4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public ReadOnly Property STR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR4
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
        Public ReadOnly Property Num5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckPrintRow
            Get
                Return CType(Me.Rows(index),CheckPrintRow)
            End Get
        End Property
        
        Public Event CheckPrintRowChanging As CheckPrintRowChangeEventHandler
        
        Public Event CheckPrintRowChanged As CheckPrintRowChangeEventHandler
        
        Public Event CheckPrintRowDeleting As CheckPrintRowChangeEventHandler
        
        Public Event CheckPrintRowDeleted As CheckPrintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCheckPrintRow(ByVal row As CheckPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCheckPrintRow( _
                    ByVal Name As String,  _
                    ByVal W As Integer,  _
                    ByVal H As Integer,  _
                    ByVal IMG1 As Byte(),  _
                    ByVal IMG2 As Byte(),  _
                    ByVal DateNumber As Integer,  _
                    ByVal DateText As Integer,  _
                    ByVal PriceNumber As Integer,  _
                    ByVal PriceText As Integer,  _
                    ByVal PricePerferaj As Integer,  _
                    ByVal Mokhatab As Integer,  _
                    ByVal FaghedPoshtNevisi As Integer,  _
                    ByVal P_TXT1 As Integer,  _
                    ByVal P_TXT2 As Integer,  _
                    ByVal P_TXT3 As Integer,  _
                    ByVal P_TXT4 As Integer,  _
                    ByVal Description As String,  _
                    ByVal STR1 As String,  _
                    ByVal STR2 As String,  _
                    ByVal STR3 As String,  _
                    ByVal STR4 As String,  _
                    ByVal NUM1 As Integer,  _
                    ByVal NUM2 As Integer,  _
                    ByVal NUM3 As Integer,  _
                    ByVal NUM4 As Integer,  _
                    ByVal Num5 As Integer) As CheckPrintRow
            Dim rowCheckPrintRow As CheckPrintRow = CType(Me.NewRow,CheckPrintRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, W, H, IMG1, IMG2, DateNumber, DateText, PriceNumber, PriceText, PricePerferaj, Mokhatab, FaghedPoshtNevisi, P_TXT1, P_TXT2, P_TXT3, P_TXT4, Description, STR1, STR2, STR3, STR4, NUM1, NUM2, NUM3, NUM4, Num5}
            rowCheckPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckPrintRow)
            Return rowCheckPrintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CheckPrintRow
            Return CType(Me.Rows.Find(New Object() {ID}),CheckPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckPrintDataTable = CType(MyBase.Clone,CheckPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckPrintDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnW = MyBase.Columns("W")
            Me.columnH = MyBase.Columns("H")
            Me.columnIMG1 = MyBase.Columns("IMG1")
            Me.columnIMG2 = MyBase.Columns("IMG2")
            Me.columnDateNumber = MyBase.Columns("DateNumber")
            Me.columnDateText = MyBase.Columns("DateText")
            Me.columnPriceNumber = MyBase.Columns("PriceNumber")
            Me.columnPriceText = MyBase.Columns("PriceText")
            Me.columnPricePerferaj = MyBase.Columns("PricePerferaj")
            Me.columnMokhatab = MyBase.Columns("Mokhatab")
            Me.columnFaghedPoshtNevisi = MyBase.Columns("FaghedPoshtNevisi")
            Me.columnP_TXT1 = MyBase.Columns("P_TXT1")
            Me.columnP_TXT2 = MyBase.Columns("P_TXT2")
            Me.columnP_TXT3 = MyBase.Columns("P_TXT3")
            Me.columnP_TXT4 = MyBase.Columns("P_TXT4")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSTR1 = MyBase.Columns("STR1")
            Me.columnSTR2 = MyBase.Columns("STR2")
            Me.columnSTR3 = MyBase.Columns("STR3")
            Me.columnSTR4 = MyBase.Columns("STR4")
            Me.columnNUM1 = MyBase.Columns("NUM1")
            Me.columnNUM2 = MyBase.Columns("NUM2")
            Me.columnNUM3 = MyBase.Columns("NUM3")
            Me.columnNUM4 = MyBase.Columns("NUM4")
            Me.columnNum5 = MyBase.Columns("Num5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnH = New Global.System.Data.DataColumn("H", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH)
            Me.columnIMG1 = New Global.System.Data.DataColumn("IMG1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMG1)
            Me.columnIMG2 = New Global.System.Data.DataColumn("IMG2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMG2)
            Me.columnDateNumber = New Global.System.Data.DataColumn("DateNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateNumber)
            Me.columnDateText = New Global.System.Data.DataColumn("DateText", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateText)
            Me.columnPriceNumber = New Global.System.Data.DataColumn("PriceNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceNumber)
            Me.columnPriceText = New Global.System.Data.DataColumn("PriceText", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceText)
            Me.columnPricePerferaj = New Global.System.Data.DataColumn("PricePerferaj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricePerferaj)
            Me.columnMokhatab = New Global.System.Data.DataColumn("Mokhatab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMokhatab)
            Me.columnFaghedPoshtNevisi = New Global.System.Data.DataColumn("FaghedPoshtNevisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaghedPoshtNevisi)
            Me.columnP_TXT1 = New Global.System.Data.DataColumn("P_TXT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_TXT1)
            Me.columnP_TXT2 = New Global.System.Data.DataColumn("P_TXT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_TXT2)
            Me.columnP_TXT3 = New Global.System.Data.DataColumn("P_TXT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_TXT3)
            Me.columnP_TXT4 = New Global.System.Data.DataColumn("P_TXT4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_TXT4)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSTR1 = New Global.System.Data.DataColumn("STR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR1)
            Me.columnSTR2 = New Global.System.Data.DataColumn("STR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR2)
            Me.columnSTR3 = New Global.System.Data.DataColumn("STR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR3)
            Me.columnSTR4 = New Global.System.Data.DataColumn("STR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTR4)
            Me.columnNUM1 = New Global.System.Data.DataColumn("NUM1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM1)
            Me.columnNUM2 = New Global.System.Data.DataColumn("NUM2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM2)
            Me.columnNUM3 = New Global.System.Data.DataColumn("NUM3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM3)
            Me.columnNUM4 = New Global.System.Data.DataColumn("NUM4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM4)
            Me.columnNum5 = New Global.System.Data.DataColumn("Num5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnSTR1.MaxLength = 255
            Me.columnSTR2.MaxLength = 255
            Me.columnSTR3.MaxLength = 255
            Me.columnSTR4.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCheckPrintRow() As CheckPrintRow
            Return CType(Me.NewRow,CheckPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckPrintRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CheckPrintRowChangedEvent) Is Nothing) Then
                RaiseEvent CheckPrintRowChanged(Me, New CheckPrintRowChangeEvent(CType(e.Row,CheckPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CheckPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent CheckPrintRowChanging(Me, New CheckPrintRowChangeEvent(CType(e.Row,CheckPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CheckPrintRowDeletedEvent) Is Nothing) Then
                RaiseEvent CheckPrintRowDeleted(Me, New CheckPrintRowChangeEvent(CType(e.Row,CheckPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CheckPrintRowDeletingEvent) Is Nothing) Then
                RaiseEvent CheckPrintRowDeleting(Me, New CheckPrintRowChangeEvent(CType(e.Row,CheckPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckPrintRow(ByVal row As CheckPrintRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS = New DS()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CheckPrintDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Partial Public Class PhoneBookTitleDataTable
        Inherits Global.System.Data.TypedTableBase(Of PhoneBookTitleRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnST As Global.System.Data.DataColumn
        
        Private columnRstr1 As Global.System.Data.DataColumn
        
        Private columnRstr2 As Global.System.Data.DataColumn
        
        Private columnRstr3 As Global.System.Data.DataColumn
        
        Private columnRNum1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PhoneBookTitle"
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rstr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRstr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rstr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRstr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rstr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRstr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNum1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PhoneBookTitleRow
            Get
                Return CType(Me.Rows(index),PhoneBookTitleRow)
            End Get
        End Property
        
        Public Event PhoneBookTitleRowChanging As PhoneBookTitleRowChangeEventHandler
        
        Public Event PhoneBookTitleRowChanged As PhoneBookTitleRowChangeEventHandler
        
    End Class
    
End Class
