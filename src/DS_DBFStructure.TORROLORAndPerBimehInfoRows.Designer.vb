Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TORROLORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DsW_SeDarsad() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DsW_SeDarsadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DsW_SeDarsad' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DsW_SeDarsadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_IDNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_IDNull()
            Me(Me.tableTORROLOR.DSW_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_YYNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_YYNull()
            Me(Me.tableTORROLOR.DSW_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MMNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MMNull()
            Me(Me.tableTORROLOR.DSW_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_LISTNONull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_LISTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_LISTNONull()
            Me(Me.tableTORROLOR.DSW_LISTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_ID1Null() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_ID1Null()
            Me(Me.tableTORROLOR.DSW_ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_FNAMENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_FNAMENull()
            Me(Me.tableTORROLOR.DSW_FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_LNAMENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_LNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_LNAMENull()
            Me(Me.tableTORROLOR.DSW_LNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_DNAMENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_DNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_DNAMENull()
            Me(Me.tableTORROLOR.DSW_DNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_IDNONull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_IDNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_IDNONull()
            Me(Me.tableTORROLOR.DSW_IDNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_IDPLCNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_IDPLCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_IDPLCNull()
            Me(Me.tableTORROLOR.DSW_IDPLCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_IDATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_IDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_IDATENull()
            Me(Me.tableTORROLOR.DSW_IDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_BDATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_BDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_BDATENull()
            Me(Me.tableTORROLOR.DSW_BDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_SEXNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_SEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_SEXNull()
            Me(Me.tableTORROLOR.DSW_SEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_NATNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_NATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_NATNull()
            Me(Me.tableTORROLOR.DSW_NATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_OCPNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_OCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_OCPNull()
            Me(Me.tableTORROLOR.DSW_OCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_SDATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_SDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_SDATENull()
            Me(Me.tableTORROLOR.DSW_SDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_EDATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_EDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_EDATENull()
            Me(Me.tableTORROLOR.DSW_EDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_DDNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_DDNull()
            Me(Me.tableTORROLOR.DSW_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_ROOZNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_ROOZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_ROOZNull()
            Me(Me.tableTORROLOR.DSW_ROOZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MAZNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_MAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MAZNull()
            Me(Me.tableTORROLOR.DSW_MAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MAHNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_MAHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MAHNull()
            Me(Me.tableTORROLOR.DSW_MAHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MASHNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_MASHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MASHNull()
            Me(Me.tableTORROLOR.DSW_MASHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_TOTLNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_TOTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_TOTLNull()
            Me(Me.tableTORROLOR.DSW_TOTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_BIMENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_BIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_BIMENull()
            Me(Me.tableTORROLOR.DSW_BIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_JOBNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_JOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_JOBNull()
            Me(Me.tableTORROLOR.DSW_JOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPER_NATCODNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.PER_NATCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPER_NATCODNull()
            Me(Me.tableTORROLOR.PER_NATCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_PRATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_PRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_PRATENull()
            Me(Me.tableTORROLOR.DSW_PRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_BistDarsatNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_BistDarsatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_BistDarsatNull()
            Me(Me.tableTORROLOR.DSW_BistDarsatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDsW_SeDarsadNull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DsW_SeDarsadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDsW_SeDarsadNull()
            Me(Me.tableTORROLOR.DsW_SeDarsadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PerBimehInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerBimehInfo As PerBimehInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerBimehInfo = CType(Me.Table,PerBimehInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_sazman() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Code_sazmanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code_sazman' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Code_sazmanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code_meli() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.code_meliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_meli' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.code_meliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code_per() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.code_perColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_per' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.code_perColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sale_tavalod() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Sale_tavalodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sale_tavalod' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Sale_tavalodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sanavat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.sanavatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sanavat' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.sanavatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.FnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fname' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.FnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.LnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lname' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.LnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jens() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.jensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jens' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.jensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tahol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.taholColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tahol' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.taholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tedad_olad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.tedad_oladColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tedad_olad' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.tedad_oladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noe_es() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.noe_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'noe_es' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.noe_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property madrak() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.madrakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madrak' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.madrakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sandogh_baz() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Sandogh_bazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sandogh_baz' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Sandogh_bazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bimeh() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.bimehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bimeh' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.bimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field15() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field15' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field16() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field16' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field17() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field17' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field18() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field18' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field19() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field19' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field20() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field20' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field21() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field21' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field22() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field22' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field23() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field23' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field24' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field24Column) = value
            End Set
        End Property
        
    End Class
    
End Class
