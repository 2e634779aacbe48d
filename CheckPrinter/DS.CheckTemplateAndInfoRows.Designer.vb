Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorderColorNull() As Boolean
            Return Me.IsNull(Me.tableProperty.BorderColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorderColorNull()
            Me(Me.tableProperty.BorderColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableProperty.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableProperty.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRotateNull() As Boolean
            Return Me.IsNull(Me.tableProperty.RotateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRotateNull()
            Me(Me.tableProperty.RotateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReport1Null() As Boolean
            Return Me.IsNull(Me.tableProperty.Report1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReport1Null()
            Me(Me.tableProperty.Report1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReport2Null() As Boolean
            Return Me.IsNull(Me.tableProperty.Report2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReport2Null()
            Me(Me.tableProperty.Report2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReport3Null() As Boolean
            Return Me.IsNull(Me.tableProperty.Report3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReport3Null()
            Me(Me.tableProperty.Report3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR1Null() As Boolean
            Return Me.IsNull(Me.tableProperty.STR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR1Null()
            Me(Me.tableProperty.STR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR2Null() As Boolean
            Return Me.IsNull(Me.tableProperty.STR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR2Null()
            Me(Me.tableProperty.STR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR3Null() As Boolean
            Return Me.IsNull(Me.tableProperty.STR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR3Null()
            Me(Me.tableProperty.STR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM1Null() As Boolean
            Return Me.IsNull(Me.tableProperty.NUM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM1Null()
            Me(Me.tableProperty.NUM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM2Null() As Boolean
            Return Me.IsNull(Me.tableProperty.NUM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM2Null()
            Me(Me.tableProperty.NUM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM3Null() As Boolean
            Return Me.IsNull(Me.tableProperty.NUM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM3Null()
            Me(Me.tableProperty.NUM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM4Null() As Boolean
            Return Me.IsNull(Me.tableProperty.NUM4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM4Null()
            Me(Me.tableProperty.NUM4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM5Null() As Boolean
            Return Me.IsNull(Me.tableProperty.NUM5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM5Null()
            Me(Me.tableProperty.NUM5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckTemplateRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckTemplate As CheckTemplateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckTemplate = CType(Me.Table,CheckTemplateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckTemplate.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'CheckTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckTemplate.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pic() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCheckTemplate.PicColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pic' in table 'CheckTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckTemplate.PicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckTemplate.RPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPT' in table 'CheckTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckTemplate.RPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCheckTemplate.IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CheckTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckTemplate.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckTemplate.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'CheckTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckTemplate.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCheckTemplate.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCheckTemplate.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPicNull() As Boolean
            Return Me.IsNull(Me.tableCheckTemplate.PicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPicNull()
            Me(Me.tableCheckTemplate.PicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPTNull() As Boolean
            Return Me.IsNull(Me.tableCheckTemplate.RPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPTNull()
            Me(Me.tableCheckTemplate.RPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCheckTemplate.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableCheckTemplate.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableCheckTemplate.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableCheckTemplate.TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BankInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBankInfo As BankInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBankInfo = CType(Me.Table,BankInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.HesabNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabNO' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.HesabNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.HesabTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabType' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.HesabTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameDarande() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.NameDarandeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDarande' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.NameDarandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameShobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.NameShobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShobe' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.NameShobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeShobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.CodeShobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodeShobe' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.CodeShobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateVagozar() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.DateVagozarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateVagozar' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.DateVagozarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameVagozar() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.NameVagozarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameVagozar' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.NameVagozarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mob() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.MobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mob' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.MobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeMeli() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.CodeMeliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodeMeli' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.CodeMeliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankInfo.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'BankInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankInfo.ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabNONull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.HesabNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabNONull()
            Me(Me.tableBankInfo.HesabNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabTypeNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.HesabTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabTypeNull()
            Me(Me.tableBankInfo.HesabTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameDarandeNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.NameDarandeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameDarandeNull()
            Me(Me.tableBankInfo.NameDarandeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameShobeNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.NameShobeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameShobeNull()
            Me(Me.tableBankInfo.NameShobeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeShobeNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.CodeShobeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeShobeNull()
            Me(Me.tableBankInfo.CodeShobeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateVagozarNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.DateVagozarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateVagozarNull()
            Me(Me.tableBankInfo.DateVagozarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameVagozarNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.NameVagozarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameVagozarNull()
            Me(Me.tableBankInfo.NameVagozarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.MobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobNull()
            Me(Me.tableBankInfo.MobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeMeliNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.CodeMeliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeMeliNull()
            Me(Me.tableBankInfo.CodeMeliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZIPNull() As Boolean
            Return Me.IsNull(Me.tableBankInfo.ZIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZIPNull()
            Me(Me.tableBankInfo.ZIPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckInfo As CheckInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckInfo = CType(Me.Table,CheckInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.CheckNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckNO' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.CheckNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSaresidSH() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.DateSaresidSHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSaresidSH' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.DateSaresidSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.HesabNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabNO' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.HesabNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameBank() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.NameBankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameBank' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.NameBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeShobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.CodeShobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodeShobe' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.CodeShobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameShobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.NameShobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShobe' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.NameShobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCheckInfo.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'CheckInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckInfo.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckNONull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.CheckNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckNONull()
            Me(Me.tableCheckInfo.CheckNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSaresidSHNull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.DateSaresidSHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSaresidSHNull()
            Me(Me.tableCheckInfo.DateSaresidSHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabNONull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.HesabNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabNONull()
            Me(Me.tableCheckInfo.HesabNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameBankNull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.NameBankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameBankNull()
            Me(Me.tableCheckInfo.NameBankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeShobeNull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.CodeShobeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeShobeNull()
            Me(Me.tableCheckInfo.CodeShobeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameShobeNull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.NameShobeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameShobeNull()
            Me(Me.tableCheckInfo.NameShobeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableCheckInfo.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableCheckInfo.PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class L2FRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As L2FRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
