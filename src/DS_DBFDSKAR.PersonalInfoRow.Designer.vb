Partial Public Class DS_DBFDSKAR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL10' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL9' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL8' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL7' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL6' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL5' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL4' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL3' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL2' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMABL1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HMABL1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMABL1' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HMABL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HNOE_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HNOE_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HNOE_ES' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HNOE_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.HSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSAL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.HSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMABL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.EMABLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMABL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.EMABLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMABL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.DMABLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DMABL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.DMABLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMABL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.TMABLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TMABL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.TMABLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JMABL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.JMABLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMABL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.JMABLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAHOL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.TAHOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAHOL' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.TAHOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bimeh_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.bimeh_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bimeh_code' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.bimeh_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property account_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.account_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'account_code' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.account_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYEH() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.PAYEHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYEH' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.PAYEHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TABAGHEH() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.TABAGHEHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TABAGHEH' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.TABAGHEHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GORUH() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.GORUHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GORUH' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.GORUHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_JENS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.COD_JENSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_JENS' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.COD_JENSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsInlist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePersonalInfo.IsInlistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInlist' in table 'PersonalInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalInfo.IsInlistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tablePersonalInfo.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMILYNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.FAMILYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMILYNull()
            Me(Me.tablePersonalInfo.FAMILYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_JENSNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.K_JENSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_JENSNull()
            Me(Me.tablePersonalInfo.K_JENSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_SODURNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.M_SODURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_SODURNull()
            Me(Me.tablePersonalInfo.M_SODURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tablePersonalInfo.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_PEDARNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.N_PEDARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_PEDARNull()
            Me(Me.tablePersonalInfo.N_PEDARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOE_ESNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.NOE_ESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOE_ESNull()
            Me(Me.tablePersonalInfo.NOE_ESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSTNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.POSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSTNull()
            Me(Me.tablePersonalInfo.POSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROZ_KAR_KANull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.ROZ_KAR_KAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROZ_KAR_KANull()
            Me(Me.tablePersonalInfo.ROZ_KAR_KAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTATNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.TATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTATNull()
            Me(Me.tablePersonalInfo.TATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSH_SHNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.SH_SHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSH_SHNull()
            Me(Me.tablePersonalInfo.SH_SHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERNATCODNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.PERNATCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERNATCODNull()
            Me(Me.tablePersonalInfo.PERNATCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_CODNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.JOB_CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_CODNull()
            Me(Me.tablePersonalInfo.JOB_CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHKODENull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HKODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHKODENull()
            Me(Me.tablePersonalInfo.HKODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABLNull()
            Me(Me.tablePersonalInfo.HMABLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMAHNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMAHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMAHNull()
            Me(Me.tablePersonalInfo.HMAHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL12Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL12Null()
            Me(Me.tablePersonalInfo.HMABL12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL11Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL11Null()
            Me(Me.tablePersonalInfo.HMABL11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL10Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL10Null()
            Me(Me.tablePersonalInfo.HMABL10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL9Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL9Null()
            Me(Me.tablePersonalInfo.HMABL9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL8Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL8Null()
            Me(Me.tablePersonalInfo.HMABL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL7Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL7Null()
            Me(Me.tablePersonalInfo.HMABL7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL6Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL6Null()
            Me(Me.tablePersonalInfo.HMABL6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL5Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL5Null()
            Me(Me.tablePersonalInfo.HMABL5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL4Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL4Null()
            Me(Me.tablePersonalInfo.HMABL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL3Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL3Null()
            Me(Me.tablePersonalInfo.HMABL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL2Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL2Null()
            Me(Me.tablePersonalInfo.HMABL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMABL1Null() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HMABL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMABL1Null()
            Me(Me.tablePersonalInfo.HMABL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHNOE_ESNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HNOE_ESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHNOE_ESNull()
            Me(Me.tablePersonalInfo.HNOE_ESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSALNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.HSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSALNull()
            Me(Me.tablePersonalInfo.HSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMABLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.EMABLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMABLNull()
            Me(Me.tablePersonalInfo.EMABLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMABLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.DMABLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMABLNull()
            Me(Me.tablePersonalInfo.DMABLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMABLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.TMABLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMABLNull()
            Me(Me.tablePersonalInfo.TMABLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMABLNull() As Boolean
            Return Me.IsNull(Me.tablePersonalInfo.JMABLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMABLNull()
            Me(Me.tablePersonalInfo.JMABLColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
