Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerBimehInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode_sazman = New Global.System.Data.DataColumn("Code_sazman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_sazman)
            Me.columncode_meli = New Global.System.Data.DataColumn("code_meli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode_meli)
            Me.columncode_per = New Global.System.Data.DataColumn("code_per", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode_per)
            Me.columnSale_tavalod = New Global.System.Data.DataColumn("Sale_tavalod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSale_tavalod)
            Me.columnsanavat = New Global.System.Data.DataColumn("sanavat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsanavat)
            Me.columnFname = New Global.System.Data.DataColumn("Fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFname)
            Me.columnLname = New Global.System.Data.DataColumn("Lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLname)
            Me.columnjens = New Global.System.Data.DataColumn("jens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjens)
            Me.columntahol = New Global.System.Data.DataColumn("tahol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntahol)
            Me.columntedad_olad = New Global.System.Data.DataColumn("tedad_olad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntedad_olad)
            Me.columnnoe_es = New Global.System.Data.DataColumn("noe_es", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoe_es)
            Me.columnmadrak = New Global.System.Data.DataColumn("madrak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadrak)
            Me.columnSandogh_baz = New Global.System.Data.DataColumn("Sandogh_baz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandogh_baz)
            Me.columnbimeh = New Global.System.Data.DataColumn("bimeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbimeh)
            Me.columnField15 = New Global.System.Data.DataColumn("Field15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField15)
            Me.columnField16 = New Global.System.Data.DataColumn("Field16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField16)
            Me.columnField17 = New Global.System.Data.DataColumn("Field17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField17)
            Me.columnField18 = New Global.System.Data.DataColumn("Field18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField18)
            Me.columnField19 = New Global.System.Data.DataColumn("Field19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField19)
            Me.columnField20 = New Global.System.Data.DataColumn("Field20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField20)
            Me.columnField21 = New Global.System.Data.DataColumn("Field21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField21)
            Me.columnField22 = New Global.System.Data.DataColumn("Field22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField22)
            Me.columnField23 = New Global.System.Data.DataColumn("Field23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField23)
            Me.columnField24 = New Global.System.Data.DataColumn("Field24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField24)
            Me.columnField25 = New Global.System.Data.DataColumn("Field25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField25)
            Me.columnField26 = New Global.System.Data.DataColumn("Field26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField26)
            Me.columnField27 = New Global.System.Data.DataColumn("Field27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField27)
            Me.columnField28 = New Global.System.Data.DataColumn("Field28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField28)
            Me.columnField29 = New Global.System.Data.DataColumn("Field29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField29)
            Me.columnField30 = New Global.System.Data.DataColumn("Field30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField30)
            Me.columnField31 = New Global.System.Data.DataColumn("Field31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField31)
            Me.columnField32 = New Global.System.Data.DataColumn("Field32", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField32)
            Me.columnField33 = New Global.System.Data.DataColumn("Field33", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField33)
            Me.columnField34 = New Global.System.Data.DataColumn("Field34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField34)
            Me.columnField35 = New Global.System.Data.DataColumn("Field35", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField35)
            Me.columnField36 = New Global.System.Data.DataColumn("Field36", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField36)
            Me.columnField37 = New Global.System.Data.DataColumn("Field37", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField37)
            Me.columnField38 = New Global.System.Data.DataColumn("Field38", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField38)
            Me.columnField39 = New Global.System.Data.DataColumn("Field39", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField39)
            Me.columnField40 = New Global.System.Data.DataColumn("Field40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField40)
            Me.columnField41 = New Global.System.Data.DataColumn("Field41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField41)
            Me.columnField42 = New Global.System.Data.DataColumn("Field42", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField42)
            Me.columnField43 = New Global.System.Data.DataColumn("Field43", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField43)
            Me.columnField44 = New Global.System.Data.DataColumn("Field44", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField44)
            Me.columnField45 = New Global.System.Data.DataColumn("Field45", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField45)
            Me.columnField46 = New Global.System.Data.DataColumn("Field46", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField46)
            Me.columnField47 = New Global.System.Data.DataColumn("Field47", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField47)
            Me.columnField48 = New Global.System.Data.DataColumn("Field48", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField48)
            Me.columnField49 = New Global.System.Data.DataColumn("Field49", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField49)
            Me.columnField50 = New Global.System.Data.DataColumn("Field50", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField50)
            Me.columnField51 = New Global.System.Data.DataColumn("Field51", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField51)
            Me.columnField52 = New Global.System.Data.DataColumn("Field52", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField52)
            Me.columnField53 = New Global.System.Data.DataColumn("Field53", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField53)
            Me.columnField54 = New Global.System.Data.DataColumn("Field54", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField54)
            Me.columnField55 = New Global.System.Data.DataColumn("Field55", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField55)
            Me.columnField56 = New Global.System.Data.DataColumn("Field56", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField56)
            Me.columnShomare_hesab = New Global.System.Data.DataColumn("Shomare_hesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShomare_hesab)
            Me.columnname_bank = New Global.System.Data.DataColumn("name_bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_bank)
            Me.columnname_shobeh = New Global.System.Data.DataColumn("name_shobeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_shobeh)
            Me.columncode_shobeh = New Global.System.Data.DataColumn("code_shobeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode_shobeh)
            Me.columnprdakhti = New Global.System.Data.DataColumn("prdakhti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprdakhti)
            Me.columnkosourat = New Global.System.Data.DataColumn("kosourat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkosourat)
            Me.columnMazaya = New Global.System.Data.DataColumn("Mazaya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMazaya)
            Me.columnkosorat1 = New Global.System.Data.DataColumn("kosorat1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkosorat1)
            Me.columnkosorat2 = New Global.System.Data.DataColumn("kosorat2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkosorat2)
            Me.columnCode_sazman.MaxLength = CType(50,Integer)
            Me.columncode_meli.MaxLength = CType(255,Integer)
            Me.columncode_per.MaxLength = CType(50,Integer)
            Me.columnSale_tavalod.MaxLength = CType(50,Integer)
            Me.columnFname.MaxLength = CType(255,Integer)
            Me.columnLname.MaxLength = CType(255,Integer)
            Me.columnjens.MaxLength = CType(255,Integer)
            Me.columnnoe_es.MaxLength = CType(255,Integer)
            Me.columnmadrak.MaxLength = CType(50,Integer)
            Me.columnSandogh_baz.MaxLength = CType(255,Integer)
            Me.columnbimeh.MaxLength = CType(255,Integer)
            Me.columnShomare_hesab.MaxLength = CType(50,Integer)
            Me.columnname_bank.MaxLength = CType(255,Integer)
            Me.columnname_shobeh.MaxLength = CType(255,Integer)
            Me.columncode_shobeh.MaxLength = CType(255,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPerBimehInfoRow() As PerBimehInfoRow
            Return CType(Me.NewRow,PerBimehInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerBimehInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerBimehInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PerBimehInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent PerBimehInfoRowChanged(Me, New PerBimehInfoRowChangeEvent(CType(e.Row,PerBimehInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PerBimehInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent PerBimehInfoRowChanging(Me, New PerBimehInfoRowChangeEvent(CType(e.Row,PerBimehInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PerBimehInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent PerBimehInfoRowDeleted(Me, New PerBimehInfoRowChangeEvent(CType(e.Row,PerBimehInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PerBimehInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent PerBimehInfoRowDeleting(Me, New PerBimehInfoRowChangeEvent(CType(e.Row,PerBimehInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePerBimehInfoRow(ByVal row As PerBimehInfoRow)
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
            attribute2.FixedValue = "PerBimehInfoDataTable"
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
    Partial Public Class BMIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSARNO As Global.System.Data.DataColumn
        
        Private columnBRNO As Global.System.Data.DataColumn
        
        Private columnFASL As Global.System.Data.DataColumn
        
        Private columnACCOUNT As Global.System.Data.DataColumn
        
        Private columnAMOUNT As Global.System.Data.DataColumn
        
        Private columnCODAMAL As Global.System.Data.DataColumn
        
        Private columnLDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BMI"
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
        Public ReadOnly Property SARNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSARNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FASLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODAMALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODAMAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLDATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BMIRow
            Get
                Return CType(Me.Rows(index),BMIRow)
            End Get
        End Property
        
        Public Event BMIRowChanging As BMIRowChangeEventHandler
        
        Public Event BMIRowChanged As BMIRowChangeEventHandler
        
        Public Event BMIRowDeleting As BMIRowChangeEventHandler
        
        Public Event BMIRowDeleted As BMIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBMIRow(ByVal row As BMIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBMIRow(ByVal SARNO As Double, ByVal BRNO As Double, ByVal FASL As Double, ByVal ACCOUNT As Double, ByVal AMOUNT As Double, ByVal CODAMAL As Double, ByVal LDATE As Double) As BMIRow
            Dim rowBMIRow As BMIRow = CType(Me.NewRow,BMIRow)
            Dim columnValuesArray() As Object = New Object() {SARNO, BRNO, FASL, ACCOUNT, AMOUNT, CODAMAL, LDATE}
            rowBMIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBMIRow)
            Return rowBMIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BMIDataTable = CType(MyBase.Clone,BMIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BMIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSARNO = MyBase.Columns("SARNO")
            Me.columnBRNO = MyBase.Columns("BRNO")
            Me.columnFASL = MyBase.Columns("FASL")
            Me.columnACCOUNT = MyBase.Columns("ACCOUNT")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
            Me.columnCODAMAL = MyBase.Columns("CODAMAL")
            Me.columnLDATE = MyBase.Columns("LDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSARNO = New Global.System.Data.DataColumn("SARNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSARNO)
            Me.columnBRNO = New Global.System.Data.DataColumn("BRNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRNO)
            Me.columnFASL = New Global.System.Data.DataColumn("FASL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASL)
            Me.columnACCOUNT = New Global.System.Data.DataColumn("ACCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT)
            Me.columnAMOUNT = New Global.System.Data.DataColumn("AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
            Me.columnCODAMAL = New Global.System.Data.DataColumn("CODAMAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODAMAL)
            Me.columnLDATE = New Global.System.Data.DataColumn("LDATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLDATE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBMIRow() As BMIRow
            Return CType(Me.NewRow,BMIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BMIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BMIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BMIRowChangedEvent) Is Nothing) Then
                RaiseEvent BMIRowChanged(Me, New BMIRowChangeEvent(CType(e.Row,BMIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BMIRowChangingEvent) Is Nothing) Then
                RaiseEvent BMIRowChanging(Me, New BMIRowChangeEvent(CType(e.Row,BMIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BMIRowDeletedEvent) Is Nothing) Then
                RaiseEvent BMIRowDeleted(Me, New BMIRowChangeEvent(CType(e.Row,BMIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BMIRowDeletingEvent) Is Nothing) Then
                RaiseEvent BMIRowDeleting(Me, New BMIRowChangeEvent(CType(e.Row,BMIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBMIRow(ByVal row As BMIRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
