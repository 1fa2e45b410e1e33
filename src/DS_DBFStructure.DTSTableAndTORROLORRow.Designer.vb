Option Strict Off
Option Explicit On

Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Public Event DTSRowChanging As DTSRowChangeEventHandler
        
        Public Event DTSRowChanged As DTSRowChangeEventHandler
        
        Public Event DTSRowDeleting As DTSRowChangeEventHandler
        
        Public Event DTSRowDeleted As DTSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDTSRow(ByVal row As DTSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDTSRow(ByVal CODE As String, ByVal NAME As String) As DTSRow
            Dim rowDTSRow As DTSRow = CType(Me.NewRow,DTSRow)
            Dim columnValuesArray() As Object = New Object() {CODE, NAME}
            rowDTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTSRow)
            Return rowDTSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTSDataTable = CType(MyBase.Clone,DTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnNAME = MyBase.Columns("NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnCODE.MaxLength = 3
            Me.columnNAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDTSRow() As DTSRow
            Return CType(Me.NewRow,DTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DTSRowChangedEvent) Is Nothing) Then
                RaiseEvent DTSRowChanged(Me, New DTSRowChangeEvent(CType(e.Row,DTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DTSRowChangingEvent) Is Nothing) Then
                RaiseEvent DTSRowChanging(Me, New DTSRowChangeEvent(CType(e.Row,DTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DTSRowDeletedEvent) Is Nothing) Then
                RaiseEvent DTSRowDeleted(Me, New DTSRowChangeEvent(CType(e.Row,DTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DTSRowDeletingEvent) Is Nothing) Then
                RaiseEvent DTSRowDeleting(Me, New DTSRowChangeEvent(CType(e.Row,DTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDTSRow(ByVal row As DTSRow)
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
            attribute2.FixedValue = "DTSDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TORROLORRow
        Inherits Global.System.Data.DataRow
        
        Private tableTORROLOR As TORROLORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTORROLOR = CType(Me.Table,TORROLORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ID' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_YY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_YYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_YY' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_YYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MM' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_LISTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_LISTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_LISTNO' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_LISTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ID1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_ID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ID1' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_FNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_LNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_LNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_LNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_LNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_DNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_DNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_DNAME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_DNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDNO' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDPLC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDPLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDPLC' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDPLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_IDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_IDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_IDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_IDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_SEX' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_NAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_NATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_NAT' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_NATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_OCP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_OCPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_OCP' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_OCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_SDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_SDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_SDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_SDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_EDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_EDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_EDATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_EDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_DD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_DDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_DD' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_ROOZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_ROOZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_ROOZ' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_ROOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MAZ' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MAH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MAHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MAH' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_MASH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_MASHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_MASH' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_MASHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_TOTL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_TOTLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_TOTL' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_TOTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BIME' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_JOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_JOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_JOB' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_JOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PER_NATCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.PER_NATCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PER_NATCOD' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.PER_NATCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_PRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_PRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_PRATE' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_PRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSW_BistDarsat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTORROLOR.DSW_BistDarsatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSW_BistDarsat' in table 'TORROLOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTORROLOR.DSW_BistDarsatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
