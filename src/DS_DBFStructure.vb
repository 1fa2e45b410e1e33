Option Strict Off
Option Explicit On

Partial Public Class DS_DBFStructure
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerBimehInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on.
        ''' As a result, a StrongTypingException raised here appears at the caller's line. The same
        ''' attribute on every member below works the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field25() As Double
            Get
                Try 
                    ' With Option Strict Off, CType from the Object in the row is a runtime
                    ' conversion. A DBNull cell cannot convert and raises InvalidCastException,
                    ' which the Catch turns into the typed-row exception.
                    Return CType(Me(Me.tablePerBimehInfo.Field25Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as InnerException. The message names
                    ' DBNull, but any stored value that cannot become a Double takes this same
                    ' path. The Is...Null helpers in this class cover only the identity columns.
                    ' Before reading an amount cell that may be empty, test it with the row's
                    ' IsNull and this column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field25' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer converts the value to the column's data type and
                ' raises the column change events. A row that was Unchanged becomes Modified. This
                ' setter can never store DBNull, because a Double always has a value.
                Me(Me.tablePerBimehInfo.Field25Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Field26 to Field44 and Field46 to Field56 repeat the read and write steps of Field25,
        ''' each bound to its own column object. A change to how amounts are converted or reported
        ''' has to be made in every one of these accessors to keep them behaving alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field26() As Double
            Get
                ' Only InvalidCastException is caught. On a deleted row the indexer raises
                ' DeletedRowInaccessibleException before any cast happens, and that exception
                ' passes through this getter unwrapped.
                Try 
                    ' With no version argument, the indexer reads the default version. Between
                    ' BeginEdit and EndEdit that is the proposed value, so this getter already
                    ' returns an edit that CancelEdit could still discard.
                    Return CType(Me(Me.tablePerBimehInfo.Field26Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' Keeping e as the inner exception preserves the conversion message, which
                    ' names the type actually found in the cell when that cell holds something
                    ' other than DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field26' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' A write outside BeginEdit goes straight into the current version. Until
                ' AcceptChanges, the earlier value stays in DataRowVersion.Original, and
                ' RejectChanges puts it back.
                Me(Me.tablePerBimehInfo.Field26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field27() As Double
            Get
                Try 
                    ' Reading never changes the row state. Only the setters and the Set...Null
                    ' methods can move a row to Modified, so a loop that only reads these amounts
                    ' leaves no pending changes behind.
                    Return CType(Me(Me.tablePerBimehInfo.Field27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field27' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter has no Try, so anything the indexer raises reaches the caller as it
                ' is. If the column's data type cannot hold the value, the column raises
                ' ArgumentException rather than a StrongTypingException.
                Me(Me.tablePerBimehInfo.Field27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field28() As Double
            Get
                Try 
                    ' For a cell that holds a Decimal or an Integer, the runtime CType widens the
                    ' value to Double. A Decimal with more significant digits than a Double
                    ' carries, about 15 to 17, comes back rounded.
                    Return CType(Me(Me.tablePerBimehInfo.Field28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field28' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' A row that is Added stays Added after this write, and only an Unchanged row
                ' moves to Modified. A Deleted row cannot be written at all and raises
                ' DeletedRowInaccessibleException.
                Me(Me.tablePerBimehInfo.Field28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field29() As Double
            Get
                Try 
                    ' A NaN or an infinity stored in the cell converts without error, so the Catch
                    ' never sees it. NaN compares unequal to every value, itself included, so test
                    ' it with Double.IsNaN rather than with =.
                    Return CType(Me(Me.tablePerBimehInfo.Field29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field29' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double setter passes NaN and infinities through unchanged. A calculated
                ' value such as 0 / 0.0 therefore lands in the row as NaN without any exception.
                Me(Me.tablePerBimehInfo.Field29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field30() As Double
            Get
                Try 
                    ' This getter reaches only the current or proposed value. To compare against
                    ' the value that was loaded, use the row indexer with DataRowVersion.Original.
                    ' An Added row has no such version yet.
                    Return CType(Me(Me.tablePerBimehInfo.Field30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field30' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' If a handler of the table's ColumnChanging event throws, the exception leaves
                ' this setter and the new value is not stored.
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
                ' An assignment from a Single widens to Double before the setter runs. A value
                ' such as 0.1F therefore arrives as 0.100000001490116 and not as 0.1.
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
                    ' The table and column names in this message are fixed text. Renaming the
                    ' column elsewhere does not change them unless this string is edited too.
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
                    ' Double arithmetic does not check for overflow. Adding amounts near
                    ' Double.MaxValue gives infinity rather than an OverflowException, and that
                    ' infinity can then be written back through the setter.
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
                    ' A Double holds every whole number up to 2^53, which is
                    ' 9,007,199,254,740,992, exactly. Whole amounts in that range survive a write
                    ' and a read unchanged, but a Long above it may come back altered.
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
                    ' Negative and zero amounts are kept as they are. Nothing in this getter or in
                    ' the setter clamps, rounds or checks a range.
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
                    ' Each access repeats the indexer lookup and the conversion. Read the value
                    ' once into a local when a calculation uses it several times.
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
        
        ''' <summary>
        ''' Integer addition in Visual Basic checks for overflow. Summing Field45 values such as
        ''' 2,000,000,000 and 200,000,000 in an Integer raises OverflowException, so accumulate them
        ''' in a Long or a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field45() As Integer
            Get
                Try 
                    ' Field45 is the only Integer among the numbered fields. If the cell holds a
                    ' fractional number, CType rounds half to even, so 2.5 reads as 2 and 3.5 as
                    ' 4. A value beyond the Integer range raises OverflowException. This Catch
                    ' does not handle that exception, so it reaches the caller unwrapped rather
                    ' than as a StrongTypingException.
                    Return CType(Me(Me.tablePerBimehInfo.Field45Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field45' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assigned value is already an Integer, so nothing is rounded on the way in.
                ' The rounding in the getter only matters for a cell that holds another numeric
                ' form.
                Me(Me.tablePerBimehInfo.Field45Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code that reads Field25 to Field56 through one Double path must handle Field45 on its
        ''' own, since its property is Integer while its neighbors are Double.
        ''' </summary>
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
                    ' The account number is typed as String, so a value such as "0012345" keeps
                    ' its leading zeros and its length, which a numeric type would drop.
                    Return CType(Me(Me.tablePerBimehInfo.Shomare_hesabColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' CType of DBNull to String raises InvalidCastException, so an empty
                    ' Shomare_hesab cell ends up here like an empty amount does.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shomare_hesab' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' If this column belongs to a unique constraint and the data set enforces
                ' constraints, writing a value that another row already holds raises
                ' ConstraintException. If the column has a MaxLength, a longer string raises
                ' ArgumentException.
                Me(Me.tablePerBimehInfo.Shomare_hesabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_bank() As String
            Get
                Try 
                    ' The text comes back exactly as stored. Nothing trims it, so trailing spaces
                    ' from a fixed-width source stay part of the value and of any comparison made
                    ' with it.
                    Return CType(Me(Me.tablePerBimehInfo.name_bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_bank' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Option Compare is not set in this file, so it follows the project setting, which
                ' is Binary by default. Under Binary, comparing this value with = is case
                ' sensitive, and "Bank" differs from "bank".
                Me(Me.tablePerBimehInfo.name_bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_shobeh() As String
            Get
                Try 
                    ' An empty string is a stored value. Reading "" succeeds here and does not
                    ' raise the DBNull exception.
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
                    ' As text, "012" and "12" are different codes. Bring both sides to the same
                    ' form before matching a code read here against one taken from elsewhere.
                    Return CType(Me(Me.tablePerBimehInfo.code_shobehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_shobeh' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The branch code is also held as text, so leading zeros survive a read and write
                ' round trip in the same way.
                Me(Me.tablePerBimehInfo.code_shobehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prdakhti() As Double
            Get
                Try 
                    ' Amounts are Double, so sums carry binary rounding. For example, 0.1 + 0.2
                    ' gives 0.30000000000000004 and not 0.3. Round totals built from prdakhti,
                    ' kosourat and the other amounts before comparing them or writing them out.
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
                    ' The Double returned here is a copy. Changing it does not touch the row, and
                    ' only an assignment through the setter does.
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
                    ' Mazaya, prdakhti and the deduction columns are independent cells. None of
                    ' these accessors derives one from another, so writing one leaves the others
                    ' as they were.
                    Return CType(Me(Me.tablePerBimehInfo.MazayaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mazaya' in table 'PerBimehInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerBimehInfo.MazayaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' kosourat, kosorat1 and kosorat2 are three separate columns with different spellings.
        ''' Each accessor binds to its own column object, so renaming one by analogy with another
        ''' points it at the wrong data.
        ''' </summary>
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
            ' DataRow.IsNull is True only for DBNull. Test it before converting this cell to a
            ' value type, because a DBNull cell cannot convert.
            Return Me.IsNull(Me.tablePerBimehInfo.Code_sazmanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_sazmanNull()
            ' Convert.DBNull is DBNull.Value, which is the marker IsCode_sazmanNull tests for.
            ' After this call that check returns True until another value is written. If the
            ' column does not allow DBNull, the assignment throws NoNullAllowedException instead.
            Me(Me.tablePerBimehInfo.Code_sazmanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_meliNull() As Boolean
            ' IsNull reads the default version, as the typed getters do. During BeginEdit it
            ' therefore reports whether the proposed value is DBNull.
            Return Me.IsNull(Me.tablePerBimehInfo.code_meliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_meliNull()
            ' Until AcceptChanges is called, RejectChanges restores the value that code_meli held
            ' before this call.
            Me(Me.tablePerBimehInfo.code_meliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_perNull() As Boolean
            ' On a deleted row, IsNull cannot reach a current value and raises
            ' DeletedRowInaccessibleException. Check RowState first when iterating rows that may
            ' include deletions.
            Return Me.IsNull(Me.tablePerBimehInfo.code_perColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_perNull()
            ' Columns in a primary key never allow DBNull. If code_per is one of them, this call
            ' fails every time.
            Me(Me.tablePerBimehInfo.code_perColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSale_tavalodNull() As Boolean
            ' A stored 0 is a value and not a null, so this returns False for it. Only DBNull
            ' makes it True.
            Return Me.IsNull(Me.tablePerBimehInfo.Sale_tavalodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSale_tavalodNull()
            Me(Me.tablePerBimehInfo.Sale_tavalodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssanavatNull() As Boolean
            ' Only the current or proposed value is checked. After SetsanavatNull and before
            ' AcceptChanges, DataRowVersion.Original may still hold a number, and this method does
            ' not see it.
            Return Me.IsNull(Me.tablePerBimehInfo.sanavatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsanavatNull()
            ' Clearing a column is itself a change. It raises the column change events and marks
            ' an Unchanged row as Modified, just as writing a value does.
            Me(Me.tablePerBimehInfo.sanavatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFnameNull() As Boolean
            ' An empty string is not DBNull, so this returns False for a blank first name. If
            ' blank names must count as missing, check for both.
            Return Me.IsNull(Me.tablePerBimehInfo.FnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFnameNull()
            Me(Me.tablePerBimehInfo.FnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLnameNull() As Boolean
            ' A name made only of spaces is not DBNull either. When blanks count as missing, also
            ' test the value read from the cell with String.IsNullOrWhiteSpace.
            Return Me.IsNull(Me.tablePerBimehInfo.LnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLnameNull()
            Me(Me.tablePerBimehInfo.LnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjensNull() As Boolean
            ' Like the other Is...Null checks, this only tells whether the cell is DBNull. It says
            ' nothing about whether the stored jens value is one the rest of the program expects.
            Return Me.IsNull(Me.tablePerBimehInfo.jensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjensNull()
            ' Each Set...Null call clears one column. Clearing several cells between BeginEdit and
            ' EndEdit raises RowChanged once at EndEdit, instead of once for every cell.
            Me(Me.tablePerBimehInfo.jensColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
