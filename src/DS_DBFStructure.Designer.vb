Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(true), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_DBFStructure"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet

    Private tableTORROLOR As TORROLORDataTable

    Private tablePerBimehInfo As PerBimehInfoDataTable

    Private tableDSKKAR As DSKKARDataTable

    Private tableKar_Spec As Kar_SpecDataTable

    Private tablePrintTitleParameters As PrintTitleParametersDataTable

    Private tableDBF_Structure As DBF_StructureDataTable

    Private tableDBF_Header As DBF_HeaderDataTable

    Private tableDTS As DTSDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TORROLOR")) Is Nothing) Then
                MyBase.Tables.Add(New TORROLORDataTable(ds.Tables("TORROLOR")))
            End If
            If (Not (ds.Tables("PerBimehInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PerBimehInfoDataTable(ds.Tables("PerBimehInfo")))
            End If
            If (Not (ds.Tables("DSKKAR")) Is Nothing) Then
                MyBase.Tables.Add(New DSKKARDataTable(ds.Tables("DSKKAR")))
            End If
            If (Not (ds.Tables("Kar_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New Kar_SpecDataTable(ds.Tables("Kar_Spec")))
            End If
            If (Not (ds.Tables("PrintTitleParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PrintTitleParametersDataTable(ds.Tables("PrintTitleParameters")))
            End If
            If (Not (ds.Tables("DBF_Structure")) Is Nothing) Then
                MyBase.Tables.Add(New DBF_StructureDataTable(ds.Tables("DBF_Structure")))
            End If
            If (Not (ds.Tables("DBF_Header")) Is Nothing) Then
                MyBase.Tables.Add(New DBF_HeaderDataTable(ds.Tables("DBF_Header")))
            End If
            If (Not (ds.Tables("DTS")) Is Nothing) Then
                MyBase.Tables.Add(New DTSDataTable(ds.Tables("DTS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TORROLOR() As TORROLORDataTable
        Get
            Return Me.tableTORROLOR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PerBimehInfo() As PerBimehInfoDataTable
        Get
            Return Me.tablePerBimehInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DSKKAR() As DSKKARDataTable
        Get
            Return Me.tableDSKKAR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Kar_Spec() As Kar_SpecDataTable
        Get
            Return Me.tableKar_Spec
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PrintTitleParameters() As PrintTitleParametersDataTable
        Get
            Return Me.tablePrintTitleParameters
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DBF_Structure() As DBF_StructureDataTable
        Get
            Return Me.tableDBF_Structure
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DBF_Header() As DBF_HeaderDataTable
        Get
            Return Me.tableDBF_Header
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DTS() As DTSDataTable
        Get
            Return Me.tableDTS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_DBFStructure = CType(MyBase.Clone(), DS_DBFStructure)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TORROLOR")) Is Nothing) Then
                MyBase.Tables.Add(New TORROLORDataTable(ds.Tables("TORROLOR")))
            End If
            If (Not (ds.Tables("PerBimehInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PerBimehInfoDataTable(ds.Tables("PerBimehInfo")))
            End If
            If (Not (ds.Tables("DSKKAR")) Is Nothing) Then
                MyBase.Tables.Add(New DSKKARDataTable(ds.Tables("DSKKAR")))
            End If
            If (Not (ds.Tables("Kar_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New Kar_SpecDataTable(ds.Tables("Kar_Spec")))
            End If
            If (Not (ds.Tables("PrintTitleParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PrintTitleParametersDataTable(ds.Tables("PrintTitleParameters")))
            End If
            If (Not (ds.Tables("DBF_Structure")) Is Nothing) Then
                MyBase.Tables.Add(New DBF_StructureDataTable(ds.Tables("DBF_Structure")))
            End If
            If (Not (ds.Tables("DBF_Header")) Is Nothing) Then
                MyBase.Tables.Add(New DBF_HeaderDataTable(ds.Tables("DBF_Header")))
            End If
            If (Not (ds.Tables("DTS")) Is Nothing) Then
                MyBase.Tables.Add(New DTSDataTable(ds.Tables("DTS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTORROLOR = CType(MyBase.Tables("TORROLOR"), TORROLORDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTORROLOR) Is Nothing) Then
                Me.tableTORROLOR.InitVars()
            End If
        End If
        Me.tablePerBimehInfo = CType(MyBase.Tables("PerBimehInfo"), PerBimehInfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePerBimehInfo) Is Nothing) Then
                Me.tablePerBimehInfo.InitVars()
            End If
        End If
        Me.tableDSKKAR = CType(MyBase.Tables("DSKKAR"), DSKKARDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDSKKAR) Is Nothing) Then
                Me.tableDSKKAR.InitVars()
            End If
        End If
        Me.tableKar_Spec = CType(MyBase.Tables("Kar_Spec"), Kar_SpecDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKar_Spec) Is Nothing) Then
                Me.tableKar_Spec.InitVars()
            End If
        End If
        Me.tablePrintTitleParameters = CType(MyBase.Tables("PrintTitleParameters"), PrintTitleParametersDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePrintTitleParameters) Is Nothing) Then
                Me.tablePrintTitleParameters.InitVars()
            End If
        End If
        Me.tableDBF_Structure = CType(MyBase.Tables("DBF_Structure"), DBF_StructureDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDBF_Structure) Is Nothing) Then
                Me.tableDBF_Structure.InitVars()
            End If
        End If
        Me.tableDBF_Header = CType(MyBase.Tables("DBF_Header"), DBF_HeaderDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDBF_Header) Is Nothing) Then
                Me.tableDBF_Header.InitVars()
            End If
        End If
        Me.tableDTS = CType(MyBase.Tables("DTS"), DTSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDTS) Is Nothing) Then
                Me.tableDTS.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DS_DBFStructure"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_DBFStructure.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTORROLOR = New TORROLORDataTable()
        MyBase.Tables.Add(Me.tableTORROLOR)
        Me.tablePerBimehInfo = New PerBimehInfoDataTable()
        MyBase.Tables.Add(Me.tablePerBimehInfo)
        Me.tableDSKKAR = New DSKKARDataTable()
        MyBase.Tables.Add(Me.tableDSKKAR)
        Me.tableKar_Spec = New Kar_SpecDataTable()
        MyBase.Tables.Add(Me.tableKar_Spec)
        Me.tablePrintTitleParameters = New PrintTitleParametersDataTable()
        MyBase.Tables.Add(Me.tablePrintTitleParameters)
        Me.tableDBF_Structure = New DBF_StructureDataTable()
        MyBase.Tables.Add(Me.tableDBF_Structure)
        Me.tableDBF_Header = New DBF_HeaderDataTable()
        MyBase.Tables.Add(Me.tableDBF_Header)
        Me.tableDTS = New DTSDataTable()
        MyBase.Tables.Add(Me.tableDTS)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTORROLOR() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePerBimehInfo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDSKKAR() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeKar_Spec() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePrintTitleParameters() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDBF_Structure() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDBF_Header() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDTS() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_DBFStructure = New DS_DBFStructure()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TORROLORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnDSW_ID As Global.System.Data.DataColumn

        Private columnDSW_YY As Global.System.Data.DataColumn

        Private columnDSW_MM As Global.System.Data.DataColumn

        Private columnDSW_LISTNO As Global.System.Data.DataColumn

        Private columnDSW_ID1 As Global.System.Data.DataColumn

        Private columnDSW_FNAME As Global.System.Data.DataColumn

        Private columnDSW_LNAME As Global.System.Data.DataColumn

        Private columnDSW_DNAME As Global.System.Data.DataColumn

        Private columnDSW_IDNO As Global.System.Data.DataColumn

        Private columnDSW_IDPLC As Global.System.Data.DataColumn

        Private columnDSW_IDATE As Global.System.Data.DataColumn

        Private columnDSW_BDATE As Global.System.Data.DataColumn

        Private columnDSW_SEX As Global.System.Data.DataColumn

        Private columnDSW_NAT As Global.System.Data.DataColumn

        Private columnDSW_OCP As Global.System.Data.DataColumn

        Private columnDSW_SDATE As Global.System.Data.DataColumn

        Private columnDSW_EDATE As Global.System.Data.DataColumn

        Private columnDSW_DD As Global.System.Data.DataColumn

        Private columnDSW_ROOZ As Global.System.Data.DataColumn

        Private columnDSW_MAZ As Global.System.Data.DataColumn

        Private columnDSW_MAH As Global.System.Data.DataColumn

        Private columnDSW_MASH As Global.System.Data.DataColumn

        Private columnDSW_TOTL As Global.System.Data.DataColumn

        Private columnDSW_BIME As Global.System.Data.DataColumn

        Private columnDSW_JOB As Global.System.Data.DataColumn

        Private columnPER_NATCOD As Global.System.Data.DataColumn

        Private columnDSW_PRATE As Global.System.Data.DataColumn

        Private columnDSW_BistDarsat As Global.System.Data.DataColumn

        Private columnDsW_SeDarsad As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TORROLOR"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_YYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_YY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_LISTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_LISTNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ID1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_FNAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_LNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_LNAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_DNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_DNAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_IDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_IDPLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDPLC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_IDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_BDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BDATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_SEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_SEX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_NATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_NAT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_OCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_OCP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_SDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_SDATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_EDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_EDATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_DDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_DD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_ROOZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ROOZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_MAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MAZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_MAHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MAH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_MASHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MASH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_TOTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_TOTL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_BIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BIME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_JOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_JOB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PER_NATCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_NATCOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_PRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_PRATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSW_BistDarsatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BistDarsat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DsW_SeDarsadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsW_SeDarsad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TORROLORRow
            Get
                Return CType(Me.Rows(index), TORROLORRow)
            End Get
        End Property

        Public Event TORROLORRowChanging As TORROLORRowChangeEventHandler

        Public Event TORROLORRowChanged As TORROLORRowChangeEventHandler

        Public Event TORROLORRowDeleting As TORROLORRowChangeEventHandler

        Public Event TORROLORRowDeleted As TORROLORRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTORROLORRow(ByVal row As TORROLORRow)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
