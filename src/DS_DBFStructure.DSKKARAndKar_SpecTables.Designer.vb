Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSKKARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property DSK_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_FARMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_FARM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_ADRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_ADRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_KINDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_KIND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_YYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_YY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_LISTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_LISTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_DISCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_DISC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TROOZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TROOZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TMAHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TMAH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TMAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TMAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TMASHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TMASH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TTOTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TTOTL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TBIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TBIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_TKOSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_TKOSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_BIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_PRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_PRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSK_BIMHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSK_BIMH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MON_PYMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMON_PYM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DSKKARRow
            Get
                Return CType(Me.Rows(index),DSKKARRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDSKKARRow(ByVal row As DSKKARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDSKKARRow(ByVal DSK_ID As String, ByVal DSK_NAME As String, ByVal DSK_FARM As String, ByVal DSK_ADRS As String, ByVal DSK_KIND As Double, ByVal DSK_YY As Double, ByVal DSK_MM As Double, ByVal DSK_LISTNO As String, ByVal DSK_DISC As String, ByVal DSK_NUM As Double, ByVal DSK_TDD As Double, ByVal DSK_TROOZ As Double, ByVal DSK_TMAH As Double, ByVal DSK_TMAZ As Double, ByVal DSK_TMASH As Double, ByVal DSK_TTOTL As Double, ByVal DSK_TBIME As Double, ByVal DSK_TKOSO As Double, ByVal DSK_BIC As Double, ByVal DSK_RATE As Double, ByVal DSK_PRATE As Double, ByVal DSK_BIMH As Double, ByVal MON_PYM As String) As DSKKARRow
            Dim rowDSKKARRow As DSKKARRow = CType(Me.NewRow,DSKKARRow)
            Dim columnValuesArray() As Object = New Object() {DSK_ID, DSK_NAME, DSK_FARM, DSK_ADRS, DSK_KIND, DSK_YY, DSK_MM, DSK_LISTNO, DSK_DISC, DSK_NUM, DSK_TDD, DSK_TROOZ, DSK_TMAH, DSK_TMAZ, DSK_TMASH, DSK_TTOTL, DSK_TBIME, DSK_TKOSO, DSK_BIC, DSK_RATE, DSK_PRATE, DSK_BIMH, MON_PYM}
            rowDSKKARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDSKKARRow)
            Return rowDSKKARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DSKKARDataTable = CType(MyBase.Clone,DSKKARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DSKKARDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDSK_ID = MyBase.Columns("DSK_ID")
            Me.columnDSK_NAME = MyBase.Columns("DSK_NAME")
            Me.columnDSK_FARM = MyBase.Columns("DSK_FARM")
            Me.columnDSK_ADRS = MyBase.Columns("DSK_ADRS")
            Me.columnDSK_KIND = MyBase.Columns("DSK_KIND")
            Me.columnDSK_YY = MyBase.Columns("DSK_YY")
            Me.columnDSK_MM = MyBase.Columns("DSK_MM")
            Me.columnDSK_LISTNO = MyBase.Columns("DSK_LISTNO")
            Me.columnDSK_DISC = MyBase.Columns("DSK_DISC")
            Me.columnDSK_NUM = MyBase.Columns("DSK_NUM")
            Me.columnDSK_TDD = MyBase.Columns("DSK_TDD")
            Me.columnDSK_TROOZ = MyBase.Columns("DSK_TROOZ")
            Me.columnDSK_TMAH = MyBase.Columns("DSK_TMAH")
            Me.columnDSK_TMAZ = MyBase.Columns("DSK_TMAZ")
            Me.columnDSK_TMASH = MyBase.Columns("DSK_TMASH")
            Me.columnDSK_TTOTL = MyBase.Columns("DSK_TTOTL")
            Me.columnDSK_TBIME = MyBase.Columns("DSK_TBIME")
            Me.columnDSK_TKOSO = MyBase.Columns("DSK_TKOSO")
            Me.columnDSK_BIC = MyBase.Columns("DSK_BIC")
            Me.columnDSK_RATE = MyBase.Columns("DSK_RATE")
            Me.columnDSK_PRATE = MyBase.Columns("DSK_PRATE")
            Me.columnDSK_BIMH = MyBase.Columns("DSK_BIMH")
            Me.columnMON_PYM = MyBase.Columns("MON_PYM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDSK_ID = New Global.System.Data.DataColumn("DSK_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_ID)
            Me.columnDSK_NAME = New Global.System.Data.DataColumn("DSK_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_NAME)
            Me.columnDSK_FARM = New Global.System.Data.DataColumn("DSK_FARM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_FARM)
            Me.columnDSK_ADRS = New Global.System.Data.DataColumn("DSK_ADRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_ADRS)
            Me.columnDSK_KIND = New Global.System.Data.DataColumn("DSK_KIND", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_KIND)
            Me.columnDSK_YY = New Global.System.Data.DataColumn("DSK_YY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_YY)
            Me.columnDSK_MM = New Global.System.Data.DataColumn("DSK_MM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_MM)
            Me.columnDSK_LISTNO = New Global.System.Data.DataColumn("DSK_LISTNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_LISTNO)
            Me.columnDSK_DISC = New Global.System.Data.DataColumn("DSK_DISC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_DISC)
            Me.columnDSK_NUM = New Global.System.Data.DataColumn("DSK_NUM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_NUM)
            Me.columnDSK_TDD = New Global.System.Data.DataColumn("DSK_TDD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TDD)
            Me.columnDSK_TROOZ = New Global.System.Data.DataColumn("DSK_TROOZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TROOZ)
            Me.columnDSK_TMAH = New Global.System.Data.DataColumn("DSK_TMAH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TMAH)
            Me.columnDSK_TMAZ = New Global.System.Data.DataColumn("DSK_TMAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TMAZ)
            Me.columnDSK_TMASH = New Global.System.Data.DataColumn("DSK_TMASH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TMASH)
            Me.columnDSK_TTOTL = New Global.System.Data.DataColumn("DSK_TTOTL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TTOTL)
            Me.columnDSK_TBIME = New Global.System.Data.DataColumn("DSK_TBIME", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TBIME)
            Me.columnDSK_TKOSO = New Global.System.Data.DataColumn("DSK_TKOSO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_TKOSO)
            Me.columnDSK_BIC = New Global.System.Data.DataColumn("DSK_BIC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_BIC)
            Me.columnDSK_RATE = New Global.System.Data.DataColumn("DSK_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_RATE)
            Me.columnDSK_PRATE = New Global.System.Data.DataColumn("DSK_PRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_PRATE)
            Me.columnDSK_BIMH = New Global.System.Data.DataColumn("DSK_BIMH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSK_BIMH)
            Me.columnMON_PYM = New Global.System.Data.DataColumn("MON_PYM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMON_PYM)
            Me.columnDSK_ID.MaxLength = 10
            Me.columnDSK_NAME.MaxLength = 30
            Me.columnDSK_FARM.MaxLength = 30
            Me.columnDSK_ADRS.MaxLength = 40
            Me.columnDSK_LISTNO.MaxLength = 12
            Me.columnDSK_DISC.MaxLength = 30
            Me.columnMON_PYM.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDSKKARRow() As DSKKARRow
            Return CType(Me.NewRow,DSKKARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DSKKARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DSKKARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DSKKARRowChangedEvent) Is Nothing) Then
                RaiseEvent DSKKARRowChanged(Me, New DSKKARRowChangeEvent(CType(e.Row,DSKKARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DSKKARRowChangingEvent) Is Nothing) Then
                RaiseEvent DSKKARRowChanging(Me, New DSKKARRowChangeEvent(CType(e.Row,DSKKARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DSKKARRowDeletedEvent) Is Nothing) Then
                RaiseEvent DSKKARRowDeleted(Me, New DSKKARRowChangeEvent(CType(e.Row,DSKKARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DSKKARRowDeletingEvent) Is Nothing) Then
                RaiseEvent DSKKARRowDeleting(Me, New DSKKARRowChangeEvent(CType(e.Row,DSKKARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDSKKARRow(ByVal row As DSKKARRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "DSKKARDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKar_SpecRow(ByVal Kar_Code As String, ByVal Kar_Name As String, ByVal Kar_Mang As String, ByVal Kar_Adrs As String, ByVal Kar_Rate As Byte, ByVal Kar_OpNo As String, ByVal Kar_Update As String) As Kar_SpecRow
            Dim rowKar_SpecRow As Kar_SpecRow = CType(Me.NewRow,Kar_SpecRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Kar_Code, Kar_Name, Kar_Mang, Kar_Adrs, Kar_Rate, Kar_OpNo, Kar_Update}
            rowKar_SpecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKar_SpecRow)
            Return rowKar_SpecRow
        End Function
        
    End Class
    
End Class
