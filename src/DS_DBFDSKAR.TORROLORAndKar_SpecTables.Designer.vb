Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TORROLORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TORROLORRowChanged As TORROLORRowChangeEventHandler
        
        Public Event TORROLORRowDeleting As TORROLORRowChangeEventHandler
        
        Public Event TORROLORRowDeleted As TORROLORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTORROLORRow(ByVal row As TORROLORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTORROLORRow( _
                    ByVal DSW_ID As String,  _
                    ByVal DSW_YY As Double,  _
                    ByVal DSW_MM As Double,  _
                    ByVal DSW_LISTNO As String,  _
                    ByVal DSW_ID1 As String,  _
                    ByVal DSW_FNAME As String,  _
                    ByVal DSW_LNAME As String,  _
                    ByVal DSW_DNAME As String,  _
                    ByVal DSW_IDNO As String,  _
                    ByVal DSW_IDPLC As String,  _
                    ByVal DSW_IDATE As String,  _
                    ByVal DSW_BDATE As String,  _
                    ByVal DSW_SEX As String,  _
                    ByVal DSW_NAT As String,  _
                    ByVal DSW_OCP As String,  _
                    ByVal DSW_SDATE As String,  _
                    ByVal DSW_EDATE As String,  _
                    ByVal DSW_DD As Double,  _
                    ByVal DSW_ROOZ As Double,  _
                    ByVal DSW_MAZ As Double,  _
                    ByVal DSW_MAH As Double,  _
                    ByVal DSW_MASH As Double,  _
                    ByVal DSW_TOTL As Double,  _
                    ByVal DSW_BIME As Double,  _
                    ByVal DSW_PRATE As Double,  _
                    ByVal DSW_JOB As String,  _
                    ByVal PER_NATCOD As String,  _
                    ByVal DSW_BistDarsat As Double,  _
                    ByVal DsW_SeDarsad As Double) As TORROLORRow
            Dim rowTORROLORRow As TORROLORRow = CType(Me.NewRow,TORROLORRow)
            Dim columnValuesArray() As Object = New Object() {DSW_ID, DSW_YY, DSW_MM, DSW_LISTNO, DSW_ID1, DSW_FNAME, DSW_LNAME, DSW_DNAME, DSW_IDNO, DSW_IDPLC, DSW_IDATE, DSW_BDATE, DSW_SEX, DSW_NAT, DSW_OCP, DSW_SDATE, DSW_EDATE, DSW_DD, DSW_ROOZ, DSW_MAZ, DSW_MAH, DSW_MASH, DSW_TOTL, DSW_BIME, DSW_PRATE, DSW_JOB, PER_NATCOD, DSW_BistDarsat, DsW_SeDarsad}
            rowTORROLORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTORROLORRow)
            Return rowTORROLORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TORROLORDataTable = CType(MyBase.Clone,TORROLORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TORROLORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnDSW_PRATE = MyBase.Columns("DSW_PRATE")
            Me.columnDSW_JOB = MyBase.Columns("DSW_JOB")
            Me.columnPER_NATCOD = MyBase.Columns("PER_NATCOD")
            Me.columnDSW_BistDarsat = MyBase.Columns("DSW_BistDarsat")
            Me.columnDsW_SeDarsad = MyBase.Columns("DsW_SeDarsad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnDSW_PRATE = New Global.System.Data.DataColumn("DSW_PRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_PRATE)
            Me.columnDSW_JOB = New Global.System.Data.DataColumn("DSW_JOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_JOB)
            Me.columnPER_NATCOD = New Global.System.Data.DataColumn("PER_NATCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_NATCOD)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTORROLORRow() As TORROLORRow
            Return CType(Me.NewRow,TORROLORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TORROLORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TORROLORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TORROLORRowChangedEvent) Is Nothing) Then
                RaiseEvent TORROLORRowChanged(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TORROLORRowChangingEvent) Is Nothing) Then
                RaiseEvent TORROLORRowChanging(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TORROLORRowDeletedEvent) Is Nothing) Then
                RaiseEvent TORROLORRowDeleted(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TORROLORRowDeletingEvent) Is Nothing) Then
                RaiseEvent TORROLORRowDeleting(Me, New TORROLORRowChangeEvent(CType(e.Row,TORROLORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTORROLORRow(ByVal row As TORROLORRow)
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
            attribute2.FixedValue = "TORROLORDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Kar_SpecDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKar_ID As Global.System.Data.DataColumn
        
        Private columnKar_Code As Global.System.Data.DataColumn
        
        Private columnKar_Name As Global.System.Data.DataColumn
        
        Private columnKar_Mang As Global.System.Data.DataColumn
        
        Private columnKar_Adrs As Global.System.Data.DataColumn
        
        Private columnKar_Rate As Global.System.Data.DataColumn
        
        Private columnKar_OpNo As Global.System.Data.DataColumn
        
        Private columnKar_Update As Global.System.Data.DataColumn
        
        Private columntfn As Global.System.Data.DataColumn
        
        Private columnshb As Global.System.Data.DataColumn
        
        Private columnshk As Global.System.Data.DataColumn
        
        Private columnnsh As Global.System.Data.DataColumn
        
        Private columntin As Global.System.Data.DataColumn
        
        Private columnpcd As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columncod1 As Global.System.Data.DataColumn
        
        Private columnnam1 As Global.System.Data.DataColumn
        
        Private columnfam1 As Global.System.Data.DataColumn
        
        Private columnpst1 As Global.System.Data.DataColumn
        
        Private columncod2 As Global.System.Data.DataColumn
        
        Private columnnam2 As Global.System.Data.DataColumn
        
        Private columnfam2 As Global.System.Data.DataColumn
        
        Private columnpst2 As Global.System.Data.DataColumn
        
        Private columnjam19 As Global.System.Data.DataColumn
        
        Private columnjam20 As Global.System.Data.DataColumn
        
        Private columnjam21 As Global.System.Data.DataColumn
        
        Private columnjam22 As Global.System.Data.DataColumn
        
        Private columnjam23 As Global.System.Data.DataColumn
        
        Private columnjam24 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kar_Spec"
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
        Public ReadOnly Property Kar_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_MangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Mang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_AdrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Adrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_OpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_OpNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kar_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tfnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntfn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnsh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nam1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnam1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fam1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfam1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nam2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnam2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fam2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfam2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jam24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjam24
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kar_SpecRow
            Get
                Return CType(Me.Rows(index),Kar_SpecRow)
            End Get
        End Property
        
        Public Event Kar_SpecRowChanging As Kar_SpecRowChangeEventHandler
        
        Public Event Kar_SpecRowChanged As Kar_SpecRowChangeEventHandler
        
        Public Event Kar_SpecRowDeleting As Kar_SpecRowChangeEventHandler
        
        Public Event Kar_SpecRowDeleted As Kar_SpecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKar_SpecRow(ByVal row As Kar_SpecRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
