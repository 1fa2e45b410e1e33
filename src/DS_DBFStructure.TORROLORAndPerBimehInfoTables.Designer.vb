Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TORROLORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTORROLORRow(ByVal DSW_ID As String, ByVal DSW_YY As Double, ByVal DSW_MM As Double, ByVal DSW_LISTNO As String, ByVal DSW_ID1 As String, ByVal DSW_FNAME As String, ByVal DSW_LNAME As String, ByVal DSW_DNAME As String, ByVal DSW_IDNO As String, ByVal DSW_IDPLC As String, ByVal DSW_IDATE As String, ByVal DSW_BDATE As String, ByVal DSW_SEX As String, ByVal DSW_NAT As String, ByVal DSW_OCP As String, ByVal DSW_SDATE As String, ByVal DSW_EDATE As String, ByVal DSW_DD As Double, ByVal DSW_ROOZ As Double, ByVal DSW_MAZ As Double, ByVal DSW_MAH As Double, ByVal DSW_MASH As Double, ByVal DSW_TOTL As Double, ByVal DSW_BIME As Double, ByVal DSW_JOB As String, ByVal PER_NATCOD As String, ByVal DSW_PRATE As Double, ByVal DSW_BistDarsat As Double, ByVal DsW_SeDarsad As Double) As TORROLORRow
            Dim rowTORROLORRow As TORROLORRow = CType(Me.NewRow,TORROLORRow)
            Dim columnValuesArray() As Object = New Object() {DSW_ID, DSW_YY, DSW_MM, DSW_LISTNO, DSW_ID1, DSW_FNAME, DSW_LNAME, DSW_DNAME, DSW_IDNO, DSW_IDPLC, DSW_IDATE, DSW_BDATE, DSW_SEX, DSW_NAT, DSW_OCP, DSW_SDATE, DSW_EDATE, DSW_DD, DSW_ROOZ, DSW_MAZ, DSW_MAH, DSW_MASH, DSW_TOTL, DSW_BIME, DSW_JOB, PER_NATCOD, DSW_PRATE, DSW_BistDarsat, DsW_SeDarsad}
            rowTORROLORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTORROLORRow)
            Return rowTORROLORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TORROLORDataTable = CType(MyBase.Clone,TORROLORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TORROLORDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDSW_ID = MyBase.Columns("DSW_ID")
            Me.columnDSW_YY = MyBase.Columns("DSW_YY")
            Me.columnDSW_MM = MyBase.Columns("DSW_MM")
            Me.columnDSW_LISTNO = MyBase.Columns("DSW_LISTNO")
            Me.columnDSW_ID1 = MyBase.Columns("DSW_ID1")
            Me.columnDSW_FNAME = MyBase.Columns("DSW_FNAME")
            Me.columnDSW_LNAME = MyBase.Columns("DSW_LNAME")
            Me.columnDSW_DNAME = MyBase.Columns("DSW_DNAME")
            Me.columnDSW_IDNO = MyBase.Columns("DSW_IDNO")
            Me.columnDSW_IDPLC = MyBase.Columns("DSW_IDPLC")
            Me.columnDSW_IDATE = MyBase.Columns("DSW_IDATE")
            Me.columnDSW_BDATE = MyBase.Columns("DSW_BDATE")
            Me.columnDSW_SEX = MyBase.Columns("DSW_SEX")
            Me.columnDSW_NAT = MyBase.Columns("DSW_NAT")
            Me.columnDSW_OCP = MyBase.Columns("DSW_OCP")
            Me.columnDSW_SDATE = MyBase.Columns("DSW_SDATE")
            Me.columnDSW_EDATE = MyBase.Columns("DSW_EDATE")
            Me.columnDSW_DD = MyBase.Columns("DSW_DD")
            Me.columnDSW_ROOZ = MyBase.Columns("DSW_ROOZ")
            Me.columnDSW_MAZ = MyBase.Columns("DSW_MAZ")
            Me.columnDSW_MAH = MyBase.Columns("DSW_MAH")
            Me.columnDSW_MASH = MyBase.Columns("DSW_MASH")
            Me.columnDSW_TOTL = MyBase.Columns("DSW_TOTL")
            Me.columnDSW_BIME = MyBase.Columns("DSW_BIME")
            Me.columnDSW_JOB = MyBase.Columns("DSW_JOB")
            Me.columnPER_NATCOD = MyBase.Columns("PER_NATCOD")
            Me.columnDSW_PRATE = MyBase.Columns("DSW_PRATE")
            Me.columnDSW_BistDarsat = MyBase.Columns("DSW_BistDarsat")
            Me.columnDsW_SeDarsad = MyBase.Columns("DsW_SeDarsad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnDSW_ID = New Global.System.Data.DataColumn("DSW_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_ID)
            Me.columnDSW_YY = New Global.System.Data.DataColumn("DSW_YY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_YY)
            Me.columnDSW_MM = New Global.System.Data.DataColumn("DSW_MM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MM)
            Me.columnDSW_LISTNO = New Global.System.Data.DataColumn("DSW_LISTNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_LISTNO)
            Me.columnDSW_ID1 = New Global.System.Data.DataColumn("DSW_ID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_ID1)
            Me.columnDSW_FNAME = New Global.System.Data.DataColumn("DSW_FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_FNAME)
            Me.columnDSW_LNAME = New Global.System.Data.DataColumn("DSW_LNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_LNAME)
            Me.columnDSW_DNAME = New Global.System.Data.DataColumn("DSW_DNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_DNAME)
            Me.columnDSW_IDNO = New Global.System.Data.DataColumn("DSW_IDNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_IDNO)
            Me.columnDSW_IDPLC = New Global.System.Data.DataColumn("DSW_IDPLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_IDPLC)
            Me.columnDSW_IDATE = New Global.System.Data.DataColumn("DSW_IDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_IDATE)
            Me.columnDSW_BDATE = New Global.System.Data.DataColumn("DSW_BDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_BDATE)
            Me.columnDSW_SEX = New Global.System.Data.DataColumn("DSW_SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_SEX)
            Me.columnDSW_NAT = New Global.System.Data.DataColumn("DSW_NAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_NAT)
            Me.columnDSW_OCP = New Global.System.Data.DataColumn("DSW_OCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_OCP)
            Me.columnDSW_SDATE = New Global.System.Data.DataColumn("DSW_SDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_SDATE)
            Me.columnDSW_EDATE = New Global.System.Data.DataColumn("DSW_EDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_EDATE)
            Me.columnDSW_DD = New Global.System.Data.DataColumn("DSW_DD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_DD)
            Me.columnDSW_ROOZ = New Global.System.Data.DataColumn("DSW_ROOZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_ROOZ)
            Me.columnDSW_MAZ = New Global.System.Data.DataColumn("DSW_MAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MAZ)
            Me.columnDSW_MAH = New Global.System.Data.DataColumn("DSW_MAH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MAH)
            Me.columnDSW_MASH = New Global.System.Data.DataColumn("DSW_MASH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MASH)
            Me.columnDSW_TOTL = New Global.System.Data.DataColumn("DSW_TOTL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_TOTL)
            Me.columnDSW_BIME = New Global.System.Data.DataColumn("DSW_BIME", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_BIME)
            Me.columnDSW_JOB = New Global.System.Data.DataColumn("DSW_JOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_JOB)
            Me.columnPER_NATCOD = New Global.System.Data.DataColumn("PER_NATCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_NATCOD)
            Me.columnDSW_PRATE = New Global.System.Data.DataColumn("DSW_PRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_PRATE)
            Me.columnDSW_BistDarsat = New Global.System.Data.DataColumn("DSW_BistDarsat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_BistDarsat)
            Me.columnDsW_SeDarsad = New Global.System.Data.DataColumn("DsW_SeDarsad", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDsW_SeDarsad)
            Me.columnDSW_ID.MaxLength = 10
            Me.columnDSW_LISTNO.MaxLength = 12
            Me.columnDSW_ID1.MaxLength = 8
            Me.columnDSW_FNAME.MaxLength = 20
            Me.columnDSW_LNAME.MaxLength = 25
            Me.columnDSW_DNAME.MaxLength = 20
            Me.columnDSW_IDNO.MaxLength = 15
            Me.columnDSW_IDPLC.MaxLength = 30
            Me.columnDSW_IDATE.MaxLength = 8
            Me.columnDSW_BDATE.MaxLength = 8
            Me.columnDSW_SEX.MaxLength = 3
            Me.columnDSW_NAT.MaxLength = 10
            Me.columnDSW_OCP.MaxLength = 50
            Me.columnDSW_SDATE.MaxLength = 8
            Me.columnDSW_EDATE.MaxLength = 8
            Me.columnDSW_JOB.MaxLength = 6
            Me.columnPER_NATCOD.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTORROLORRow() As TORROLORRow
            Return CType(Me.NewRow,TORROLORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TORROLORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TORROLORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TORROLORRowChangedEvent) Is Nothing) Then
                RaiseEvent TORROLORRowChanged(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TORROLORRowChangingEvent) Is Nothing) Then
                RaiseEvent TORROLORRowChanging(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TORROLORRowDeletedEvent) Is Nothing) Then
                RaiseEvent TORROLORRowDeleted(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TORROLORRowDeletingEvent) Is Nothing) Then
                RaiseEvent TORROLORRowDeleting(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTORROLORRow(ByVal row As TORROLORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_DBFStructure = New DS_DBFStructure
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TORROLORDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        Public Event PerBimehInfoRowChanging As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowChanged As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowDeleting As PerBimehInfoRowChangeEventHandler
        
        Public Event PerBimehInfoRowDeleted As PerBimehInfoRowChangeEventHandler
        
    End Class
    
End Class
