Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrintTitleParametersDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PrintTitleParametersRowDeleting(Me, New PrintTitleParametersRowChangeEvent(CType(e.Row,PrintTitleParametersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrintTitleParametersRow(ByVal row As PrintTitleParametersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_DBFDSKAR = New DS_DBFDSKAR()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PrintTitleParametersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PerBimehInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode_sazman As Global.System.Data.DataColumn
        
        Private columncode_meli As Global.System.Data.DataColumn
        
        Private columncode_per As Global.System.Data.DataColumn
        
        Private columnSale_tavalod As Global.System.Data.DataColumn
        
        Private columnsanavat As Global.System.Data.DataColumn
        
        Private columnFname As Global.System.Data.DataColumn
        
        Private columnLname As Global.System.Data.DataColumn
        
        Private columnjens As Global.System.Data.DataColumn
        
        Private columntahol As Global.System.Data.DataColumn
        
        Private columntedad_olad As Global.System.Data.DataColumn
        
        Private columnnoe_es As Global.System.Data.DataColumn
        
        Private columnmadrak As Global.System.Data.DataColumn
        
        Private columnSandogh_baz As Global.System.Data.DataColumn
        
        Private columnbimeh As Global.System.Data.DataColumn
        
        Private columnField15 As Global.System.Data.DataColumn
        
        Private columnField16 As Global.System.Data.DataColumn
        
        Private columnField17 As Global.System.Data.DataColumn
        
        Private columnField18 As Global.System.Data.DataColumn
        
        Private columnField19 As Global.System.Data.DataColumn
        
        Private columnField20 As Global.System.Data.DataColumn
        
        Private columnField21 As Global.System.Data.DataColumn
        
        Private columnField22 As Global.System.Data.DataColumn
        
        Private columnField23 As Global.System.Data.DataColumn
        
        Private columnField24 As Global.System.Data.DataColumn
        
        Private columnField25 As Global.System.Data.DataColumn
        
        Private columnField26 As Global.System.Data.DataColumn
        
        Private columnField27 As Global.System.Data.DataColumn
        
        Private columnField28 As Global.System.Data.DataColumn
        
        Private columnField29 As Global.System.Data.DataColumn
        
        Private columnField30 As Global.System.Data.DataColumn
        
        Private columnField31 As Global.System.Data.DataColumn
        
        Private columnField32 As Global.System.Data.DataColumn
        
        Private columnField33 As Global.System.Data.DataColumn
        
        Private columnField34 As Global.System.Data.DataColumn
        
        Private columnField35 As Global.System.Data.DataColumn
        
        Private columnField36 As Global.System.Data.DataColumn
        
        Private columnField37 As Global.System.Data.DataColumn
        
        Private columnField38 As Global.System.Data.DataColumn
        
        Private columnField39 As Global.System.Data.DataColumn
        
        Private columnField40 As Global.System.Data.DataColumn
        
        Private columnField41 As Global.System.Data.DataColumn
        
        Private columnField42 As Global.System.Data.DataColumn
        
        Private columnField43 As Global.System.Data.DataColumn
        
        Private columnField44 As Global.System.Data.DataColumn
        
        Private columnField45 As Global.System.Data.DataColumn
        
        Private columnField46 As Global.System.Data.DataColumn
        
        Private columnField47 As Global.System.Data.DataColumn
        
        Private columnField48 As Global.System.Data.DataColumn
        
        Private columnField49 As Global.System.Data.DataColumn
        
        Private columnField50 As Global.System.Data.DataColumn
        
        Private columnField51 As Global.System.Data.DataColumn
        
        Private columnField52 As Global.System.Data.DataColumn
        
        Private columnField53 As Global.System.Data.DataColumn
        
        Private columnField54 As Global.System.Data.DataColumn
        
        Private columnField55 As Global.System.Data.DataColumn
        
        Private columnField56 As Global.System.Data.DataColumn
        
        Private columnShomare_hesab As Global.System.Data.DataColumn
        
        Private columnname_bank As Global.System.Data.DataColumn
        
        Private columnname_shobeh As Global.System.Data.DataColumn
        
        Private columncode_shobeh As Global.System.Data.DataColumn
        
        Private columnprdakhti As Global.System.Data.DataColumn
        
        Private columnkosourat As Global.System.Data.DataColumn
        
        Private columnMazaya As Global.System.Data.DataColumn
        
        Private columnkosorat1 As Global.System.Data.DataColumn
        
        Private columnkosorat2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PerBimehInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_sazmanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_sazman
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property code_meliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_meli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property code_perColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sale_tavalodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSale_tavalod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sanavatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsanavat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntahol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tedad_oladColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntedad_olad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noe_esColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoe_es
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property madrakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadrak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sandogh_bazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSandogh_baz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shomare_hesabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShomare_hesab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_shobehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_shobeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property code_shobehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_shobeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prdakhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprdakhti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosouratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosourat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosorat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosorat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosorat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosorat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerBimehInfoRow
            Get
                Return CType(Me.Rows(index),PerBimehInfoRow)
            End Get
        End Property
        
        Public Event PerBimehInfoRowChanging As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowChanged As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowDeleting As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowDeleted As PerBimehInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPerBimehInfoRow(ByVal row As PerBimehInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPerBimehInfoRow( _
                    ByVal Code_sazman As String,  _
                    ByVal code_meli As String,  _
                    ByVal code_per As String,  _
                    ByVal Sale_tavalod As String,  _
                    ByVal sanavat As Integer,  _
                    ByVal Fname As String,  _
                    ByVal Lname As String,  _
                    ByVal jens As String,  _
                    ByVal tahol As Integer,  _
                    ByVal tedad_olad As Integer,  _
                    ByVal noe_es As String,  _
                    ByVal madrak As String,  _
                    ByVal Sandogh_baz As String,  _
                    ByVal bimeh As String,  _
                    ByVal Field15 As Double,  _
                    ByVal Field16 As Double,  _
                    ByVal Field17 As Double,  _
                    ByVal Field18 As Double,  _
                    ByVal Field19 As Double,  _
                    ByVal Field20 As Double,  _
                    ByVal Field21 As Double,  _
                    ByVal Field22 As Double,  _
                    ByVal Field23 As Double,  _
                    ByVal Field24 As Double,  _
                    ByVal Field25 As Double,  _
                    ByVal Field26 As Double,  _
                    ByVal Field27 As Double,  _
                    ByVal Field28 As Double,  _
                    ByVal Field29 As Double,  _
                    ByVal Field30 As Double,  _
                    ByVal Field31 As Double,  _
                    ByVal Field32 As Double,  _
                    ByVal Field33 As Double,  _
                    ByVal Field34 As Double,  _
                    ByVal Field35 As Double,  _
                    ByVal Field36 As Double,  _
                    ByVal Field37 As Double,  _
                    ByVal Field38 As Double,  _
                    ByVal Field39 As Double,  _
                    ByVal Field40 As Double,  _
                    ByVal Field41 As Double,  _
                    ByVal Field42 As Double,  _
                    ByVal Field43 As Double,  _
                    ByVal Field44 As Double,  _
                    ByVal Field45 As Integer,  _
                    ByVal Field46 As Double,  _
                    ByVal Field47 As Double,  _
                    ByVal Field48 As Double,  _
                    ByVal Field49 As Double,  _
                    ByVal Field50 As Double,  _
                    ByVal Field51 As Double,  _
                    ByVal Field52 As Double,  _
                    ByVal Field53 As Double,  _
                    ByVal Field54 As Double,  _
                    ByVal Field55 As Double,  _
                    ByVal Field56 As Double,  _
                    ByVal Shomare_hesab As String,  _
                    ByVal name_bank As String,  _
                    ByVal name_shobeh As String,  _
                    ByVal code_shobeh As String,  _
                    ByVal prdakhti As Double,  _
                    ByVal kosourat As Double,  _
                    ByVal Mazaya As Double,  _
                    ByVal kosorat1 As Double,  _
                    ByVal kosorat2 As Double) As PerBimehInfoRow
            Dim rowPerBimehInfoRow As PerBimehInfoRow = CType(Me.NewRow,PerBimehInfoRow)
            Dim columnValuesArray() As Object = New Object() {Code_sazman, code_meli, code_per, Sale_tavalod, sanavat, Fname, Lname, jens, tahol, tedad_olad, noe_es, madrak, Sandogh_baz, bimeh, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38, Field39, Field40, Field41, Field42, Field43, Field44, Field45, Field46, Field47, Field48, Field49, Field50, Field51, Field52, Field53, Field54, Field55, Field56, Shomare_hesab, name_bank, name_shobeh, code_shobeh, prdakhti, kosourat, Mazaya, kosorat1, kosorat2}
            rowPerBimehInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerBimehInfoRow)
            Return rowPerBimehInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerBimehInfoDataTable = CType(MyBase.Clone,PerBimehInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerBimehInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode_sazman = MyBase.Columns("Code_sazman")
            Me.columncode_meli = MyBase.Columns("code_meli")
            Me.columncode_per = MyBase.Columns("code_per")
            Me.columnSale_tavalod = MyBase.Columns("Sale_tavalod")
            Me.columnsanavat = MyBase.Columns("sanavat")
            Me.columnFname = MyBase.Columns("Fname")
            Me.columnLname = MyBase.Columns("Lname")
            Me.columnjens = MyBase.Columns("jens")
            Me.columntahol = MyBase.Columns("tahol")
            Me.columntedad_olad = MyBase.Columns("tedad_olad")
            Me.columnnoe_es = MyBase.Columns("noe_es")
            Me.columnmadrak = MyBase.Columns("madrak")
            Me.columnSandogh_baz = MyBase.Columns("Sandogh_baz")
            Me.columnbimeh = MyBase.Columns("bimeh")
            Me.columnField15 = MyBase.Columns("Field15")
            Me.columnField16 = MyBase.Columns("Field16")
            Me.columnField17 = MyBase.Columns("Field17")
            Me.columnField18 = MyBase.Columns("Field18")
            Me.columnField19 = MyBase.Columns("Field19")
            Me.columnField20 = MyBase.Columns("Field20")
            Me.columnField21 = MyBase.Columns("Field21")
            Me.columnField22 = MyBase.Columns("Field22")
            Me.columnField23 = MyBase.Columns("Field23")
            Me.columnField24 = MyBase.Columns("Field24")
            Me.columnField25 = MyBase.Columns("Field25")
            Me.columnField26 = MyBase.Columns("Field26")
            Me.columnField27 = MyBase.Columns("Field27")
            Me.columnField28 = MyBase.Columns("Field28")
            Me.columnField29 = MyBase.Columns("Field29")
            Me.columnField30 = MyBase.Columns("Field30")
            Me.columnField31 = MyBase.Columns("Field31")
            Me.columnField32 = MyBase.Columns("Field32")
            Me.columnField33 = MyBase.Columns("Field33")
            Me.columnField34 = MyBase.Columns("Field34")
            Me.columnField35 = MyBase.Columns("Field35")
            Me.columnField36 = MyBase.Columns("Field36")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
            Me.columnField39 = MyBase.Columns("Field39")
            Me.columnField40 = MyBase.Columns("Field40")
            Me.columnField41 = MyBase.Columns("Field41")
            Me.columnField42 = MyBase.Columns("Field42")
            Me.columnField43 = MyBase.Columns("Field43")
            Me.columnField44 = MyBase.Columns("Field44")
            Me.columnField45 = MyBase.Columns("Field45")
            Me.columnField46 = MyBase.Columns("Field46")
            Me.columnField47 = MyBase.Columns("Field47")
            Me.columnField48 = MyBase.Columns("Field48")
            Me.columnField49 = MyBase.Columns("Field49")
            Me.columnField50 = MyBase.Columns("Field50")
            Me.columnField51 = MyBase.Columns("Field51")
            Me.columnField52 = MyBase.Columns("Field52")
            Me.columnField53 = MyBase.Columns("Field53")
            Me.columnField54 = MyBase.Columns("Field54")
            Me.columnField55 = MyBase.Columns("Field55")
            Me.columnField56 = MyBase.Columns("Field56")
            Me.columnShomare_hesab = MyBase.Columns("Shomare_hesab")
            Me.columnname_bank = MyBase.Columns("name_bank")
            Me.columnname_shobeh = MyBase.Columns("name_shobeh")
            Me.columncode_shobeh = MyBase.Columns("code_shobeh")
            Me.columnprdakhti = MyBase.Columns("prdakhti")
            Me.columnkosourat = MyBase.Columns("kosourat")
            Me.columnMazaya = MyBase.Columns("Mazaya")
            Me.columnkosorat1 = MyBase.Columns("kosorat1")
            Me.columnkosorat2 = MyBase.Columns("kosorat2")
        End Sub
        
    End Class
    
End Class
