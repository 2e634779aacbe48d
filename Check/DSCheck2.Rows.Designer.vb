Option Strict Off
Option Explicit On

Partial Public Class DSCheck2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_Check_BedehiTalabDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_Check_BedehiTalabRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSCheck2 = New DSCheck2()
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
            attribute2.FixedValue = "sp_Check_BedehiTalabDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PardakhtCheckSHRow
        Inherits Global.System.Data.DataRow
        
        Private tablePardakhtCheckSH As PardakhtCheckSHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePardakhtCheckSH = CType(Me.Table,PardakhtCheckSHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSanad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePardakhtCheckSH.IDSanadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSanad' in table 'PardakhtCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.IDSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aval2re() As Boolean
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.Aval2reColumn),Boolean)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.Aval2reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.NumberColumn),String)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDBank() As Integer
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.IDBankColumn),Integer)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.IDBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statuse() As Short
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.StatuseColumn),Short)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.StatuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSarresid() As Date
            Get
                Return CType(Me(Me.tablePardakhtCheckSH.DateSarresidColumn),Date)
            End Get
            Set
                Me(Me.tablePardakhtCheckSH.DateSarresidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSanadNull() As Boolean
            Return Me.IsNull(Me.tablePardakhtCheckSH.IDSanadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSanadNull()
            Me(Me.tablePardakhtCheckSH.IDSanadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BankSegestRow
        Inherits Global.System.Data.DataRow
        
        Private tableBankSegest As BankSegestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBankSegest = CType(Me.Table,BankSegestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBankSegest.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBankSegest.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableBankSegest.NameColumn),String)
            End Get
            Set
                Me(Me.tableBankSegest.NameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReceptionCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableReceptionCheck As ReceptionCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReceptionCheck = CType(Me.Table,ReceptionCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableReceptionCheck.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableReceptionCheck.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSanad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReceptionCheck.IDSanadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSanad' in table 'ReceptionCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceptionCheck.IDSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aval2re() As Boolean
            Get
                Return CType(Me(Me.tableReceptionCheck.Aval2reColumn),Boolean)
            End Get
            Set
                Me(Me.tableReceptionCheck.Aval2reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Return CType(Me(Me.tableReceptionCheck.NumberColumn),String)
            End Get
            Set
                Me(Me.tableReceptionCheck.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Return CType(Me(Me.tableReceptionCheck.BankNameColumn),String)
            End Get
            Set
                Me(Me.tableReceptionCheck.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tableReceptionCheck.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableReceptionCheck.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Short
            Get
                Return CType(Me(Me.tableReceptionCheck.StatusColumn),Short)
            End Get
            Set
                Me(Me.tableReceptionCheck.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personal() As Boolean
            Get
                Return CType(Me(Me.tableReceptionCheck.PersonalColumn),Boolean)
            End Get
            Set
                Me(Me.tableReceptionCheck.PersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableReceptionCheck.DateColumn),Date)
            End Get
            Set
                Me(Me.tableReceptionCheck.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceptionCheck.HesabNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabNum' in table 'ReceptionCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceptionCheck.HesabNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoshtNomreh() As String
            Get
                Try 
                    Return CType(Me(Me.tableReceptionCheck.PoshtNomrehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoshtNomreh' in table 'ReceptionCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReceptionCheck.PoshtNomrehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSanadNull() As Boolean
            Return Me.IsNull(Me.tableReceptionCheck.IDSanadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSanadNull()
            Me(Me.tableReceptionCheck.IDSanadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabNumNull() As Boolean
            Return Me.IsNull(Me.tableReceptionCheck.HesabNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabNumNull()
            Me(Me.tableReceptionCheck.HesabNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoshtNomrehNull() As Boolean
            Return Me.IsNull(Me.tableReceptionCheck.PoshtNomrehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoshtNomrehNull()
            Me(Me.tableReceptionCheck.PoshtNomrehColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VCheckSHRow
        Inherits Global.System.Data.DataRow
        
        Private tableVCheckSH As VCheckSHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVCheckSH = CType(Me.Table,VCheckSHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVCheckSH.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVCheckSH.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Return CType(Me(Me.tableVCheckSH.NumberColumn),String)
            End Get
            Set
                Me(Me.tableVCheckSH.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tableVCheckSH.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableVCheckSH.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statuse() As Short
            Get
                Return CType(Me(Me.tableVCheckSH.StatuseColumn),Short)
            End Get
            Set
                Me(Me.tableVCheckSH.StatuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSarresid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckSH.DateSarresidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSarresid' in table 'VCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckSH.DateSarresidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Return CType(Me(Me.tableVCheckSH.BankNameColumn),String)
            End Get
            Set
                Me(Me.tableVCheckSH.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST() As String
            Get
                Return CType(Me(Me.tableVCheckSH.STColumn),String)
            End Get
            Set
                Me(Me.tableVCheckSH.STColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerFullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckSH.CustomerFullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerFullName' in table 'VCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckSH.CustomerFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PardakhtDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckSH.PardakhtDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PardakhtDate' in table 'VCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckSH.PardakhtDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSanad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVCheckSH.IDSanadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSanad' in table 'VCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckSH.IDSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aval2re() As Boolean
            Get
                Return CType(Me(Me.tableVCheckSH.Aval2reColumn),Boolean)
            End Get
            Set
                Me(Me.tableVCheckSH.Aval2reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSarresidM() As Date
            Get
                Return CType(Me(Me.tableVCheckSH.DateSarresidMColumn),Date)
            End Get
            Set
                Me(Me.tableVCheckSH.DateSarresidMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVCheckSH.CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check' in table 'VCheckSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckSH.CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSarresidNull() As Boolean
            Return Me.IsNull(Me.tableVCheckSH.DateSarresidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSarresidNull()
            Me(Me.tableVCheckSH.DateSarresidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerFullNameNull() As Boolean
            Return Me.IsNull(Me.tableVCheckSH.CustomerFullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerFullNameNull()
            Me(Me.tableVCheckSH.CustomerFullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPardakhtDateNull() As Boolean
            Return Me.IsNull(Me.tableVCheckSH.PardakhtDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPardakhtDateNull()
            Me(Me.tableVCheckSH.PardakhtDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSanadNull() As Boolean
            Return Me.IsNull(Me.tableVCheckSH.IDSanadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSanadNull()
            Me(Me.tableVCheckSH.IDSanadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckNull() As Boolean
            Return Me.IsNull(Me.tableVCheckSH.CheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckNull()
            Me(Me.tableVCheckSH.CheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PardakhtCheckMRow
        Inherits Global.System.Data.DataRow
        
        Private tablePardakhtCheckM As PardakhtCheckMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePardakhtCheckM = CType(Me.Table,PardakhtCheckMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSanad() As Integer
            Get
                Return CType(Me(Me.tablePardakhtCheckM.IDSanadColumn),Integer)
            End Get
            Set
                Me(Me.tablePardakhtCheckM.IDSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCheck() As Integer
            Get
                Return CType(Me(Me.tablePardakhtCheckM.IDCheckColumn),Integer)
            End Get
            Set
                Me(Me.tablePardakhtCheckM.IDCheckColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DasteCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableDasteCheck As DasteCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDasteCheck = CType(Me.Table,DasteCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Return CType(Me(Me.tableDasteCheck.NumberColumn),String)
            End Get
            Set
                Me(Me.tableDasteCheck.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankID() As Integer
            Get
                Return CType(Me(Me.tableDasteCheck.BankIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDasteCheck.BankIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaderShode() As Boolean
            Get
                Return CType(Me(Me.tableDasteCheck.SaderShodeColumn),Boolean)
            End Get
            Set
                Me(Me.tableDasteCheck.SaderShodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Bank_hesabRow
        Inherits Global.System.Data.DataRow
        
        Private tableBank_hesab As Bank_hesabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBank_hesab = CType(Me.Table,Bank_hesabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBank_hesab.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBank_hesab.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabType() As Short
            Get
                Return CType(Me(Me.tableBank_hesab.HesabTypeColumn),Short)
            End Get
            Set
                Me(Me.tableBank_hesab.HesabTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableBank_hesab.NameColumn),String)
            End Get
            Set
                Me(Me.tableBank_hesab.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hesab_First() As Decimal
            Get
                Return CType(Me(Me.tableBank_hesab.Hesab_FirstColumn),Decimal)
            End Get
            Set
                Me(Me.tableBank_hesab.Hesab_FirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As Decimal
            Get
                Return CType(Me(Me.tableBank_hesab.AccountColumn),Decimal)
            End Get
            Set
                Me(Me.tableBank_hesab.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Boolean
            Get
                Return CType(Me(Me.tableBank_hesab.StatusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBank_hesab.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBank_hesab.Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel1' in table 'Bank_hesab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBank_hesab.Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBank_hesab.Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel2' in table 'Bank_hesab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBank_hesab.Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableBank_hesab.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Bank_hesab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBank_hesab.FaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
