Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kar_SpecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcdNull()
            Me(Me.tableKar_Spec.pcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelNull()
            Me(Me.tableKar_Spec.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod1Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.cod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod1Null()
            Me(Me.tableKar_Spec.cod1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnam1Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.nam1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnam1Null()
            Me(Me.tableKar_Spec.nam1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfam1Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.fam1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfam1Null()
            Me(Me.tableKar_Spec.fam1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispst1Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.pst1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpst1Null()
            Me(Me.tableKar_Spec.pst1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod2Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.cod2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod2Null()
            Me(Me.tableKar_Spec.cod2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnam2Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.nam2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnam2Null()
            Me(Me.tableKar_Spec.nam2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfam2Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.fam2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfam2Null()
            Me(Me.tableKar_Spec.fam2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispst2Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.pst2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpst2Null()
            Me(Me.tableKar_Spec.pst2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam19Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam19Null()
            Me(Me.tableKar_Spec.jam19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam20Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam20Null()
            Me(Me.tableKar_Spec.jam20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam21Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam21Null()
            Me(Me.tableKar_Spec.jam21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam22Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam22Null()
            Me(Me.tableKar_Spec.jam22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam23Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam23Null()
            Me(Me.tableKar_Spec.jam23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjam24Null() As Boolean
            Return Me.IsNull(Me.tableKar_Spec.jam24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjam24Null()
            Me(Me.tableKar_Spec.jam24Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrintTitleParametersRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AzTar() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.AzTarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AzTar' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.AzTarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaTar() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.TaTarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaTar' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.TaTarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property footer() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.footerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'footer' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.footerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Creator() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.CreatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creator' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.CreatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.AcceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acceptor' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.AcceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mainbody() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.MainbodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mainbody' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.MainbodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tasvir() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrintTitleParameters.TasvirColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tasvir' in table 'PrintTitleParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintTitleParameters.TasvirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainTitleNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.MainTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainTitleNull()
            Me(Me.tablePrintTitleParameters.MainTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTitleNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.SubTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTitleNull()
            Me(Me.tablePrintTitleParameters.SubTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tablePrintTitleParameters.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzTarNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.AzTarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzTarNull()
            Me(Me.tablePrintTitleParameters.AzTarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaTarNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.TaTarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaTarNull()
            Me(Me.tablePrintTitleParameters.TaTarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfooterNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.footerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfooterNull()
            Me(Me.tablePrintTitleParameters.footerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreatorNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.CreatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreatorNull()
            Me(Me.tablePrintTitleParameters.CreatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcceptorNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.AcceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcceptorNull()
            Me(Me.tablePrintTitleParameters.AcceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMainbodyNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.MainbodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMainbodyNull()
            Me(Me.tablePrintTitleParameters.MainbodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tablePrintTitleParameters.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasvirNull() As Boolean
            Return Me.IsNull(Me.tablePrintTitleParameters.TasvirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasvirNull()
            Me(Me.tablePrintTitleParameters.TasvirColumn) = Global.System.Convert.DBNull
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
        
    End Class
    
End Class
