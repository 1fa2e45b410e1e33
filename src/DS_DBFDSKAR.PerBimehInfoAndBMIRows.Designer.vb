Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerBimehInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kosorat1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.kosorat1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kosorat1' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.kosorat1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kosorat2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.kosorat2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kosorat2' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.kosorat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_sazmanNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Code_sazmanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_sazmanNull()
            Me(Me.tablePerBimehInfo.Code_sazmanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_meliNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.code_meliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_meliNull()
            Me(Me.tablePerBimehInfo.code_meliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_perNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.code_perColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_perNull()
            Me(Me.tablePerBimehInfo.code_perColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSale_tavalodNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Sale_tavalodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSale_tavalodNull()
            Me(Me.tablePerBimehInfo.Sale_tavalodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssanavatNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.sanavatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsanavatNull()
            Me(Me.tablePerBimehInfo.sanavatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFnameNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.FnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFnameNull()
            Me(Me.tablePerBimehInfo.FnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLnameNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.LnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLnameNull()
            Me(Me.tablePerBimehInfo.LnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjensNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.jensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjensNull()
            Me(Me.tablePerBimehInfo.jensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaholNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.taholColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaholNull()
            Me(Me.tablePerBimehInfo.taholColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istedad_oladNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.tedad_oladColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settedad_oladNull()
            Me(Me.tablePerBimehInfo.tedad_oladColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnoe_esNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.noe_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnoe_esNull()
            Me(Me.tablePerBimehInfo.noe_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmadrakNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.madrakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmadrakNull()
            Me(Me.tablePerBimehInfo.madrakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSandogh_bazNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Sandogh_bazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSandogh_bazNull()
            Me(Me.tablePerBimehInfo.Sandogh_bazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbimehNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.bimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbimehNull()
            Me(Me.tablePerBimehInfo.bimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField15Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField15Null()
            Me(Me.tablePerBimehInfo.Field15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField16Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField16Null()
            Me(Me.tablePerBimehInfo.Field16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField17Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField17Null()
            Me(Me.tablePerBimehInfo.Field17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField18Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField18Null()
            Me(Me.tablePerBimehInfo.Field18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField19Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField19Null()
            Me(Me.tablePerBimehInfo.Field19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField20Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField20Null()
            Me(Me.tablePerBimehInfo.Field20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField21Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField21Null()
            Me(Me.tablePerBimehInfo.Field21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField22Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField22Null()
            Me(Me.tablePerBimehInfo.Field22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField23Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField23Null()
            Me(Me.tablePerBimehInfo.Field23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField24Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField24Null()
            Me(Me.tablePerBimehInfo.Field24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField25Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField25Null()
            Me(Me.tablePerBimehInfo.Field25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField26Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField26Null()
            Me(Me.tablePerBimehInfo.Field26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField27Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField27Null()
            Me(Me.tablePerBimehInfo.Field27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField28Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField28Null()
            Me(Me.tablePerBimehInfo.Field28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField29Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField29Null()
            Me(Me.tablePerBimehInfo.Field29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField30Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField30Null()
            Me(Me.tablePerBimehInfo.Field30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField31Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField31Null()
            Me(Me.tablePerBimehInfo.Field31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField32Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField32Null()
            Me(Me.tablePerBimehInfo.Field32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField33Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField33Null()
            Me(Me.tablePerBimehInfo.Field33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField34Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField34Null()
            Me(Me.tablePerBimehInfo.Field34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField35Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField35Null()
            Me(Me.tablePerBimehInfo.Field35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField36Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField36Null()
            Me(Me.tablePerBimehInfo.Field36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField37Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField37Null()
            Me(Me.tablePerBimehInfo.Field37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField38Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField38Null()
            Me(Me.tablePerBimehInfo.Field38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField39Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField39Null()
            Me(Me.tablePerBimehInfo.Field39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField40Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField40Null()
            Me(Me.tablePerBimehInfo.Field40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField41Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField41Null()
            Me(Me.tablePerBimehInfo.Field41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField42Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField42Null()
            Me(Me.tablePerBimehInfo.Field42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField43Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField43Null()
            Me(Me.tablePerBimehInfo.Field43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField44Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField44Null()
            Me(Me.tablePerBimehInfo.Field44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField45Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField45Null()
            Me(Me.tablePerBimehInfo.Field45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField46Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField46Null()
            Me(Me.tablePerBimehInfo.Field46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField47Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField47Null()
            Me(Me.tablePerBimehInfo.Field47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField48Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField48Null()
            Me(Me.tablePerBimehInfo.Field48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField49Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField49Null()
            Me(Me.tablePerBimehInfo.Field49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField50Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField50Null()
            Me(Me.tablePerBimehInfo.Field50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField51Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField51Null()
            Me(Me.tablePerBimehInfo.Field51Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField52Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field52Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField52Null()
            Me(Me.tablePerBimehInfo.Field52Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField53Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field53Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField53Null()
            Me(Me.tablePerBimehInfo.Field53Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField54Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field54Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField54Null()
            Me(Me.tablePerBimehInfo.Field54Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField55Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field55Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField55Null()
            Me(Me.tablePerBimehInfo.Field55Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField56Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Field56Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField56Null()
            Me(Me.tablePerBimehInfo.Field56Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShomare_hesabNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.Shomare_hesabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShomare_hesabNull()
            Me(Me.tablePerBimehInfo.Shomare_hesabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_bankNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.name_bankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_bankNull()
            Me(Me.tablePerBimehInfo.name_bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_shobehNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.name_shobehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_shobehNull()
            Me(Me.tablePerBimehInfo.name_shobehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_shobehNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.code_shobehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_shobehNull()
            Me(Me.tablePerBimehInfo.code_shobehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprdakhtiNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.prdakhtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprdakhtiNull()
            Me(Me.tablePerBimehInfo.prdakhtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskosouratNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.kosouratColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkosouratNull()
            Me(Me.tablePerBimehInfo.kosouratColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMazayaNull() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.MazayaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMazayaNull()
            Me(Me.tablePerBimehInfo.MazayaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskosorat1Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.kosorat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkosorat1Null()
            Me(Me.tablePerBimehInfo.kosorat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskosorat2Null() As Boolean
            Return Me.IsNull(Me.tablePerBimehInfo.kosorat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkosorat2Null()
            Me(Me.tablePerBimehInfo.kosorat2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BMIRow
        Inherits Global.System.Data.DataRow
        
        Private tableBMI As BMIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBMI = CType(Me.Table,BMIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SARNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.SARNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SARNO' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.SARNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.BRNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRNO' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.BRNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FASL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBMI.FASLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASL' in table 'BMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMI.FASLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
