Option Strict Off
Option Explicit On

Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerBimehInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shomare_hesabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShomare_hesab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_bank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property name_shobehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_shobeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property code_shobehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_shobeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prdakhtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprdakhti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosouratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosourat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MazayaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMazaya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosorat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosorat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kosorat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkosorat2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerBimehInfoRow
            Get
                Return CType(Me.Rows(index),PerBimehInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPerBimehInfoRow(ByVal row As PerBimehInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPerBimehInfoRow( _
                    ByVal Code_sazman As String,  _
                    ByVal code_meli As String,  _
                    ByVal code_per As String,  _
                    ByVal Sale_tavalod As String,  _
                    ByVal sanavat As Integer,  _
                    ByVal Fname As String,  _
                    ByVal Lname As String,  _
                    ByVal jens As String,  _
                    ByVal tahol As Integer,  _
                    ByVal tedad_olad As Integer,  _
                    ByVal noe_es As String,  _
                    ByVal madrak As String,  _
                    ByVal Sandogh_baz As String,  _
                    ByVal bimeh As String,  _
                    ByVal Field15 As Double,  _
                    ByVal Field16 As Double,  _
                    ByVal Field17 As Double,  _
                    ByVal Field18 As Double,  _
                    ByVal Field19 As Double,  _
                    ByVal Field20 As Double,  _
                    ByVal Field21 As Double,  _
                    ByVal Field22 As Double,  _
                    ByVal Field23 As Double,  _
                    ByVal Field24 As Double,  _
                    ByVal Field25 As Double,  _
                    ByVal Field26 As Double,  _
                    ByVal Field27 As Double,  _
                    ByVal Field28 As Double,  _
                    ByVal Field29 As Double,  _
                    ByVal Field30 As Double,  _
                    ByVal Field31 As Double,  _
                    ByVal Field32 As Double,  _
                    ByVal Field33 As Double,  _
                    ByVal Field34 As Double,  _
                    ByVal Field35 As Double,  _
                    ByVal Field36 As Double,  _
                    ByVal Field37 As Double,  _
                    ByVal Field38 As Double,  _
                    ByVal Field39 As Double,  _
                    ByVal Field40 As Double,  _
                    ByVal Field41 As Double,  _
                    ByVal Field42 As Double,  _
                    ByVal Field43 As Double,  _
                    ByVal Field44 As Double,  _
                    ByVal Field45 As Integer,  _
                    ByVal Field46 As Double,  _
                    ByVal Field47 As Double,  _
                    ByVal Field48 As Double,  _
                    ByVal Field49 As Double,  _
                    ByVal Field50 As Double,  _
                    ByVal Field51 As Double,  _
                    ByVal Field52 As Double,  _
                    ByVal Field53 As Double,  _
                    ByVal Field54 As Double,  _
                    ByVal Field55 As Double,  _
                    ByVal Field56 As Double,  _
                    ByVal Shomare_hesab As String,  _
                    ByVal name_bank As String,  _
                    ByVal name_shobeh As String,  _
                    ByVal code_shobeh As String,  _
                    ByVal prdakhti As Double,  _
                    ByVal kosourat As Double,  _
                    ByVal Mazaya As Double,  _
                    ByVal kosorat1 As Double,  _
                    ByVal kosorat2 As Double) As PerBimehInfoRow
            Dim rowPerBimehInfoRow As PerBimehInfoRow = CType(Me.NewRow,PerBimehInfoRow)
            Dim columnValuesArray() As Object = New Object() {Code_sazman, code_meli, code_per, Sale_tavalod, sanavat, Fname, Lname, jens, tahol, tedad_olad, noe_es, madrak, Sandogh_baz, bimeh, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38, Field39, Field40, Field41, Field42, Field43, Field44, Field45, Field46, Field47, Field48, Field49, Field50, Field51, Field52, Field53, Field54, Field55, Field56, Shomare_hesab, name_bank, name_shobeh, code_shobeh, prdakhti, kosourat, Mazaya, kosorat1, kosorat2}
            rowPerBimehInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerBimehInfoRow)
            Return rowPerBimehInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerBimehInfoDataTable = CType(MyBase.Clone,PerBimehInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerBimehInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode_sazman = MyBase.Columns("Code_sazman")
            Me.columncode_meli = MyBase.Columns("code_meli")
            Me.columncode_per = MyBase.Columns("code_per")
            Me.columnSale_tavalod = MyBase.Columns("Sale_tavalod")
            Me.columnsanavat = MyBase.Columns("sanavat")
            Me.columnFname = MyBase.Columns("Fname")
            Me.columnLname = MyBase.Columns("Lname")
            Me.columnjens = MyBase.Columns("jens")
            Me.columntahol = MyBase.Columns("tahol")
            Me.columntedad_olad = MyBase.Columns("tedad_olad")
            Me.columnnoe_es = MyBase.Columns("noe_es")
            Me.columnmadrak = MyBase.Columns("madrak")
            Me.columnSandogh_baz = MyBase.Columns("Sandogh_baz")
            Me.columnbimeh = MyBase.Columns("bimeh")
            Me.columnField15 = MyBase.Columns("Field15")
            Me.columnField16 = MyBase.Columns("Field16")
            Me.columnField17 = MyBase.Columns("Field17")
            Me.columnField18 = MyBase.Columns("Field18")
            Me.columnField19 = MyBase.Columns("Field19")
            Me.columnField20 = MyBase.Columns("Field20")
            Me.columnField21 = MyBase.Columns("Field21")
            Me.columnField22 = MyBase.Columns("Field22")
            Me.columnField23 = MyBase.Columns("Field23")
            Me.columnField24 = MyBase.Columns("Field24")
            Me.columnField25 = MyBase.Columns("Field25")
            Me.columnField26 = MyBase.Columns("Field26")
            Me.columnField27 = MyBase.Columns("Field27")
            Me.columnField28 = MyBase.Columns("Field28")
            Me.columnField29 = MyBase.Columns("Field29")
            Me.columnField30 = MyBase.Columns("Field30")
            Me.columnField31 = MyBase.Columns("Field31")
            Me.columnField32 = MyBase.Columns("Field32")
            Me.columnField33 = MyBase.Columns("Field33")
            Me.columnField34 = MyBase.Columns("Field34")
            Me.columnField35 = MyBase.Columns("Field35")
            Me.columnField36 = MyBase.Columns("Field36")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
            Me.columnField39 = MyBase.Columns("Field39")
            Me.columnField40 = MyBase.Columns("Field40")
            Me.columnField41 = MyBase.Columns("Field41")
            Me.columnField42 = MyBase.Columns("Field42")
            Me.columnField43 = MyBase.Columns("Field43")
            Me.columnField44 = MyBase.Columns("Field44")
            Me.columnField45 = MyBase.Columns("Field45")
            Me.columnField46 = MyBase.Columns("Field46")
            Me.columnField47 = MyBase.Columns("Field47")
            Me.columnField48 = MyBase.Columns("Field48")
            Me.columnField49 = MyBase.Columns("Field49")
            Me.columnField50 = MyBase.Columns("Field50")
            Me.columnField51 = MyBase.Columns("Field51")
            Me.columnField52 = MyBase.Columns("Field52")
            Me.columnField53 = MyBase.Columns("Field53")
            Me.columnField54 = MyBase.Columns("Field54")
            Me.columnField55 = MyBase.Columns("Field55")
            Me.columnField56 = MyBase.Columns("Field56")
            Me.columnShomare_hesab = MyBase.Columns("Shomare_hesab")
            Me.columnname_bank = MyBase.Columns("name_bank")
            Me.columnname_shobeh = MyBase.Columns("name_shobeh")
            Me.columncode_shobeh = MyBase.Columns("code_shobeh")
            Me.columnprdakhti = MyBase.Columns("prdakhti")
            Me.columnkosourat = MyBase.Columns("kosourat")
            Me.columnMazaya = MyBase.Columns("Mazaya")
            Me.columnkosorat1 = MyBase.Columns("kosorat1")
            Me.columnkosorat2 = MyBase.Columns("kosorat2")
        End Sub
        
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
            Me.columnCode_sazman.MaxLength = 50
            Me.columncode_meli.MaxLength = 255
            Me.columncode_per.MaxLength = 50
            Me.columnSale_tavalod.MaxLength = 50
            Me.columnFname.MaxLength = 255
            Me.columnLname.MaxLength = 255
            Me.columnjens.MaxLength = 255
            Me.columnnoe_es.MaxLength = 255
            Me.columnmadrak.MaxLength = 50
            Me.columnSandogh_baz.MaxLength = 255
            Me.columnbimeh.MaxLength = 255
            Me.columnShomare_hesab.MaxLength = 50
            Me.columnname_bank.MaxLength = 255
            Me.columnname_shobeh.MaxLength = 255
            Me.columncode_shobeh.MaxLength = 255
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
            Dim ds As DS_DBFStructure = New DS_DBFStructure()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        Public Event DSKKARRowChanging As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowChanged As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowDeleting As DSKKARRowChangeEventHandler
        
        Public Event DSKKARRowDeleted As DSKKARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSKKAR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
