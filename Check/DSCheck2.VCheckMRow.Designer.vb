Partial Public Class DSCheck2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Bank_hesabRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shobe() As String
            Get
                Return CType(Me(Me.tableBank_hesab.ShobeColumn),String)
            End Get
            Set
                Me(Me.tableBank_hesab.ShobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableBank_hesab.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Bank_hesab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBank_hesab.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Manfi() As Boolean
            Get
                Return CType(Me(Me.tableBank_hesab.ManfiColumn),Boolean)
            End Get
            Set
                Me(Me.tableBank_hesab.ManfiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modified() As Date
            Get
                Return CType(Me(Me.tableBank_hesab.ModifiedColumn),Date)
            End Get
            Set
                Me(Me.tableBank_hesab.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableBank_hesab.DateColumn),Date)
            End Get
            Set
                Me(Me.tableBank_hesab.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBank_hesab.HesabNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabNO' in table 'Bank_hesab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBank_hesab.HesabNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POS() As Boolean
            Get
                Return CType(Me(Me.tableBank_hesab.POSColumn),Boolean)
            End Get
            Set
                Me(Me.tableBank_hesab.POSColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel1Null() As Boolean
            Return Me.IsNull(Me.tableBank_hesab.Tel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel1Null()
            Me(Me.tableBank_hesab.Tel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel2Null() As Boolean
            Return Me.IsNull(Me.tableBank_hesab.Tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel2Null()
            Me(Me.tableBank_hesab.Tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableBank_hesab.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableBank_hesab.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableBank_hesab.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableBank_hesab.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabNONull() As Boolean
            Return Me.IsNull(Me.tableBank_hesab.HesabNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabNONull()
            Me(Me.tableBank_hesab.HesabNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VCheckMRow
        Inherits Global.System.Data.DataRow
        
        Private tableVCheckM As VCheckMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVCheckM = CType(Me.Table,VCheckMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVCheckM.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVCheckM.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Return CType(Me(Me.tableVCheckM.BankNameColumn),String)
            End Get
            Set
                Me(Me.tableVCheckM.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tableVCheckM.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableVCheckM.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Short
            Get
                Return CType(Me(Me.tableVCheckM.StatusColumn),Short)
            End Get
            Set
                Me(Me.tableVCheckM.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.STNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STName' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.STNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSanad() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateSanadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSanad' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSanadM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateSanadMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSanadM' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateSanadMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateCheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCheck' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCheckM() As Date
            Get
                Return CType(Me(Me.tableVCheckM.DateCheckMColumn),Date)
            End Get
            Set
                Me(Me.tableVCheckM.DateCheckMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBargashtORVosol() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateBargashtORVosolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateBargashtORVosol' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateBargashtORVosolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBargashtORVosolM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateBargashtORVosolMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateBargashtORVosolM' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateBargashtORVosolMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateToPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DateToPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateToPlace' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DateToPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Place() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Place' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Return CType(Me(Me.tableVCheckM.NumberColumn),String)
            End Get
            Set
                Me(Me.tableVCheckM.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSanad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.IDSanadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSanad' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.IDSanadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PardakhtID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.PardakhtIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PardakhtID' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.PardakhtIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personal() As Boolean
            Get
                Return CType(Me(Me.tableVCheckM.PersonalColumn),Boolean)
            End Get
            Set
                Me(Me.tableVCheckM.PersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesabNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.HesabNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesabNum' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.HesabNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerFullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.CustomerFullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerFullName' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.CustomerFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aval2re() As Boolean
            Get
                Return CType(Me(Me.tableVCheckM.Aval2reColumn),Boolean)
            End Get
            Set
                Me(Me.tableVCheckM.Aval2reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoshtNomreh() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCheckM.PoshtNomrehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoshtNomreh' in table 'VCheckM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCheckM.PoshtNomrehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTNameNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.STNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTNameNull()
            Me(Me.tableVCheckM.STNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSanadNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateSanadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSanadNull()
            Me(Me.tableVCheckM.DateSanadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateSanadMNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateSanadMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateSanadMNull()
            Me(Me.tableVCheckM.DateSanadMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCheckNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCheckNull()
            Me(Me.tableVCheckM.DateCheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateBargashtORVosolNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateBargashtORVosolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateBargashtORVosolNull()
            Me(Me.tableVCheckM.DateBargashtORVosolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateBargashtORVosolMNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateBargashtORVosolMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateBargashtORVosolMNull()
            Me(Me.tableVCheckM.DateBargashtORVosolMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateToPlaceNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DateToPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateToPlaceNull()
            Me(Me.tableVCheckM.DateToPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaceNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaceNull()
            Me(Me.tableVCheckM.PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableVCheckM.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDSanadNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.IDSanadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDSanadNull()
            Me(Me.tableVCheckM.IDSanadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPardakhtIDNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.PardakhtIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPardakhtIDNull()
            Me(Me.tableVCheckM.PardakhtIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesabNumNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.HesabNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesabNumNull()
            Me(Me.tableVCheckM.HesabNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerFullNameNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.CustomerFullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerFullNameNull()
            Me(Me.tableVCheckM.CustomerFullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoshtNomrehNull() As Boolean
            Return Me.IsNull(Me.tableVCheckM.PoshtNomrehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoshtNomrehNull()
            Me(Me.tableVCheckM.PoshtNomrehColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sp_Check_BedehiTalabRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_Check_BedehiTalab As sp_Check_BedehiTalabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_Check_BedehiTalab = CType(Me.Table,sp_Check_BedehiTalabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.TypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeName' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.TypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankName' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.STColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.STColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSH() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.DateSHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSH' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.DateSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateM() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.DateMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateM' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.DateMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_Check_BedehiTalab.NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number' in table 'sp_Check_BedehiTalab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_Check_BedehiTalab.NumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
