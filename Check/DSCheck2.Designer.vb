Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSCheck2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DSCheck2
    Inherits Global.System.Data.DataSet
    
    Private tablePardakhtCheckSH As PardakhtCheckSHDataTable
    
    Private tableBankSegest As BankSegestDataTable
    
    Private tableReceptionCheck As ReceptionCheckDataTable
    
    Private tableVCheckSH As VCheckSHDataTable
    
    Private tablePardakhtCheckM As PardakhtCheckMDataTable
    
    Private tableDasteCheck As DasteCheckDataTable
    
    Private tableBank_hesab As Bank_hesabDataTable
    
    Private tableVCheckM As VCheckMDataTable
    
    Private tablesp_Check_BedehiTalab As sp_Check_BedehiTalabDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PardakhtCheckSH")) Is Nothing) Then
                MyBase.Tables.Add(New PardakhtCheckSHDataTable(ds.Tables("PardakhtCheckSH")))
            End If
            If (Not (ds.Tables("BankSegest")) Is Nothing) Then
                MyBase.Tables.Add(New BankSegestDataTable(ds.Tables("BankSegest")))
            End If
            If (Not (ds.Tables("ReceptionCheck")) Is Nothing) Then
                MyBase.Tables.Add(New ReceptionCheckDataTable(ds.Tables("ReceptionCheck")))
            End If
            If (Not (ds.Tables("VCheckSH")) Is Nothing) Then
                MyBase.Tables.Add(New VCheckSHDataTable(ds.Tables("VCheckSH")))
            End If
            If (Not (ds.Tables("PardakhtCheckM")) Is Nothing) Then
                MyBase.Tables.Add(New PardakhtCheckMDataTable(ds.Tables("PardakhtCheckM")))
            End If
            If (Not (ds.Tables("DasteCheck")) Is Nothing) Then
                MyBase.Tables.Add(New DasteCheckDataTable(ds.Tables("DasteCheck")))
            End If
            If (Not (ds.Tables("Bank_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_hesabDataTable(ds.Tables("Bank_hesab")))
            End If
            If (Not (ds.Tables("VCheckM")) Is Nothing) Then
                MyBase.Tables.Add(New VCheckMDataTable(ds.Tables("VCheckM")))
            End If
            If (Not (ds.Tables("sp_Check_BedehiTalab")) Is Nothing) Then
                MyBase.Tables.Add(New sp_Check_BedehiTalabDataTable(ds.Tables("sp_Check_BedehiTalab")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PardakhtCheckSH() As PardakhtCheckSHDataTable
        Get
            Return Me.tablePardakhtCheckSH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankSegest() As BankSegestDataTable
        Get
            Return Me.tableBankSegest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReceptionCheck() As ReceptionCheckDataTable
        Get
            Return Me.tableReceptionCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VCheckSH() As VCheckSHDataTable
        Get
            Return Me.tableVCheckSH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PardakhtCheckM() As PardakhtCheckMDataTable
        Get
            Return Me.tablePardakhtCheckM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DasteCheck() As DasteCheckDataTable
        Get
            Return Me.tableDasteCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bank_hesab() As Bank_hesabDataTable
        Get
            Return Me.tableBank_hesab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VCheckM() As VCheckMDataTable
        Get
            Return Me.tableVCheckM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_Check_BedehiTalab() As sp_Check_BedehiTalabDataTable
        Get
            Return Me.tablesp_Check_BedehiTalab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSCheck2 = CType(MyBase.Clone,DSCheck2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PardakhtCheckSH")) Is Nothing) Then
                MyBase.Tables.Add(New PardakhtCheckSHDataTable(ds.Tables("PardakhtCheckSH")))
            End If
            If (Not (ds.Tables("BankSegest")) Is Nothing) Then
                MyBase.Tables.Add(New BankSegestDataTable(ds.Tables("BankSegest")))
            End If
            If (Not (ds.Tables("ReceptionCheck")) Is Nothing) Then
                MyBase.Tables.Add(New ReceptionCheckDataTable(ds.Tables("ReceptionCheck")))
            End If
            If (Not (ds.Tables("VCheckSH")) Is Nothing) Then
                MyBase.Tables.Add(New VCheckSHDataTable(ds.Tables("VCheckSH")))
            End If
            If (Not (ds.Tables("PardakhtCheckM")) Is Nothing) Then
                MyBase.Tables.Add(New PardakhtCheckMDataTable(ds.Tables("PardakhtCheckM")))
            End If
            If (Not (ds.Tables("DasteCheck")) Is Nothing) Then
                MyBase.Tables.Add(New DasteCheckDataTable(ds.Tables("DasteCheck")))
            End If
            If (Not (ds.Tables("Bank_hesab")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_hesabDataTable(ds.Tables("Bank_hesab")))
            End If
            If (Not (ds.Tables("VCheckM")) Is Nothing) Then
                MyBase.Tables.Add(New VCheckMDataTable(ds.Tables("VCheckM")))
            End If
            If (Not (ds.Tables("sp_Check_BedehiTalab")) Is Nothing) Then
                MyBase.Tables.Add(New sp_Check_BedehiTalabDataTable(ds.Tables("sp_Check_BedehiTalab")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePardakhtCheckSH = CType(MyBase.Tables("PardakhtCheckSH"),PardakhtCheckSHDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePardakhtCheckSH) Is Nothing) Then
                Me.tablePardakhtCheckSH.InitVars
            End If
        End If
        Me.tableBankSegest = CType(MyBase.Tables("BankSegest"),BankSegestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankSegest) Is Nothing) Then
                Me.tableBankSegest.InitVars
            End If
        End If
        Me.tableReceptionCheck = CType(MyBase.Tables("ReceptionCheck"),ReceptionCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceptionCheck) Is Nothing) Then
                Me.tableReceptionCheck.InitVars
            End If
        End If
        Me.tableVCheckSH = CType(MyBase.Tables("VCheckSH"),VCheckSHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVCheckSH) Is Nothing) Then
                Me.tableVCheckSH.InitVars
            End If
        End If
        Me.tablePardakhtCheckM = CType(MyBase.Tables("PardakhtCheckM"),PardakhtCheckMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePardakhtCheckM) Is Nothing) Then
                Me.tablePardakhtCheckM.InitVars
            End If
        End If
        Me.tableDasteCheck = CType(MyBase.Tables("DasteCheck"),DasteCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDasteCheck) Is Nothing) Then
                Me.tableDasteCheck.InitVars
            End If
        End If
        Me.tableBank_hesab = CType(MyBase.Tables("Bank_hesab"),Bank_hesabDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_hesab) Is Nothing) Then
                Me.tableBank_hesab.InitVars
            End If
        End If
        Me.tableVCheckM = CType(MyBase.Tables("VCheckM"),VCheckMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVCheckM) Is Nothing) Then
                Me.tableVCheckM.InitVars
            End If
        End If
        Me.tablesp_Check_BedehiTalab = CType(MyBase.Tables("sp_Check_BedehiTalab"),sp_Check_BedehiTalabDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_Check_BedehiTalab) Is Nothing) Then
                Me.tablesp_Check_BedehiTalab.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DSCheck2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSCheck2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePardakhtCheckSH = New PardakhtCheckSHDataTable()
        MyBase.Tables.Add(Me.tablePardakhtCheckSH)
        Me.tableBankSegest = New BankSegestDataTable()
        MyBase.Tables.Add(Me.tableBankSegest)
        Me.tableReceptionCheck = New ReceptionCheckDataTable()
        MyBase.Tables.Add(Me.tableReceptionCheck)
        Me.tableVCheckSH = New VCheckSHDataTable()
        MyBase.Tables.Add(Me.tableVCheckSH)
        Me.tablePardakhtCheckM = New PardakhtCheckMDataTable()
        MyBase.Tables.Add(Me.tablePardakhtCheckM)
        Me.tableDasteCheck = New DasteCheckDataTable()
        MyBase.Tables.Add(Me.tableDasteCheck)
        Me.tableBank_hesab = New Bank_hesabDataTable()
        MyBase.Tables.Add(Me.tableBank_hesab)
        Me.tableVCheckM = New VCheckMDataTable()
        MyBase.Tables.Add(Me.tableVCheckM)
        Me.tablesp_Check_BedehiTalab = New sp_Check_BedehiTalabDataTable()
        MyBase.Tables.Add(Me.tablesp_Check_BedehiTalab)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePardakhtCheckSH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBankSegest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceptionCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVCheckSH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePardakhtCheckM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDasteCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBank_hesab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVCheckM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesp_Check_BedehiTalab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSCheck2 = New DSCheck2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PardakhtCheckSHDataTable
        Inherits Global.System.Data.TypedTableBase(Of PardakhtCheckSHRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDSanad As Global.System.Data.DataColumn
        
        Private columnAval2re As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnIDBank As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnStatuse As Global.System.Data.DataColumn
        
        Private columnDateSarresid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PardakhtCheckSH"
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
        Public ReadOnly Property IDSanadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSanad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aval2reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAval2re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSarresidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSarresid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PardakhtCheckSHRow
            Get
                Return CType(Me.Rows(index),PardakhtCheckSHRow)
            End Get
        End Property
        
        Public Event PardakhtCheckSHRowChanging As PardakhtCheckSHRowChangeEventHandler
        
        Public Event PardakhtCheckSHRowChanged As PardakhtCheckSHRowChangeEventHandler
        
        Public Event PardakhtCheckSHRowDeleting As PardakhtCheckSHRowChangeEventHandler
        
        Public Event PardakhtCheckSHRowDeleted As PardakhtCheckSHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPardakhtCheckSHRow(ByVal row As PardakhtCheckSHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPardakhtCheckSHRow(ByVal IDSanad As Integer, ByVal Aval2re As Boolean, ByVal Number As String, ByVal IDBank As Integer, ByVal Price As Decimal, ByVal Statuse As Short, ByVal DateSarresid As Date) As PardakhtCheckSHRow
            Dim rowPardakhtCheckSHRow As PardakhtCheckSHRow = CType(Me.NewRow,PardakhtCheckSHRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDSanad, Aval2re, Number, IDBank, Price, Statuse, DateSarresid}
            rowPardakhtCheckSHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPardakhtCheckSHRow)
            Return rowPardakhtCheckSHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As PardakhtCheckSHRow
            Return CType(Me.Rows.Find(New Object() {ID}),PardakhtCheckSHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PardakhtCheckSHDataTable = CType(MyBase.Clone,PardakhtCheckSHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PardakhtCheckSHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDSanad = MyBase.Columns("IDSanad")
            Me.columnAval2re = MyBase.Columns("Aval2re")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnIDBank = MyBase.Columns("IDBank")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStatuse = MyBase.Columns("Statuse")
            Me.columnDateSarresid = MyBase.Columns("DateSarresid")
        End Sub
        
    End Class
    
End Class
