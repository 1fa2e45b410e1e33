Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAHOLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.TAHOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAHOLNull()
            Me(Me.tablePersonalInfo.TAHOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbimeh_codeNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.bimeh_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbimeh_codeNull()
            Me(Me.tablePersonalInfo.bimeh_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaccount_codeNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.account_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaccount_codeNull()
            Me(Me.tablePersonalInfo.account_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYEHNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.PAYEHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYEHNull()
            Me(Me.tablePersonalInfo.PAYEHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTABAGHEHNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.TABAGHEHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTABAGHEHNull()
            Me(Me.tablePersonalInfo.TABAGHEHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGORUHNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.GORUHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGORUHNull()
            Me(Me.tablePersonalInfo.GORUHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_JENSNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.COD_JENSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_JENSNull()
            Me(Me.tablePersonalInfo.COD_JENSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsInlistNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.IsInlistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsInlistNull()
            Me(Me.tablePersonalInfo.IsInlistColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TORROLORRow
        Inherits Global.System.Data.DataRow
        
        Private tableTORROLOR As TORROLORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTORROLOR = CType(Me.Table,TORROLORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ID' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_YY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_YYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_YY' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MM' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_LISTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_LISTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_LISTNO' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_LISTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ID1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_ID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ID1' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_FNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_LNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_DNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_DNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_DNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_DNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDNO' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDPLC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDPLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDPLC' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDPLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_SEX' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_NAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_NATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_NAT' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_NATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_OCP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_OCPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_OCP' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_OCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_SDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_SDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_SDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_SDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_EDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_EDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_EDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_EDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_DD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_DDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_DD' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ROOZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_ROOZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ROOZ' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_ROOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MAZ' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MAH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MAHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MAH' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MASH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MASHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MASH' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MASHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_TOTL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_TOTLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_TOTL' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_TOTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BIME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_PRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_PRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_PRATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_PRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_JOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_JOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_JOB' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_JOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PER_NATCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.PER_NATCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PER_NATCOD' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.PER_NATCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BistDarsat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BistDarsatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BistDarsat' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BistDarsatColumn) = value
            End Set
        End Property
        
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
    End Class
    
End Class
