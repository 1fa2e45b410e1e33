Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub BMIRowChangeEventHandler(ByVal sender As Object, ByVal e As BMIRowChangeEvent)
    
    Public Delegate Sub DSKWORCHAPRowChangeEventHandler(ByVal sender As Object, ByVal e As DSKWORCHAPRowChangeEvent)
    
    Public Delegate Sub DSKKARRowChangeEventHandler(ByVal sender As Object, ByVal e As DSKKARRowChangeEvent)
    
    Public Delegate Sub TORROLORRowChangeEventHandler(ByVal sender As Object, ByVal e As TORROLORRowChangeEvent)
    
    Public Delegate Sub Kar_SpecRowChangeEventHandler(ByVal sender As Object, ByVal e As Kar_SpecRowChangeEvent)
    
    Public Delegate Sub PrintTitleParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As PrintTitleParametersRowChangeEvent)
    
    Public Delegate Sub PerBimehInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As PerBimehInfoRowChangeEvent)
    
    Public Delegate Sub PersonalInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonalInfoRowChangeEvent)
    
    Partial Public Class BMIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.ACCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNT' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.ACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAMAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.CODAMALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAMAL' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.CODAMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.LDATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LDATE' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.LDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSARNONull() As Boolean
            Return Me.IsNull(Me.tableBMI.SARNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSARNONull()
            Me(Me.tableBMI.SARNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRNONull() As Boolean
            Return Me.IsNull(Me.tableBMI.BRNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRNONull()
            Me(Me.tableBMI.BRNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFASLNull() As Boolean
            Return Me.IsNull(Me.tableBMI.FASLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFASLNull()
            Me(Me.tableBMI.FASLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBMI.ACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNTNull()
            Me(Me.tableBMI.ACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBMI.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableBMI.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODAMALNull() As Boolean
            Return Me.IsNull(Me.tableBMI.CODAMALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODAMALNull()
            Me(Me.tableBMI.CODAMALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLDATENull() As Boolean
            Return Me.IsNull(Me.tableBMI.LDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLDATENull()
            Me(Me.tableBMI.LDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table DSKWORCHAP.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSKWORCHAPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSKWORCHAP As DSKWORCHAPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSKWORCHAP = CType(Me.Table,DSKWORCHAPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_YY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_YYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_YY' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_MMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MM' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PER_NATCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.PER_NATCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PER_NATCOD' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.PER_NATCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ID1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_ID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ID1' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_FNAME' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_LNAME' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_DNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_DNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_DNAME' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_DNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_MAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MAZ' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_MAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKWORCHAP.DSW_BIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BIME' in table 'DSKWORCHAP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKWORCHAP.DSW_BIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_YYNull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_YYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_YYNull()
            Me(Me.tableDSKWORCHAP.DSW_YYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MMNull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MMNull()
            Me(Me.tableDSKWORCHAP.DSW_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPER_NATCODNull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.PER_NATCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPER_NATCODNull()
            Me(Me.tableDSKWORCHAP.PER_NATCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_ID1Null() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_ID1Null()
            Me(Me.tableDSKWORCHAP.DSW_ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_FNAMENull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_FNAMENull()
            Me(Me.tableDSKWORCHAP.DSW_FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_LNAMENull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_LNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_LNAMENull()
            Me(Me.tableDSKWORCHAP.DSW_LNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_DNAMENull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_DNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_DNAMENull()
            Me(Me.tableDSKWORCHAP.DSW_DNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_MAZNull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_MAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_MAZNull()
            Me(Me.tableDSKWORCHAP.DSW_MAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSW_BIMENull() As Boolean
            Return Me.IsNull(Me.tableDSKWORCHAP.DSW_BIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSW_BIMENull()
            Me(Me.tableDSKWORCHAP.DSW_BIMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSKKARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSKKARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSKKARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSKKARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonalInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PersonalInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PersonalInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PersonalInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TORROLORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TORROLORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TORROLORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TORROLORRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Kar_SpecRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Kar_SpecRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Kar_SpecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Kar_SpecRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrintTitleParametersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PrintTitleParametersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PrintTitleParametersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PrintTitleParametersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PerBimehInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PerBimehInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PerBimehInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PerBimehInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BMIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BMIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BMIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BMIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSKWORCHAPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DSKWORCHAPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DSKWORCHAPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DSKWORCHAPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
