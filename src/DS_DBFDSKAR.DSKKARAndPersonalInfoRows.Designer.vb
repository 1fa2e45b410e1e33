Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Public Partial Class DSKKARRow
        Inherits Global.System.Data.DataRow
        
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
    Public Partial Class PersonalInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePersonalInfo As PersonalInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePersonalInfo = CType(Me.Table,PersonalInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAMILY() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.FAMILYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMILY' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.FAMILYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_JENS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.K_JENSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_JENS' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.K_JENSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_SODUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.M_SODURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_SODUR' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.M_SODURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_PEDAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.N_PEDARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_PEDAR' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.N_PEDARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOE_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.NOE_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOE_ES' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.NOE_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POST() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.POSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POST' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.POSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ROZ_KAR_KA() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.ROZ_KAR_KAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROZ_KAR_KA' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.ROZ_KAR_KAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.TATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAT' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.TATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SH_SH() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.SH_SHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SH_SH' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.SH_SHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERNATCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.PERNATCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERNATCOD' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.PERNATCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_COD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.JOB_CODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_COD' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.JOB_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HKODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HKODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HKODE' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HKODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMAH() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMAHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMAH' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL12' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL11' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
