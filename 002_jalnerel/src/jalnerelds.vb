' Gives code typed, named access to the rows of a DataSet's tables. Each row class wraps a DataRow
' and exposes one property per column, plus paired Is...Null and Set...Null members. Seven
' event-argument classes pair a typed row with the DataRowAction that happened to it. Every
' property reads and writes through the DataRow indexer, keyed by a DataColumn object reached
' through a table reference the row holds, so columns are never looked up by name. Guarded getters
' throw StrongTypingException on DBNull instead of returning a default, so callers should test the
' matching Is...Null function first. DBNull is written only through the Set...Null methods, which
' lets Integer and Boolean columns be cleared even though their setters cannot carry DBNull.
Partial Public Class jalnerelds
    Inherits Global.System.Data.DataSet

    Partial Public Class MIRERA_ContactsFullNameRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on,
        ''' so a failing read appears to come from the caller's line rather than from inside the
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactNickName() As String
            Get
                Try
                    ' CType on a DBNull cell raises InvalidCastException. For example, a row
                    ' holding "Sam" returns "Sam", while a DBNull cell never comes back as Nothing
                    ' or an empty string; it goes to the Catch below.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactNickNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows with the original InvalidCastException as InnerException, so the
                    ' conversion detail survives while callers catch one StrongTypingException
                    ' type for every column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNickName' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning through the indexer runs the table's ColumnChanging and ColumnChanged
                ' handling, and moves an attached row from Unchanged to Modified.
                Me(Me.tableMIRERA_ContactsFullName.ContactNickNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: when the ContactCompany cell is DBNull, IsContactCompanyNull returns True and
        ''' this getter throws, so display code should branch on the null check before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactCompany() As String
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactCompanyColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two literals joined with & only for line length;
                    ' the combined text ends in "is DBNull.", like the single-literal messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCompany' in table 'MIRERA_ContactsFullName' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' No trimming or length check happens here; any limit such as the column's
                ' MaxLength is enforced by the DataColumn during the assignment.
                Me(Me.tableMIRERA_ContactsFullName.ContactCompanyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Callers must use the spelling CantactDepartment as it stands. The column member, both
        ''' null helpers and the exception text all share that spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CantactDepartment() As String
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.CantactDepartmentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantactDepartment' in table 'MIRERA_ContactsFullName' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the string as given; clearing the department to DBNull goes through
                ' SetCantactDepartmentNull instead.
                Me(Me.tableMIRERA_ContactsFullName.CantactDepartmentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ContactJobTitle holds an Integer, not text. A cell holding 4 returns 4, while DBNull
        ''' throws rather than yielding 0, so callers wanting a default must test
        ''' IsContactJobTitleNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactJobTitle() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactJobTitleColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactJobTitle' in table 'MIRERA_ContactsFullName' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer can never be DBNull, so this setter always stores a number; only
                ' SetContactJobTitleNull can empty the cell.
                Me(Me.tableMIRERA_ContactsFullName.ContactJobTitleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Phone, mobile and fax values are kept as String, so text such as "0123" keeps its
        ''' leading zero and any separators exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactPhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text unchanged; no normalisation of spaces or punctuation happens on
                ' the way in.
                Me(Me.tableMIRERA_ContactsFullName.ContactPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactMobile() As String
            Get
                Try
                    ' Same guarded conversion as the other String columns; an empty string stored
                    ' in the cell is returned as empty, and only DBNull throws.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactMobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'MIRERA_ContactsFullName' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactMobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactFax() As String
            Get
                Try
                    ' A fax cell that was never filled reads as DBNull and throws here, so
                    ' IsContactFaxNull is the way to ask whether one exists.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactEmail() As String
            Get
                Try
                    ' The getter returns the stored text without checking its form; any address
                    ' validation has to happen before assignment.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Whatever string is assigned is stored as is, subject only to the column's own
                ' constraints.
                Me(Me.tableMIRERA_ContactsFullName.ContactEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactArea() As String
            Get
                Try
                    ' An empty string and DBNull are different states here: the first is returned
                    ' normally, the second raises StrongTypingException.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactAreaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactArea' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactAreaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactCity() As String
            Get
                Try
                    ' Guarded read of ContactCity; the string comes back exactly as it sits in the
                    ' row's current value.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactCity' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactPOBox() As String
            Get
                Try
                    ' ContactPOBox is text, so a box number is returned as the characters stored,
                    ' not as a parsed number.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactPOBoxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPOBox' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactPOBoxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinkCountry is an Integer read under the DBNull guard. Nothing in this getter or setter
        ''' consults another table, so the number is not checked against any country row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkCountry() As Integer
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.LinkCountryColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkCountry' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is accepted, including 0 or negative values; rejecting them is left
                ' to column or DataSet constraints.
                Me(Me.tableMIRERA_ContactsFullName.LinkCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkUser() As Integer
            Get
                Try
                    ' Integer conversion like LinkCountry: a stored 12 returns 12, while DBNull
                    ' throws instead of returning 0.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.LinkUserColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkUser' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMIRERA_ContactsFullName.LinkUserColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkOperator() As Integer
            Get
                Try
                    ' Reads LinkOperator through the same guard as the other Integer link columns.
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.LinkOperatorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' Appending the empty literal leaves the message text unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkOperator' in table 'MIRERA_ContactsFullName' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMIRERA_ContactsFullName.LinkOperatorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull does not read as False here; the getter throws. A caller that needs three states
        ''' (true, false, unknown) must call IsIsCreatorNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsCreator() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.IsCreatorColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCreator' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The Boolean setter can only store True or False; SetIsCreatorNull returns the
                ' cell to the unknown state.
                Me(Me.tableMIRERA_ContactsFullName.IsCreatorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ContactBirthday is a String column, so no date parsing or validation occurs, and sorting
        ''' it orders characters rather than calendar positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactBirthday() As String
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.ContactBirthdayColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactBirthday' in table 'MIRERA_ContactsFullName' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.ContactBirthdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' fullname is read with the same DBNull guard and written through the indexer like every
        ''' other column of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fullname() As String
            Get
                Try
                    Return CType(Me(Me.tableMIRERA_ContactsFullName.fullnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fullname' in table 'MIRERA_ContactsFullName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMIRERA_ContactsFullName.fullnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactFNameNull() As Boolean
            ' DataRow.IsNull tests the row's current value against DBNull without converting it,
            ' so it never throws StrongTypingException, unlike the typed getters.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactFNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactFNameNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it clears the cell and
            ' raises the usual column-change events; a column that disallows nulls rejects the
            ' write with NoNullAllowedException.
            Me(Me.tableMIRERA_ContactsFullName.ContactFNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactMiddleNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactMiddleNameNull()
            ' Clears the middle-name cell; afterwards IsContactMiddleNameNull returns True until a
            ' new value is written through the indexer.
            Me(Me.tableMIRERA_ContactsFullName.ContactMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactLNameNull() As Boolean
            ' Returns True only for DBNull; an empty string in the cell counts as a value and
            ' returns False.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactLNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactLNameNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactLNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactTitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactTitleNull()
            ' Like the other Set...Null methods, this clears exactly one cell and leaves every
            ' other column of the row untouched.
            Me(Me.tableMIRERA_ContactsFullName.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactNickNameNull() As Boolean
            ' The check that makes the ContactNickName getter safe to call; when it returns True,
            ' that getter would throw.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactNickNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactNickNameNull()
            ' After this call, reading ContactNickName throws StrongTypingException until a new
            ' string is assigned.
            Me(Me.tableMIRERA_ContactsFullName.ContactNickNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactCompanyNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactCompanyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactCompanyNull()
            ' Clearing marks an attached Unchanged row as Modified, just as assigning a real value
            ' would.
            Me(Me.tableMIRERA_ContactsFullName.ContactCompanyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCantactDepartmentNull() As Boolean
            ' Uses the CantactDepartment spelling, matching the property it guards.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.CantactDepartmentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCantactDepartmentNull()
            Me(Me.tableMIRERA_ContactsFullName.CantactDepartmentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactJobTitleNull() As Boolean
            ' Needed before reading ContactJobTitle, since that getter has no way to report a
            ' missing number except by throwing.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactJobTitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactJobTitleNull()
            ' This is the only typed way to clear ContactJobTitle, because its Integer setter
            ' cannot carry DBNull.
            Me(Me.tableMIRERA_ContactsFullName.ContactJobTitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactPhoneNull()
            ' Round trip: after SetContactPhoneNull, IsContactPhoneNull returns True and reading
            ' ContactPhone throws until a new string is assigned.
            Me(Me.tableMIRERA_ContactsFullName.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactMobileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactMobileNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactFaxNull() As Boolean
            ' An empty string stored as a fax value makes this return False; only DBNull yields
            ' True.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactFaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactFaxNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactEmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactEmailNull()
            ' Clears the email cell; assigning an empty string through ContactEmail leaves a
            ' non-null value instead.
            Me(Me.tableMIRERA_ContactsFullName.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactAreaNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactAreaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactAreaNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactAreaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactCityNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactCityNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactCityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactPOBoxNull() As Boolean
            ' Lets callers skip the PO box when none is stored, instead of catching the getter's
            ' exception.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactPOBoxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactPOBoxNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactPOBoxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLinkCountryNull() As Boolean
            ' Test this before reading LinkCountry; a missing link is DBNull, which reads as an
            ' exception rather than 0.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.LinkCountryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLinkCountryNull()
            ' Removes the country link for this row only; no other row or table is touched by this
            ' write.
            Me(Me.tableMIRERA_ContactsFullName.LinkCountryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLinkUserNull() As Boolean
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.LinkUserColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLinkUserNull()
            ' Clears LinkUser, the only way to leave that Integer column empty through the typed
            ' members.
            Me(Me.tableMIRERA_ContactsFullName.LinkUserColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLinkOperatorNull() As Boolean
            ' Returns True when no operator number is stored; LinkOperator would throw in that
            ' state.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.LinkOperatorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLinkOperatorNull()
            Me(Me.tableMIRERA_ContactsFullName.LinkOperatorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsCreatorNull() As Boolean
            ' Distinguishes the unknown state from False for IsCreator, which its Boolean getter
            ' cannot express.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.IsCreatorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsCreatorNull()
            ' Returns IsCreator to DBNull; after this call, IsIsCreatorNull reports True.
            Me(Me.tableMIRERA_ContactsFullName.IsCreatorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactBirthdayNull() As Boolean
            ' ContactBirthday is text, so this reports only whether a string is stored, not
            ' whether it is a valid date.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.ContactBirthdayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactBirthdayNull()
            Me(Me.tableMIRERA_ContactsFullName.ContactBirthdayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfullnameNull() As Boolean
            ' Guards the fullname getter in the same way as the other columns.
            Return Me.IsNull(Me.tableMIRERA_ContactsFullName.fullnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfullnameNull()
            ' Clears fullname; a column that disallows nulls rejects this write.
            Me(Me.tableMIRERA_ContactsFullName.fullnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for the BatchStatus table: an Integer ID read without a null guard, and two
    ''' guarded columns, Type and nb.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class BatchStatusRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed view of Me.Table, captured once in the constructor so each accessor reaches its
        ''' column object without casting on every call.
        ''' </summary>
        Private tableBatchStatus As BatchStatusDataTable

        ''' <summary>
        ''' Friend, so only code in this assembly can construct rows directly. DataRowBuilder
        ''' instances come from a DataTable, so rows are created through the table, for example with
        ''' NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only once MyBase.New has bound the row to its table. The CType
            ' throws InvalidCastException if that table is not a BatchStatusDataTable.
            Me.tableBatchStatus = CType(Me.Table, BatchStatusDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                ' Unlike the other getters there is no Try here: a DBNull ID surfaces as a bare
                ' InvalidCastException from CType, and there is no IsIDNull helper to test
                ' beforehand.
                Return CType(Me(Me.tableBatchStatus.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Writing ID goes through the indexer, so any unique or primary-key constraint on
                ' the column is checked during the assignment.
                Me(Me.tableBatchStatus.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As String
            Get
                Try
                    ' Type is read as String under the DBNull guard; call IsTypeNull first when
                    ' the column may be empty.
                    Return CType(Me(Me.tableBatchStatus.TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException becomes the InnerException of the
                    ' StrongTypingException, keeping the conversion detail.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'BatchStatus' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBatchStatus.TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nb() As Integer
            Get
                Try
                    ' nb is an Integer column read with the same guard, so DBNull throws rather
                    ' than returning 0.
                    Return CType(Me(Me.tableBatchStatus.nbColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nb' in table 'BatchStatus' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer setter cannot store DBNull; SetnbNull covers that case.
                Me(Me.tableBatchStatus.nbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            ' True only for DBNull in Type; an empty string counts as a value.
            Return Me.IsNull(Me.tableBatchStatus.TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            ' Clears Type; the Type getter then throws until a new string is assigned.
            Me(Me.tableBatchStatus.TypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnbNull() As Boolean
            ' Lets callers read nb safely, since its getter throws on DBNull.
            Return Me.IsNull(Me.tableBatchStatus.nbColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnbNull()
            ' Clears nb, the only typed way to empty this Integer column.
            Me(Me.tableBatchStatus.nbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Pairs a countrytableRow with the DataRowAction that happened to it. Both values are fixed in
    ''' the constructor and exposed read-only, so a handler cannot point the event at another row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class countrytableRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds the row reference itself, not a copy of its values.
        ''' </summary>
        Private eventRow As countrytableRow

        ''' <summary>
        ''' DataRowAction value, such as Add for a newly added row or Commit after AcceptChanges.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As countrytableRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs adds no state of its own; the row and action are stored exactly as given,
            ' and a Nothing row would come back from Row unchanged.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As countrytableRow
            Get
                ' Returns the live row, so edits a handler makes through it change the row inside
                ' its table and raise that table's column-change handling again.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction is declared with FlagsAttribute, so values can be masked with And;
                ' single actions such as Add or Delete compare directly.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a grouptableRow and the DataRowAction for it, set once at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class grouptableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grouptableRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As grouptableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Stored without copying; Row later returns this same reference.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As grouptableRow
            Get
                ' Exposes the affected group row. Reading its columns is subject to that row's own
                ' DBNull rules.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets a handler tell an insert from a change or delete, for example Delete when
                ' the row was removed.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a contactgroupRow and the DataRowAction applied to it, read-only after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class contactgroupRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contactgroupRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As contactgroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The action is recorded as passed in; this class does not check that it matches the
            ' row's RowState.
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As contactgroupRow
            Get
                ' Returns the same contactgroupRow instance the event was built with.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for messagebodyRow changes, holding the row and its action for handlers to read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class messagebodyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As messagebodyRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As messagebodyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' Both fields are assigned once here; no member changes them afterwards.
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As messagebodyRow
            Get
                ' A handler that needs the values before a change can read the row's Original
                ' version, since this is the live row.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for queuemessageRow changes; handlers read Row and Action, and neither can be
    ''' reassigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class queuemessageRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As queuemessageRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As queuemessageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' Stores the action, such as Change after a column edit is ended or Rollback after
            ' RejectChanges.
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As queuemessageRow
            Get
                ' Returns the affected queue-message row by reference.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data pairing a contactwithcountryRow with its DataRowAction, fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class contactwithcountryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contactwithcountryRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As contactwithcountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As contactwithcountryRow
            Get
                ' Returns the row as given to the constructor, with no copy made.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for MIRERA_ContactsRow changes, with the same read-only Row and Action pair as
    ''' the other event classes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MIRERA_ContactsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MIRERA_ContactsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As MIRERA_ContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' Last assignment of the constructor; the object is fully initialised before any
            ' handler can read it.
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As MIRERA_ContactsRow
            Get
                ' The returned row is a MIRERA_ContactsRow, a different type from
                ' MIRERA_ContactsFullNameRow above.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the recorded action unchanged; handlers typically switch on it to choose
                ' between add, change and delete handling.
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class BatchesRowChangeEvent
        Inherits Global.System.EventArgs

    End Class
End Class
