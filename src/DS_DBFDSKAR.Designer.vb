Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_DBFDSKAR"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Private tableDSKKAR As DSKKARDataTable
    
    Private tablePersonalInfo As PersonalInfoDataTable
    
    Private tableTORROLOR As TORROLORDataTable
    
    Private tableKar_Spec As Kar_SpecDataTable
    
    Private tablePrintTitleParameters As PrintTitleParametersDataTable
    
    Private tablePerBimehInfo As PerBimehInfoDataTable
    
    Private tableBMI As BMIDataTable
    
    Private tableDSKWORCHAP As DSKWORCHAPDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DSKKAR")) Is Nothing) Then
                MyBase.Tables.Add(New DSKKARDataTable(ds.Tables("DSKKAR")))
            End If
            If (Not (ds.Tables("PersonalInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalInfoDataTable(ds.Tables("PersonalInfo")))
            End If
            If (Not (ds.Tables("TORROLOR")) Is Nothing) Then
                MyBase.Tables.Add(New TORROLORDataTable(ds.Tables("TORROLOR")))
            End If
            If (Not (ds.Tables("Kar_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New Kar_SpecDataTable(ds.Tables("Kar_Spec")))
            End If
            If (Not (ds.Tables("PrintTitleParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PrintTitleParametersDataTable(ds.Tables("PrintTitleParameters")))
            End If
            If (Not (ds.Tables("PerBimehInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PerBimehInfoDataTable(ds.Tables("PerBimehInfo")))
            End If
            If (Not (ds.Tables("BMI")) Is Nothing) Then
                MyBase.Tables.Add(New BMIDataTable(ds.Tables("BMI")))
            End If
            If (Not (ds.Tables("DSKWORCHAP")) Is Nothing) Then
                MyBase.Tables.Add(New DSKWORCHAPDataTable(ds.Tables("DSKWORCHAP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSKKAR() As DSKKARDataTable
        Get
            Return Me.tableDSKKAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PersonalInfo() As PersonalInfoDataTable
        Get
            Return Me.tablePersonalInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TORROLOR() As TORROLORDataTable
        Get
            Return Me.tableTORROLOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kar_Spec() As Kar_SpecDataTable
        Get
            Return Me.tableKar_Spec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrintTitleParameters() As PrintTitleParametersDataTable
        Get
            Return Me.tablePrintTitleParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerBimehInfo() As PerBimehInfoDataTable
        Get
            Return Me.tablePerBimehInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BMI() As BMIDataTable
        Get
            Return Me.tableBMI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DSKWORCHAP() As DSKWORCHAPDataTable
        Get
            Return Me.tableDSKWORCHAP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_DBFDSKAR = CType(MyBase.Clone,DS_DBFDSKAR)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DSKKAR")) Is Nothing) Then
                MyBase.Tables.Add(New DSKKARDataTable(ds.Tables("DSKKAR")))
            End If
            If (Not (ds.Tables("PersonalInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalInfoDataTable(ds.Tables("PersonalInfo")))
            End If
            If (Not (ds.Tables("TORROLOR")) Is Nothing) Then
                MyBase.Tables.Add(New TORROLORDataTable(ds.Tables("TORROLOR")))
            End If
            If (Not (ds.Tables("Kar_Spec")) Is Nothing) Then
                MyBase.Tables.Add(New Kar_SpecDataTable(ds.Tables("Kar_Spec")))
            End If
            If (Not (ds.Tables("PrintTitleParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PrintTitleParametersDataTable(ds.Tables("PrintTitleParameters")))
            End If
            If (Not (ds.Tables("PerBimehInfo")) Is Nothing) Then
                MyBase.Tables.Add(New PerBimehInfoDataTable(ds.Tables("PerBimehInfo")))
            End If
            If (Not (ds.Tables("BMI")) Is Nothing) Then
                MyBase.Tables.Add(New BMIDataTable(ds.Tables("BMI")))
            End If
            If (Not (ds.Tables("DSKWORCHAP")) Is Nothing) Then
                MyBase.Tables.Add(New DSKWORCHAPDataTable(ds.Tables("DSKWORCHAP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDSKKAR = CType(MyBase.Tables("DSKKAR"),DSKKARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSKKAR) Is Nothing) Then
                Me.tableDSKKAR.InitVars
            End If
        End If
        Me.tablePersonalInfo = CType(MyBase.Tables("PersonalInfo"),PersonalInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalInfo) Is Nothing) Then
                Me.tablePersonalInfo.InitVars
            End If
        End If
        Me.tableTORROLOR = CType(MyBase.Tables("TORROLOR"),TORROLORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTORROLOR) Is Nothing) Then
                Me.tableTORROLOR.InitVars
            End If
        End If
        Me.tableKar_Spec = CType(MyBase.Tables("Kar_Spec"),Kar_SpecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKar_Spec) Is Nothing) Then
                Me.tableKar_Spec.InitVars
            End If
        End If
        Me.tablePrintTitleParameters = CType(MyBase.Tables("PrintTitleParameters"),PrintTitleParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrintTitleParameters) Is Nothing) Then
                Me.tablePrintTitleParameters.InitVars
            End If
        End If
        Me.tablePerBimehInfo = CType(MyBase.Tables("PerBimehInfo"),PerBimehInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerBimehInfo) Is Nothing) Then
                Me.tablePerBimehInfo.InitVars
            End If
        End If
        Me.tableBMI = CType(MyBase.Tables("BMI"),BMIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBMI) Is Nothing) Then
                Me.tableBMI.InitVars
            End If
        End If
        Me.tableDSKWORCHAP = CType(MyBase.Tables("DSKWORCHAP"),DSKWORCHAPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDSKWORCHAP) Is Nothing) Then
                Me.tableDSKWORCHAP.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_DBFDSKAR"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_DBFDSKAR.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDSKKAR = New DSKKARDataTable()
        MyBase.Tables.Add(Me.tableDSKKAR)
        Me.tablePersonalInfo = New PersonalInfoDataTable()
        MyBase.Tables.Add(Me.tablePersonalInfo)
        Me.tableTORROLOR = New TORROLORDataTable()
        MyBase.Tables.Add(Me.tableTORROLOR)
        Me.tableKar_Spec = New Kar_SpecDataTable()
        MyBase.Tables.Add(Me.tableKar_Spec)
        Me.tablePrintTitleParameters = New PrintTitleParametersDataTable()
        MyBase.Tables.Add(Me.tablePrintTitleParameters)
        Me.tablePerBimehInfo = New PerBimehInfoDataTable()
        MyBase.Tables.Add(Me.tablePerBimehInfo)
        Me.tableBMI = New BMIDataTable()
        MyBase.Tables.Add(Me.tableBMI)
        Me.tableDSKWORCHAP = New DSKWORCHAPDataTable()
        MyBase.Tables.Add(Me.tableDSKWORCHAP)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSKKAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePersonalInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTORROLOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKar_Spec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrintTitleParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePerBimehInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBMI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDSKWORCHAP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_DBFDSKAR = New DS_DBFDSKAR()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DSKKARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDSK_ID As Global.System.Data.DataColumn
        
        Private columnDSK_NAME As Global.System.Data.DataColumn
        
        Private columnDSK_FARM As Global.System.Data.DataColumn
        
        Private columnDSK_ADRS As Global.System.Data.DataColumn
        
        Private columnDSK_KIND As Global.System.Data.DataColumn
        
        Private columnDSK_YY As Global.System.Data.DataColumn
        
        Private columnDSK_MM As Global.System.Data.DataColumn
        
        Private columnDSK_LISTNO As Global.System.Data.DataColumn
        
        Private columnDSK_DISC As Global.System.Data.DataColumn
        
        Private columnDSK_NUM As Global.System.Data.DataColumn
        
        Private columnDSK_TDD As Global.System.Data.DataColumn
        
        Private columnDSK_TROOZ As Global.System.Data.DataColumn
        
        Private columnDSK_TMAH As Global.System.Data.DataColumn
        
        Private columnDSK_TMAZ As Global.System.Data.DataColumn
        
        Private columnDSK_TMASH As Global.System.Data.DataColumn
        
        Private columnDSK_TTOTL As Global.System.Data.DataColumn
        
        Private columnDSK_TBIME As Global.System.Data.DataColumn
        
        Private columnDSK_TKOSO As Global.System.Data.DataColumn
        
        Private columnDSK_BIC As Global.System.Data.DataColumn
        
        Private columnDSK_RATE As Global.System.Data.DataColumn
        
        Private columnDSK_PRATE As Global.System.Data.DataColumn
        
        Private columnDSK_BIMH As Global.System.Data.DataColumn
        
        Private columnMON_PYM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSKKAR"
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
        
        Public Event DSKKARRowChanging As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowChanged As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowDeleting As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowDeleted As DSKKARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDSKKARRow(ByVal row As DSKKARRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
