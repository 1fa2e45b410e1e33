Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSKKARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TDD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TDDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TDD' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TROOZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TROOZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TROOZ' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TROOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TMAH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TMAHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TMAH' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TMAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TMAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TMAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TMAZ' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TMAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TMASH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TMASHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TMASH' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TMASHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TTOTL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TTOTLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TTOTL' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TTOTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TBIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TBIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TBIME' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TBIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_TKOSO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_TKOSOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_TKOSO' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_TKOSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_BIC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_BICColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_BIC' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_BICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_RATE' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_PRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_PRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_PRATE' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_PRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_BIMH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_BIMHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_BIMH' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_BIMHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MON_PYM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.MON_PYMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MON_PYM' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.MON_PYMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_IDNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_IDNull()
            Me(Me.tableDSKKAR.DSK_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_NAMENull()
            Me(Me.tableDSKKAR.DSK_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_FARMNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_FARMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_FARMNull()
            Me(Me.tableDSKKAR.DSK_FARMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_ADRSNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_ADRSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_ADRSNull()
            Me(Me.tableDSKKAR.DSK_ADRSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_KINDNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_KINDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_KINDNull()
            Me(Me.tableDSKKAR.DSK_KINDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_YYNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_YYNull()
            Me(Me.tableDSKKAR.DSK_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_MMNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_MMNull()
            Me(Me.tableDSKKAR.DSK_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_LISTNONull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_LISTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_LISTNONull()
            Me(Me.tableDSKKAR.DSK_LISTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_DISCNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_DISCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_DISCNull()
            Me(Me.tableDSKKAR.DSK_DISCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_NUMNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_NUMNull()
            Me(Me.tableDSKKAR.DSK_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TDDNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TDDNull()
            Me(Me.tableDSKKAR.DSK_TDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TROOZNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TROOZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TROOZNull()
            Me(Me.tableDSKKAR.DSK_TROOZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TMAHNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TMAHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TMAHNull()
            Me(Me.tableDSKKAR.DSK_TMAHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TMAZNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TMAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TMAZNull()
            Me(Me.tableDSKKAR.DSK_TMAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TMASHNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TMASHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TMASHNull()
            Me(Me.tableDSKKAR.DSK_TMASHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TTOTLNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TTOTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TTOTLNull()
            Me(Me.tableDSKKAR.DSK_TTOTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TBIMENull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TBIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TBIMENull()
            Me(Me.tableDSKKAR.DSK_TBIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_TKOSONull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_TKOSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_TKOSONull()
            Me(Me.tableDSKKAR.DSK_TKOSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_BICNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_BICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_BICNull()
            Me(Me.tableDSKKAR.DSK_BICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_RATENull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_RATENull()
            Me(Me.tableDSKKAR.DSK_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_PRATENull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_PRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_PRATENull()
            Me(Me.tableDSKKAR.DSK_PRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSK_BIMHNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.DSK_BIMHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSK_BIMHNull()
            Me(Me.tableDSKKAR.DSK_BIMHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMON_PYMNull() As Boolean
            Return Me.IsNull(Me.tableDSKKAR.MON_PYMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMON_PYMNull()
            Me(Me.tableDSKKAR.MON_PYMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Kar_SpecRow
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PrintTitleParametersRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrintTitleParameters As PrintTitleParametersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrintTitleParameters = CType(Me.Table,PrintTitleParametersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.MainTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MainTitle' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.MainTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.SubTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubTitle' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.SubTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.SubjectColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
