Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSKKARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Return New DSKKARDataTable()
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
            attribute2.FixedValue = "DSKKARDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PersonalInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnFAMILY As Global.System.Data.DataColumn
        
        Private columnK_JENS As Global.System.Data.DataColumn
        
        Private columnM_SODUR As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnN_PEDAR As Global.System.Data.DataColumn
        
        Private columnNOE_ES As Global.System.Data.DataColumn
        
        Private columnPOST As Global.System.Data.DataColumn
        
        Private columnROZ_KAR_KA As Global.System.Data.DataColumn
        
        Private columnTAT As Global.System.Data.DataColumn
        
        Private columnSH_SH As Global.System.Data.DataColumn
        
        Private columnPERNATCOD As Global.System.Data.DataColumn
        
        Private columnJOB_COD As Global.System.Data.DataColumn
        
        Private columnHKODE As Global.System.Data.DataColumn
        
        Private columnHMABL As Global.System.Data.DataColumn
        
        Private columnHMAH As Global.System.Data.DataColumn
        
        Private columnHMABL12 As Global.System.Data.DataColumn
        
        Private columnHMABL11 As Global.System.Data.DataColumn
        
        Private columnHMABL10 As Global.System.Data.DataColumn
        
        Private columnHMABL9 As Global.System.Data.DataColumn
        
        Private columnHMABL8 As Global.System.Data.DataColumn
        
        Private columnHMABL7 As Global.System.Data.DataColumn
        
        Private columnHMABL6 As Global.System.Data.DataColumn
        
        Private columnHMABL5 As Global.System.Data.DataColumn
        
        Private columnHMABL4 As Global.System.Data.DataColumn
        
        Private columnHMABL3 As Global.System.Data.DataColumn
        
        Private columnHMABL2 As Global.System.Data.DataColumn
        
        Private columnHMABL1 As Global.System.Data.DataColumn
        
        Private columnHNOE_ES As Global.System.Data.DataColumn
        
        Private columnHSAL As Global.System.Data.DataColumn
        
        Private columnEMABL As Global.System.Data.DataColumn
        
        Private columnDMABL As Global.System.Data.DataColumn
        
        Private columnTMABL As Global.System.Data.DataColumn
        
        Private columnJMABL As Global.System.Data.DataColumn
        
        Private columnTAHOL As Global.System.Data.DataColumn
        
        Private columnbimeh_code As Global.System.Data.DataColumn
        
        Private columnaccount_code As Global.System.Data.DataColumn
        
        Private columnPAYEH As Global.System.Data.DataColumn
        
        Private columnTABAGHEH As Global.System.Data.DataColumn
        
        Private columnGORUH As Global.System.Data.DataColumn
        
        Private columnCOD_JENS As Global.System.Data.DataColumn
        
        Private columnIsInlist As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PersonalInfo"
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
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMILYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAMILY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_JENSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_JENS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_SODURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_SODUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_PEDARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_PEDAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOE_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOE_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROZ_KAR_KAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROZ_KAR_KA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SH_SHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSH_SH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERNATCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERNATCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOB_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HKODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMAHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMAH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMABL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMABL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HNOE_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHNOE_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMABLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMABL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMABLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMABL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMABLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMABL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JMABLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMABL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAHOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAHOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bimeh_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbimeh_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property account_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccount_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYEHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYEH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TABAGHEHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTABAGHEH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GORUHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGORUH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_JENSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_JENS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsInlistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInlist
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PersonalInfoRow
            Get
                Return CType(Me.Rows(index),PersonalInfoRow)
            End Get
        End Property
        
        Public Event PersonalInfoRowChanging As PersonalInfoRowChangeEventHandler
        
        Public Event PersonalInfoRowChanged As PersonalInfoRowChangeEventHandler
        
        Public Event PersonalInfoRowDeleting As PersonalInfoRowChangeEventHandler
        
        Public Event PersonalInfoRowDeleted As PersonalInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPersonalInfoRow(ByVal row As PersonalInfoRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
