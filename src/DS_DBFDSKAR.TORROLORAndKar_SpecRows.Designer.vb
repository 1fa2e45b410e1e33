Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TORROLORRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function IsDSW_PRATENull() As Boolean
            Return Me.IsNull(Me.tableTORROLOR.DSW_PRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_PRATENull()
            Me(Me.tableTORROLOR.DSW_PRATEColumn) = Global.System.Convert.DBNull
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
    Partial Public Class Kar_SpecRow
        Inherits Global.System.Data.DataRow
        
        Private tableKar_Spec As Kar_SpecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKar_Spec = CType(Me.Table,Kar_SpecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_ID() As Integer
            Get
                Return CType(Me(Me.tableKar_Spec.Kar_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Code' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Name' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Mang() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_MangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Mang' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_MangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Adrs() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_AdrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Adrs' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_AdrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Rate() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_RateColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Rate' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_OpNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_OpNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_OpNo' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_OpNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kar_Update() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.Kar_UpdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kar_Update' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.Kar_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tfn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.tfnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tfn' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.tfnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shb() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.shbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shb' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.shbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shk() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.shkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shk' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.shkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nsh() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.nshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nsh' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.nshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tin() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.tinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tin' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.tinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.pcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcd' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.pcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.cod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod1' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.cod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nam1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.nam1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nam1' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.nam1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fam1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.fam1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fam1' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.fam1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pst1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.pst1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pst1' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.pst1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.cod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod2' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.cod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nam2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.nam2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nam2' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.nam2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fam2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.fam2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fam2' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.fam2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pst2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.pst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pst2' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.pst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam19() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam19' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam20() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam20' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam21() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam21' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam22() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam22' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam23() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam23' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jam24() As String
            Get
                Try 
                    Return CType(Me(Me.tableKar_Spec.jam24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jam24' in table 'Kar_Spec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKar_Spec.jam24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_CodeNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_CodeNull()
            Me(Me.tableKar_Spec.Kar_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_NameNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_NameNull()
            Me(Me.tableKar_Spec.Kar_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_MangNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_MangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_MangNull()
            Me(Me.tableKar_Spec.Kar_MangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_AdrsNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_AdrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_AdrsNull()
            Me(Me.tableKar_Spec.Kar_AdrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_RateNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_RateNull()
            Me(Me.tableKar_Spec.Kar_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_OpNoNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_OpNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_OpNoNull()
            Me(Me.tableKar_Spec.Kar_OpNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKar_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.Kar_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKar_UpdateNull()
            Me(Me.tableKar_Spec.Kar_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstfnNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.tfnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettfnNull()
            Me(Me.tableKar_Spec.tfnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshbNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.shbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshbNull()
            Me(Me.tableKar_Spec.shbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshkNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.shkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshkNull()
            Me(Me.tableKar_Spec.shkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnshNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.nshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnshNull()
            Me(Me.tableKar_Spec.nshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstinNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.tinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettinNull()
            Me(Me.tableKar_Spec.tinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcdNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.pcdColumn)
        End Function
        
    End Class
    
End Class
