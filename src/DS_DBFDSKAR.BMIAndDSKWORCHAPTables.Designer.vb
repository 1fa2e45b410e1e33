Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BMIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "BMIDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DSKWORCHAPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDSW_YY As Global.System.Data.DataColumn
        
        Private columnDSW_MM As Global.System.Data.DataColumn
        
        Private columnPER_NATCOD As Global.System.Data.DataColumn
        
        Private columnDSW_ID1 As Global.System.Data.DataColumn
        
        Private columnDSW_FNAME As Global.System.Data.DataColumn
        
        Private columnDSW_LNAME As Global.System.Data.DataColumn
        
        Private columnDSW_DNAME As Global.System.Data.DataColumn
        
        Private columnDSW_MAZ As Global.System.Data.DataColumn
        
        Private columnDSW_BIME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSKWORCHAP"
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
        Public ReadOnly Property DSW_YYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_YY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PER_NATCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_NATCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_FNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_LNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_LNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_DNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_DNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_MAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_BIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BIME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DSKWORCHAPRow
            Get
                Return CType(Me.Rows(index),DSKWORCHAPRow)
            End Get
        End Property
        
        Public Event DSKWORCHAPRowChanging As DSKWORCHAPRowChangeEventHandler
        
        Public Event DSKWORCHAPRowChanged As DSKWORCHAPRowChangeEventHandler
        
        Public Event DSKWORCHAPRowDeleting As DSKWORCHAPRowChangeEventHandler
        
        Public Event DSKWORCHAPRowDeleted As DSKWORCHAPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDSKWORCHAPRow(ByVal row As DSKWORCHAPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDSKWORCHAPRow(ByVal DSW_YY As Double, ByVal DSW_MM As Double, ByVal PER_NATCOD As String, ByVal DSW_ID1 As String, ByVal DSW_FNAME As String, ByVal DSW_LNAME As String, ByVal DSW_DNAME As String, ByVal DSW_MAZ As Double, ByVal DSW_BIME As Double) As DSKWORCHAPRow
            Dim rowDSKWORCHAPRow As DSKWORCHAPRow = CType(Me.NewRow,DSKWORCHAPRow)
            Dim columnValuesArray() As Object = New Object() {DSW_YY, DSW_MM, PER_NATCOD, DSW_ID1, DSW_FNAME, DSW_LNAME, DSW_DNAME, DSW_MAZ, DSW_BIME}
            rowDSKWORCHAPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDSKWORCHAPRow)
            Return rowDSKWORCHAPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DSKWORCHAPDataTable = CType(MyBase.Clone,DSKWORCHAPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DSKWORCHAPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDSW_YY = MyBase.Columns("DSW_YY")
            Me.columnDSW_MM = MyBase.Columns("DSW_MM")
            Me.columnPER_NATCOD = MyBase.Columns("PER_NATCOD")
            Me.columnDSW_ID1 = MyBase.Columns("DSW_ID1")
            Me.columnDSW_FNAME = MyBase.Columns("DSW_FNAME")
            Me.columnDSW_LNAME = MyBase.Columns("DSW_LNAME")
            Me.columnDSW_DNAME = MyBase.Columns("DSW_DNAME")
            Me.columnDSW_MAZ = MyBase.Columns("DSW_MAZ")
            Me.columnDSW_BIME = MyBase.Columns("DSW_BIME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDSW_YY = New Global.System.Data.DataColumn("DSW_YY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_YY)
            Me.columnDSW_MM = New Global.System.Data.DataColumn("DSW_MM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MM)
            Me.columnPER_NATCOD = New Global.System.Data.DataColumn("PER_NATCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPER_NATCOD)
            Me.columnDSW_ID1 = New Global.System.Data.DataColumn("DSW_ID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_ID1)
            Me.columnDSW_FNAME = New Global.System.Data.DataColumn("DSW_FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_FNAME)
            Me.columnDSW_LNAME = New Global.System.Data.DataColumn("DSW_LNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_LNAME)
            Me.columnDSW_DNAME = New Global.System.Data.DataColumn("DSW_DNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_DNAME)
            Me.columnDSW_MAZ = New Global.System.Data.DataColumn("DSW_MAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_MAZ)
            Me.columnDSW_BIME = New Global.System.Data.DataColumn("DSW_BIME", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSW_BIME)
            Me.columnPER_NATCOD.MaxLength = 10
            Me.columnDSW_ID1.MaxLength = 8
            Me.columnDSW_FNAME.MaxLength = 20
            Me.columnDSW_LNAME.MaxLength = 25
            Me.columnDSW_DNAME.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDSKWORCHAPRow() As DSKWORCHAPRow
            Return CType(Me.NewRow,DSKWORCHAPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DSKWORCHAPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DSKWORCHAPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DSKWORCHAPRowChangedEvent) Is Nothing) Then
                RaiseEvent DSKWORCHAPRowChanged(Me, New DSKWORCHAPRowChangeEvent(CType(e.Row,DSKWORCHAPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DSKWORCHAPRowChangingEvent) Is Nothing) Then
                RaiseEvent DSKWORCHAPRowChanging(Me, New DSKWORCHAPRowChangeEvent(CType(e.Row,DSKWORCHAPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DSKWORCHAPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DSKWORCHAPRowDeleted(Me, New DSKWORCHAPRowChangeEvent(CType(e.Row,DSKWORCHAPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DSKWORCHAPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DSKWORCHAPRowDeleting(Me, New DSKWORCHAPRowChangeEvent(CType(e.Row,DSKWORCHAPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDSKWORCHAPRow(ByVal row As DSKWORCHAPRow)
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
            attribute2.FixedValue = "DSKWORCHAPDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSKKARRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSKKAR As DSKKARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSKKAR = CType(Me.Table,DSKKARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_ID' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_NAME' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_FARM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_FARMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_FARM' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_FARMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_ADRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_ADRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_ADRS' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_ADRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_KIND() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_KINDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_KIND' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_KINDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_YY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_YYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_YY' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_MM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_MMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_MM' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_LISTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_LISTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_LISTNO' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_LISTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_DISC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_DISCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_DISC' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_DISCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSK_NUM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSKKAR.DSK_NUMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSK_NUM' in table 'DSKKAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSKKAR.DSK_NUMColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
