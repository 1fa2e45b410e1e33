Option Strict Off
Option Explicit On

Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPersonalInfoRow(ByVal CODE As String, ByVal FAMILY As String, ByVal K_JENS As String, ByVal M_SODUR As String, ByVal NAME As String, ByVal N_PEDAR As String, ByVal NOE_ES As String, ByVal POST As String, ByVal ROZ_KAR_KA As Double, ByVal TAT As String, ByVal SH_SH As String, ByVal PERNATCOD As String, ByVal JOB_COD As String, ByVal HKODE As String, ByVal HMABL As Decimal, ByVal HMAH As String, ByVal HMABL12 As Decimal, ByVal HMABL11 As Decimal, ByVal HMABL10 As Decimal, ByVal HMABL9 As Decimal, ByVal HMABL8 As Decimal, ByVal HMABL7 As Decimal, ByVal HMABL6 As Decimal, ByVal HMABL5 As Decimal, ByVal HMABL4 As Decimal, ByVal HMABL3 As Decimal, ByVal HMABL2 As Decimal, ByVal HMABL1 As Decimal, ByVal HNOE_ES As String, ByVal HSAL As String, ByVal EMABL As Decimal, ByVal DMABL As Decimal, ByVal TMABL As Decimal, ByVal JMABL As Decimal, ByVal TAHOL As String, ByVal bimeh_code As String, ByVal account_code As String, ByVal PAYEH As Double, ByVal TABAGHEH As Double, ByVal GORUH As Double, ByVal COD_JENS As String, ByVal IsInlist As Boolean) As PersonalInfoRow
            Dim rowPersonalInfoRow As PersonalInfoRow = CType(Me.NewRow,PersonalInfoRow)
            Dim columnValuesArray() As Object = New Object() {CODE, FAMILY, K_JENS, M_SODUR, NAME, N_PEDAR, NOE_ES, POST, ROZ_KAR_KA, TAT, SH_SH, PERNATCOD, JOB_COD, HKODE, HMABL, HMAH, HMABL12, HMABL11, HMABL10, HMABL9, HMABL8, HMABL7, HMABL6, HMABL5, HMABL4, HMABL3, HMABL2, HMABL1, HNOE_ES, HSAL, EMABL, DMABL, TMABL, JMABL, TAHOL, bimeh_code, account_code, PAYEH, TABAGHEH, GORUH, COD_JENS, IsInlist}
            rowPersonalInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPersonalInfoRow)
            Return rowPersonalInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PersonalInfoDataTable = CType(MyBase.Clone,PersonalInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PersonalInfoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnFAMILY = MyBase.Columns("FAMILY")
            Me.columnK_JENS = MyBase.Columns("K_JENS")
            Me.columnM_SODUR = MyBase.Columns("M_SODUR")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnN_PEDAR = MyBase.Columns("N_PEDAR")
            Me.columnNOE_ES = MyBase.Columns("NOE_ES")
            Me.columnPOST = MyBase.Columns("POST")
            Me.columnROZ_KAR_KA = MyBase.Columns("ROZ_KAR_KA")
            Me.columnTAT = MyBase.Columns("TAT")
            Me.columnSH_SH = MyBase.Columns("SH_SH")
            Me.columnPERNATCOD = MyBase.Columns("PERNATCOD")
            Me.columnJOB_COD = MyBase.Columns("JOB_COD")
            Me.columnHKODE = MyBase.Columns("HKODE")
            Me.columnHMABL = MyBase.Columns("HMABL")
            Me.columnHMAH = MyBase.Columns("HMAH")
            Me.columnHMABL12 = MyBase.Columns("HMABL12")
            Me.columnHMABL11 = MyBase.Columns("HMABL11")
            Me.columnHMABL10 = MyBase.Columns("HMABL10")
            Me.columnHMABL9 = MyBase.Columns("HMABL9")
            Me.columnHMABL8 = MyBase.Columns("HMABL8")
            Me.columnHMABL7 = MyBase.Columns("HMABL7")
            Me.columnHMABL6 = MyBase.Columns("HMABL6")
            Me.columnHMABL5 = MyBase.Columns("HMABL5")
            Me.columnHMABL4 = MyBase.Columns("HMABL4")
            Me.columnHMABL3 = MyBase.Columns("HMABL3")
            Me.columnHMABL2 = MyBase.Columns("HMABL2")
            Me.columnHMABL1 = MyBase.Columns("HMABL1")
            Me.columnHNOE_ES = MyBase.Columns("HNOE_ES")
            Me.columnHSAL = MyBase.Columns("HSAL")
            Me.columnEMABL = MyBase.Columns("EMABL")
            Me.columnDMABL = MyBase.Columns("DMABL")
            Me.columnTMABL = MyBase.Columns("TMABL")
            Me.columnJMABL = MyBase.Columns("JMABL")
            Me.columnTAHOL = MyBase.Columns("TAHOL")
            Me.columnbimeh_code = MyBase.Columns("bimeh_code")
            Me.columnaccount_code = MyBase.Columns("account_code")
            Me.columnPAYEH = MyBase.Columns("PAYEH")
            Me.columnTABAGHEH = MyBase.Columns("TABAGHEH")
            Me.columnGORUH = MyBase.Columns("GORUH")
            Me.columnCOD_JENS = MyBase.Columns("COD_JENS")
            Me.columnIsInlist = MyBase.Columns("IsInlist")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnFAMILY = New Global.System.Data.DataColumn("FAMILY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMILY)
            Me.columnK_JENS = New Global.System.Data.DataColumn("K_JENS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_JENS)
            Me.columnM_SODUR = New Global.System.Data.DataColumn("M_SODUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_SODUR)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnN_PEDAR = New Global.System.Data.DataColumn("N_PEDAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_PEDAR)
            Me.columnNOE_ES = New Global.System.Data.DataColumn("NOE_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOE_ES)
            Me.columnPOST = New Global.System.Data.DataColumn("POST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOST)
            Me.columnROZ_KAR_KA = New Global.System.Data.DataColumn("ROZ_KAR_KA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROZ_KAR_KA)
            Me.columnTAT = New Global.System.Data.DataColumn("TAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAT)
            Me.columnSH_SH = New Global.System.Data.DataColumn("SH_SH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSH_SH)
            Me.columnPERNATCOD = New Global.System.Data.DataColumn("PERNATCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERNATCOD)
            Me.columnJOB_COD = New Global.System.Data.DataColumn("JOB_COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_COD)
            Me.columnHKODE = New Global.System.Data.DataColumn("HKODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKODE)
            Me.columnHMABL = New Global.System.Data.DataColumn("HMABL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL)
            Me.columnHMAH = New Global.System.Data.DataColumn("HMAH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMAH)
            Me.columnHMABL12 = New Global.System.Data.DataColumn("HMABL12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL12)
            Me.columnHMABL11 = New Global.System.Data.DataColumn("HMABL11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL11)
            Me.columnHMABL10 = New Global.System.Data.DataColumn("HMABL10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL10)
            Me.columnHMABL9 = New Global.System.Data.DataColumn("HMABL9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL9)
            Me.columnHMABL8 = New Global.System.Data.DataColumn("HMABL8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL8)
            Me.columnHMABL7 = New Global.System.Data.DataColumn("HMABL7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL7)
            Me.columnHMABL6 = New Global.System.Data.DataColumn("HMABL6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL6)
            Me.columnHMABL5 = New Global.System.Data.DataColumn("HMABL5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL5)
            Me.columnHMABL4 = New Global.System.Data.DataColumn("HMABL4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL4)
            Me.columnHMABL3 = New Global.System.Data.DataColumn("HMABL3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL3)
            Me.columnHMABL2 = New Global.System.Data.DataColumn("HMABL2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL2)
            Me.columnHMABL1 = New Global.System.Data.DataColumn("HMABL1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMABL1)
            Me.columnHNOE_ES = New Global.System.Data.DataColumn("HNOE_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHNOE_ES)
            Me.columnHSAL = New Global.System.Data.DataColumn("HSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSAL)
            Me.columnEMABL = New Global.System.Data.DataColumn("EMABL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMABL)
            Me.columnDMABL = New Global.System.Data.DataColumn("DMABL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMABL)
            Me.columnTMABL = New Global.System.Data.DataColumn("TMABL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMABL)
            Me.columnJMABL = New Global.System.Data.DataColumn("JMABL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJMABL)
            Me.columnTAHOL = New Global.System.Data.DataColumn("TAHOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAHOL)
            Me.columnbimeh_code = New Global.System.Data.DataColumn("bimeh_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbimeh_code)
            Me.columnaccount_code = New Global.System.Data.DataColumn("account_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccount_code)
            Me.columnPAYEH = New Global.System.Data.DataColumn("PAYEH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYEH)
            Me.columnTABAGHEH = New Global.System.Data.DataColumn("TABAGHEH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTABAGHEH)
            Me.columnGORUH = New Global.System.Data.DataColumn("GORUH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGORUH)
            Me.columnCOD_JENS = New Global.System.Data.DataColumn("COD_JENS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_JENS)
            Me.columnIsInlist = New Global.System.Data.DataColumn("IsInlist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInlist)
            Me.columnCODE.MaxLength = 10
            Me.columnFAMILY.MaxLength = 20
            Me.columnK_JENS.MaxLength = 1
            Me.columnM_SODUR.MaxLength = 15
            Me.columnNAME.MaxLength = 15
            Me.columnN_PEDAR.MaxLength = 15
            Me.columnNOE_ES.MaxLength = 2
            Me.columnPOST.MaxLength = 25
            Me.columnTAT.MaxLength = 10
            Me.columnSH_SH.MaxLength = 12
            Me.columnPERNATCOD.MaxLength = 10
            Me.columnJOB_COD.MaxLength = 6
            Me.columnHKODE.MaxLength = 3
            Me.columnHMAH.MaxLength = 2
            Me.columnHMABL12.Caption = "HMABL"
            Me.columnHMABL11.Caption = "HMABL"
            Me.columnHMABL10.Caption = "HMABL"
            Me.columnHMABL9.Caption = "HMABL"
            Me.columnHMABL8.Caption = "HMABL"
            Me.columnHMABL7.Caption = "HMABL"
            Me.columnHMABL6.Caption = "HMABL"
            Me.columnHMABL5.Caption = "HMABL"
            Me.columnHMABL4.Caption = "HMABL"
            Me.columnHMABL3.Caption = "HMABL"
            Me.columnHMABL2.Caption = "HMABL"
            Me.columnHMABL1.Caption = "HMABL"
            Me.columnHNOE_ES.MaxLength = 1
            Me.columnHSAL.MaxLength = 4
            Me.columnDMABL.Caption = "EMABL"
            Me.columnTMABL.Caption = "EMABL"
            Me.columnTAHOL.MaxLength = 1
            Me.columnbimeh_code.MaxLength = 50
            Me.columnaccount_code.MaxLength = 50
            Me.columnCOD_JENS.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPersonalInfoRow() As PersonalInfoRow
            Return CType(Me.NewRow,PersonalInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonalInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonalInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PersonalInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent PersonalInfoRowChanged(Me, New PersonalInfoRowChangeEvent(CType(e.Row,PersonalInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PersonalInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent PersonalInfoRowChanging(Me, New PersonalInfoRowChangeEvent(CType(e.Row,PersonalInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PersonalInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent PersonalInfoRowDeleted(Me, New PersonalInfoRowChangeEvent(CType(e.Row,PersonalInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PersonalInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent PersonalInfoRowDeleting(Me, New PersonalInfoRowChangeEvent(CType(e.Row,PersonalInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePersonalInfoRow(ByVal row As PersonalInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_DBFDSKAR = New DS_DBFDSKAR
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
            attribute2.FixedValue = "PersonalInfoDataTable"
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
        
        Private columnDSW_PRATE As Global.System.Data.DataColumn
        
        Private columnDSW_JOB As Global.System.Data.DataColumn
        
        Private columnPER_NATCOD As Global.System.Data.DataColumn
        
        Private columnDSW_BistDarsat As Global.System.Data.DataColumn
        
        Private columnDsW_SeDarsad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TORROLOR"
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
        Public ReadOnly Property DSW_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ID
            End Get
        End Property
        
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
        Public ReadOnly Property DSW_LISTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_LISTNO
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
        Public ReadOnly Property DSW_IDNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_IDPLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDPLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_IDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_IDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_BDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_SEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_SEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_NATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_NAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_OCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_OCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_SDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_SDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_EDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_EDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_DDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_DD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_ROOZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_ROOZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_MAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_MAHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MAH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_MASHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_MASH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_TOTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_TOTL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_BIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_PRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_PRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_JOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_JOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PER_NATCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPER_NATCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSW_BistDarsatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSW_BistDarsat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DsW_SeDarsadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDsW_SeDarsad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TORROLORRow
            Get
                Return CType(Me.Rows(index),TORROLORRow)
            End Get
        End Property
        
        Public Event TORROLORRowChanging As TORROLORRowChangeEventHandler
        
    End Class
    
End Class
