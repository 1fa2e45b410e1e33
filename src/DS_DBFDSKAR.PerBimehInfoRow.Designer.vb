Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerBimehInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field18() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field18' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field19() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field19' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field20() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field20' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field21() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field21' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field22() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field22' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field23() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field23' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field24() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field24' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field25() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field25' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field26() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field26' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field27() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field27' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field28() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field28' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field29() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field29' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field30() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field30' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field31() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field31' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field32() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field32Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field32' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field33() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field33Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field33' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field34() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field34' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field35() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field35Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field35' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field36() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field36' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field37() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field37Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field37' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field38() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field38Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field38' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field39() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field39Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field39' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field40() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field40Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field40' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field41() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field41' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field42() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field42' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field43() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field43Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field43' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field44() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field44Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field44' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field45() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field45Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field45' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field46() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field46Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field46' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field47() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field47Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field47' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field48() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field48Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field48' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field49() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field49Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field49' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field50() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field50Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field50' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field51() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field51Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field51' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field52() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field52Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field52' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field53() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field53Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field53' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field54() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field54Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field54' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field55() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field55Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field55' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field56() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Field56Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field56' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Field56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shomare_hesab() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.Shomare_hesabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shomare_hesab' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.Shomare_hesabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_bank() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.name_bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_bank' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.name_bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_shobeh() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.name_shobehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_shobeh' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.name_shobehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code_shobeh() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.code_shobehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_shobeh' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.code_shobehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prdakhti() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.prdakhtiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prdakhti' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.prdakhtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kosourat() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.kosouratColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kosourat' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.kosouratColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mazaya() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerBimehInfo.MazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mazaya' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.MazayaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
