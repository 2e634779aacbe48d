Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CheckPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.WColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'W' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.HColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMG1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.IMG1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMG1' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.IMG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMG2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.IMG2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMG2' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.IMG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.DateNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateNumber' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.DateNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateText() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.DateTextColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateText' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.DateTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.PriceNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceNumber' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.PriceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceText() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.PriceTextColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceText' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.PriceTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricePerferaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.PricePerferajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PricePerferaj' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.PricePerferajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mokhatab() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.MokhatabColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mokhatab' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.MokhatabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaghedPoshtNevisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.FaghedPoshtNevisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaghedPoshtNevisi' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.FaghedPoshtNevisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_TXT1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.P_TXT1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_TXT1' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.P_TXT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_TXT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.P_TXT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_TXT2' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.P_TXT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_TXT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.P_TXT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_TXT3' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.P_TXT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_TXT4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.P_TXT4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_TXT4' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.P_TXT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.STR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STR1' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.STR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.STR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STR2' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.STR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.STR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STR3' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.STR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.STR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STR4' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.STR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.NUM1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM1' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.NUM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.NUM2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM2' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.NUM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.NUM3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM3' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.NUM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.NUM4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM4' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.NUM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrint.Num5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num5' in table 'CheckPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrint.Num5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCheckPrint.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.WColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWNull()
            Me(Me.tableCheckPrint.WColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNull()
            Me(Me.tableCheckPrint.HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMG1Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.IMG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMG1Null()
            Me(Me.tableCheckPrint.IMG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMG2Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.IMG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMG2Null()
            Me(Me.tableCheckPrint.IMG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateNumberNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.DateNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateNumberNull()
            Me(Me.tableCheckPrint.DateNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTextNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.DateTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTextNull()
            Me(Me.tableCheckPrint.DateTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNumberNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.PriceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNumberNull()
            Me(Me.tableCheckPrint.PriceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceTextNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.PriceTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceTextNull()
            Me(Me.tableCheckPrint.PriceTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPricePerferajNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.PricePerferajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPricePerferajNull()
            Me(Me.tableCheckPrint.PricePerferajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMokhatabNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.MokhatabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMokhatabNull()
            Me(Me.tableCheckPrint.MokhatabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaghedPoshtNevisiNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.FaghedPoshtNevisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaghedPoshtNevisiNull()
            Me(Me.tableCheckPrint.FaghedPoshtNevisiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_TXT1Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.P_TXT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_TXT1Null()
            Me(Me.tableCheckPrint.P_TXT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_TXT2Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.P_TXT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_TXT2Null()
            Me(Me.tableCheckPrint.P_TXT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_TXT3Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.P_TXT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_TXT3Null()
            Me(Me.tableCheckPrint.P_TXT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_TXT4Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.P_TXT4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_TXT4Null()
            Me(Me.tableCheckPrint.P_TXT4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCheckPrint.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR1Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.STR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR1Null()
            Me(Me.tableCheckPrint.STR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR2Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.STR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR2Null()
            Me(Me.tableCheckPrint.STR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR3Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.STR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR3Null()
            Me(Me.tableCheckPrint.STR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTR4Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.STR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTR4Null()
            Me(Me.tableCheckPrint.STR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM1Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.NUM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM1Null()
            Me(Me.tableCheckPrint.NUM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM2Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.NUM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM2Null()
            Me(Me.tableCheckPrint.NUM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM3Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.NUM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM3Null()
            Me(Me.tableCheckPrint.NUM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM4Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.NUM4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM4Null()
            Me(Me.tableCheckPrint.NUM4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum5Null() As Boolean
            Return Me.IsNull(Me.tableCheckPrint.Num5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum5Null()
            Me(Me.tableCheckPrint.Num5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PhoneBookTitleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePhoneBookTitle = CType(Me.Table,PhoneBookTitleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePhoneBookTitle.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePhoneBookTitle.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhoneBookTitle.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'PhoneBookTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhoneBookTitle.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhoneBookTitle.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PhoneBookTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhoneBookTitle.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePhoneBookTitle.STColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST' in table 'PhoneBookTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhoneBookTitle.STColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rstr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhoneBookTitle.Rstr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rstr1' in table 'PhoneBookTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhoneBookTitle.Rstr1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
