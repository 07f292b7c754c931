' Typed row classes for the ds_sts DataSet give named, typed access to the cells of two tables,
' tbl_sts_lng_s and tbl_sts_lng_t. Each row keeps a reference to its typed table and passes that
' table's column object to the DataRow indexer, so no column is looked up by name on each access.
' The getters cast the stored Object to String or Decimal, and a failed cast on DBNull becomes
' StrongTypingException. The first row class also has Is..Null and Set..Null pairs that test for
' and store DBNull. Callers are expected to check Is..Null before a typed read, and to use
' Set..Null rather than the typed setter to mark a value missing.
Option Strict Off
Option Explicit On

Partial Public Class ds_sts
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_sts_lng_sRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step through this accessor into the
        ''' calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lt() As String
            Get
                ' Both the getter and the setter below index by the same lng_ltColumn object, so a
                ' String written by the setter is what this getter returns on the same row. Only a
                ' stored DBNull breaks that round trip.
                Try 
                    ' The read goes through the cached typed table rather than a lookup by column
                    ' name. On a deleted row the indexer throws before any cast is tried.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' A DBNull cell makes this CType throw InvalidCastException. It is rethrown as
                    ' StrongTypingException with the original kept as the inner exception. Callers
                    ' must test Islng_ltNull before reading. An empty string is a real value and
                    ' reads back normally.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lt' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so column constraints and change
                ' events run here. An unchanged attached row becomes Modified. Inside BeginEdit
                ' the value stays proposed until EndEdit.
                Me(Me.tabletbl_sts_lng_s.lng_ltColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_lv is built like lng_lt. One cached column object serves both the read and the
        ''' write, and the getter offers no default value for a missing cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_lv() As String
            Get
                Try 
                    ' The same DBNull rule applies as for lng_lt. The exception message names
                    ' lng_lv and tbl_sts_lng_s, so a failure report shows which column was empty.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Turning the cast failure into StrongTypingException lets callers catch one
                    ' exception type for any empty typed column, and the inner exception still
                    ' carries the original cast error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_lv' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing any String here replaces a DBNull, after which Islng_lvNull returns
                ' False. A String cannot carry DBNull, so Setlng_lvNull is the only way shown here
                ' back to a missing value.
                Me(Me.tabletbl_sts_lng_s.lng_lvColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_et follows the same read and write rules as the other String columns of this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_et() As String
            Get
                Try 
                    ' Worked case: on a row where Islng_etNull returns True, this cast fails and
                    ' the Catch below runs. The caller receives StrongTypingException naming
                    ' lng_et rather than a bare cast error.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_et' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' On an Unchanged row this write moves the state to Modified, so the row then
                ' shows up in GetChanges for its table and for the data set.
                Me(Me.tabletbl_sts_lng_s.lng_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ru() As String
            Get
                ' The row caches nothing. Every read goes back to the table's storage, so a write
                ' made through the untyped indexer or by column name is seen here at once.
                Try 
                    ' Same DBNull rule as the other text columns. Check Islng_ruNull first when
                    ' the value may be missing.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Any other exception from the indexer,
                    ' such as one for a deleted row, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ru' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not check the string itself. Length or content limits apply only
                ' if the column defines them, for example through MaxLength on a String column.
                Me(Me.tabletbl_sts_lng_s.lng_ruColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_ua is a String column read and written by the same pattern. Test Islng_uaNull first
        ''' when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ua() As String
            Get
                Try 
                    ' CType from Object is resolved at run time. A String cell passes straight
                    ' through, and a DBNull cell makes the conversion throw.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ua' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' lng_ua is stored exactly as given. To clear it, call Setlng_uaNull, which stores
                ' DBNull instead.
                Me(Me.tabletbl_sts_lng_s.lng_uaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_bg repeats the pattern. Its exception text names lng_bg, so failures from different
        ''' columns can be told apart in a log.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_bg' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_bgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_el has the same contract as the other text properties here. Its null guard is
        ''' Islng_elNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_el() As String
            Get
                Try 
                    ' The cast result is returned as stored. No trimming or other change is
                    ' applied to the text.
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_el' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_s.lng_elColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_tr is the last typed text property of this row class. Its guard and clear methods,
        ''' Islng_trNull and Setlng_trNull, close the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_s.lng_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_tr' in table 'tbl_sts_lng_s' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String through this setter undoes an earlier Setlng_trNull.
                Me(Me.tabletbl_sts_lng_s.lng_trColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is..Null method below checks one column without casting, so it never throws
        ''' StrongTypingException. It is the cheap check to run before a typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_totalNull() As Boolean
            ' Returns True only for DBNull. A stored zero returns False, so a zero total and a
            ' missing total stay distinct.
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_totalColumn)
        End Function
        
        ''' <summary>
        ''' Clearing lng_total stores DBNull in the cell. A later numeric write replaces it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_totalNull()
            ' DBNull is the only empty marker these helpers recognise. After this call
            ' Islng_totalNull returns True, and any typed read of the column throws
            ' StrongTypingException. Column constraints still run on assignment, so a column that
            ' disallows nulls rejects this.
            Me(Me.tabletbl_sts_lng_s.lng_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ord_year is guarded like lng_total. The check looks only for DBNull, so a stored year of
        ''' 0 still counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isord_yearNull() As Boolean
            ' True only when ord_year holds DBNull. Check it before reading the year through any
            ' typed accessor, because a DBNull year cannot be cast.
            Return Me.IsNull(Me.tabletbl_sts_lng_s.ord_yearColumn)
        End Function
        
        ''' <summary>
        ''' A row in the Added state stays Added after this write. Only an Unchanged row turns
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setord_yearNull()
            ' Clears ord_year to DBNull and leaves the row's other values untouched. The change is
            ' tracked like any edit until AcceptChanges or RejectChanges.
            Me(Me.tabletbl_sts_lng_s.ord_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a row whose lng_en holds "" returns False here, while a row cleared with
        ''' Setlng_enNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_enNull() As Boolean
            ' Each lng_* getter has no fallback value and throws on DBNull. Pair every read with
            ' the matching Is..Null check, as is done for lng_en here.
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_enNull()
            ' Storing DBNull is the way to mark lng_en as missing. Its null check then returns
            ' True until a value is assigned again.
            Me(Me.tabletbl_sts_lng_s.lng_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' lng_fr through lng_hr below each get one Is..Null and one Set..Null method built like
        ''' those for lng_en. Only the column object differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_frNull()
            ' As with every Set..Null here, the write raises the table's column change events just
            ' like an ordinary assignment.
            Me(Me.tabletbl_sts_lng_s.lng_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_csNull()
            Me(Me.tabletbl_sts_lng_s.lng_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The pair for lng_sk works on its own column. Clearing one language column leaves every
        ''' other column of the row as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_skNull()
            Me(Me.tabletbl_sts_lng_s.lng_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_plNull()
            Me(Me.tabletbl_sts_lng_s.lng_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result from Islng_huNull means a typed cast of that cell would fail, so the
        ''' caller should take its missing-value path instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_huColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_huNull()
            Me(Me.tabletbl_sts_lng_s.lng_huColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Setlng_deNull followed by Islng_deNull returns True. Assigning any value to the cell
        ''' afterwards makes it return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_deNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_deNull()
            Me(Me.tabletbl_sts_lng_s.lng_deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_nlNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_nlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_nlNull()
            ' On a detached row the clear still stores DBNull, but the row state stays Detached
            ' until the row is added to its table.
            Me(Me.tabletbl_sts_lng_s.lng_nlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_daNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_daColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_daNull()
            Me(Me.tabletbl_sts_lng_s.lng_daColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' lng_fi has the same DBNull semantics as its neighbours. The check and the clear touch
        ''' only lng_fiColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_fiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_fiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_fiNull()
            Me(Me.tabletbl_sts_lng_s.lng_fiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each column needs its own null check. One empty language column says nothing about the
        ''' others on the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_noNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_noNull()
            Me(Me.tabletbl_sts_lng_s.lng_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_svNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_svColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_svNull()
            Me(Me.tabletbl_sts_lng_s.lng_svColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing lng_es counts as an edit like any other, so it is tracked as a change on the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_esNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_esColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_esNull()
            ' RejectChanges restores the value lng_es had at the last AcceptChanges, so a clear
            ' made after that point can be undone.
            Me(Me.tabletbl_sts_lng_s.lng_esColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ptNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ptNull()
            Me(Me.tabletbl_sts_lng_s.lng_ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The lng_it pair follows the same pattern; only the column object differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_itNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_itColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_itNull()
            Me(Me.tabletbl_sts_lng_s.lng_itColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' lng_ro is checked the same way. A cell that was never set since the row was created
        ''' holds the column's default, which may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_roNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_roColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_roNull()
            Me(Me.tabletbl_sts_lng_s.lng_roColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_slNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_slColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_slNull()
            Me(Me.tabletbl_sts_lng_s.lng_slColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The lng_sr pair follows the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_srNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_srColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_srNull()
            Me(Me.tabletbl_sts_lng_s.lng_srColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' lng_hr ends the run of pairs built like the one for lng_en.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_hrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_hrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_hrNull()
            Me(Me.tabletbl_sts_lng_s.lng_hrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ltNull() As Boolean
            ' Tests lng_lt for DBNull. This is the guard to use before the lng_lt getter, which
            ' otherwise throws on a missing value.
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_ltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ltNull()
            ' After this call the lng_lt getter throws StrongTypingException until a new value is
            ' set.
            Me(Me.tabletbl_sts_lng_s.lng_ltColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the lng_lv getter above. Call it whenever lng_lv may have been
        ''' left empty on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_lvNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_lvColumn)
        End Function
        
        ''' <summary>
        ''' Clearing lng_lv makes the lng_lv getter throw until a String is written back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_lvNull()
            Me(Me.tabletbl_sts_lng_s.lng_lvColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the lng_et property. Skip the typed read when it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_etNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_etNull()
            Me(Me.tabletbl_sts_lng_s.lng_etColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check Islng_ruNull before reading lng_ru, and skip the read when it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_ruNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_ruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_ruNull()
            Me(Me.tabletbl_sts_lng_s.lng_ruColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for lng_ua, matching the property of the same name above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_uaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_uaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_uaNull()
            Me(Me.tabletbl_sts_lng_s.lng_uaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guard and clear pair matches the lng_bg property above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_bgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_bgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_bgNull()
            Me(Me.tabletbl_sts_lng_s.lng_bgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guard and clear pair matches the lng_el property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_elNull() As Boolean
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_elColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_elNull()
            Me(Me.tabletbl_sts_lng_s.lng_elColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islng_trNull() As Boolean
            ' True only for DBNull in lng_tr. An empty string is a value, so this returns False
            ' for it.
            Return Me.IsNull(Me.tabletbl_sts_lng_s.lng_trColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlng_trNull()
            ' Sets lng_tr to DBNull, so the lng_tr getter throws until the column is given a value
            ' again.
            Me(Me.tabletbl_sts_lng_s.lng_trColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_sts_lng_tRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Because the constructor is Friend, only code in this assembly can call it. The table
        ''' normally supplies the DataRowBuilder when a row is created, for example through NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first. Until it runs the row has no Table, and the cast below
            ' would have nothing to convert.
            MyBase.New(rb)
            ' The base constructor has already linked the row to its table, so the cast can run
            ' here. It throws InvalidCastException if the builder belongs to a table of another
            ' type. Every accessor below depends on this field being set.
            Me.tabletbl_sts_lng_t = CType(Me.Table,tbl_sts_lng_tDataTable)
        End Sub
        
        ''' <summary>
        ''' lng_total in this table is a Decimal property, unlike the String properties that follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_total() As Decimal
            Get
                ' Worked case: a cell holding 12.5 reads back as 12.5D, and a cell holding DBNull
                ' goes to the Catch below.
                Try 
                    ' lng_total is stored as Decimal. A DBNull cell fails the cast and surfaces as
                    ' StrongTypingException, so test the column for DBNull before reading. A
                    ' stored zero is a value and reads back as 0.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The inner InvalidCastException is kept, so the original failure stays
                    ' visible when this exception is caught higher up.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_total' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell. No range check happens here beyond what the
                ' column itself enforces.
                Me(Me.tabletbl_sts_lng_t.lng_totalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_en in tbl_sts_lng_t is the first of this class's String properties, and they are all
        ''' built the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_en() As String
            Get
                Try 
                    ' Same rule as lng_total: a missing text value throws, while an empty string
                    ' reads back as itself.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names tbl_sts_lng_t, which tells this failure apart from the
                    ' lng_en column of tbl_sts_lng_s.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_en' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                ' Written through the DataRow indexer. The row state changes and constraint checks
                ' apply exactly as for the other columns.
                Me(Me.tabletbl_sts_lng_t.lng_enColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Before reading lng_fr, DataRow.IsNull with the column name or column object shows
        ''' whether the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fr() As String
            Get
                Try 
                    ' As in the other table, the cast alone decides between returning the text and
                    ' throwing. No default is substituted.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fr' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                ' This write goes to this row of tbl_sts_lng_t only. The lng_fr cells of
                ' tbl_sts_lng_s rows are separate and unaffected.
                Me(Me.tabletbl_sts_lng_t.lng_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_cs' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_csColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_sk is a String column with the shared DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sk' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pl() As String
            Get
                Try 
                    ' The cast succeeds for any stored String, including an empty one.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pl' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_plColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_hu is read and written through the table reference set in the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_hu' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_de() As String
            Get
                Try 
                    ' A failed cast is rethrown below with the column and table named in the
                    ' message.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_de' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_deColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_nl follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_nl' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_nlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_da follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_da' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_daColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_fi follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_fi' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a String through this setter replaces any DBNull held in the cell.
                Me(Me.tabletbl_sts_lng_t.lng_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_no' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_sv follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_sv' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_svColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_es follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_es' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_esColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_pt follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_pt' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_ptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_it follows the same contract as the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_it' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_sts_lng_t.lng_itColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' lng_ro is the last typed property here. Like all of them, it depends on the table
        ''' reference set in the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_ro() As String
            Get
                Try 
                    ' A DBNull cell reaches the Catch, and a String cell is returned unchanged.
                    Return CType(Me(Me.tabletbl_sts_lng_t.lng_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_ro' in table 'tbl_sts_lng_t' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write raises this table's column change events and updates the row state
                ' like the other setters.
                Me(Me.tabletbl_sts_lng_t.lng_roColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
