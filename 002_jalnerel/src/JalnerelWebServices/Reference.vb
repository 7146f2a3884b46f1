' Carries the outcome of each asynchronous web service call back to its completion handler. Each
' operation pairs a delegate type with a (sender, event args) signature and an
' AsyncCompletedEventArgs subclass. Code in this assembly builds the subclass from the call's raw
' results array plus any exception, the cancellation flag and the caller's user state, and the
' last three pass straight to the base class. Its Result property first calls
' RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of giving a value; only
' then is the first array element converted to the operation's return type. The classes share no
' state, so handlers should check Error and Cancelled before reading Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JalnerelWebServices
    

    ''' <summary>
    ''' Handler shape for the ClientLogIn completion. A method with this signature receives the
    ''' object that finished the call and the typed arguments declared just below, and reads the
    ''' outcome through e.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ClientLogInCompletedEventHandler(ByVal sender As Object, ByVal e As ClientLogInCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientLogInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw outputs of the call as an object array. Only index zero is ever read, and after the
        ''' constructor stores the array nothing in this class writes to it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build these arguments. Handlers just
        ''' receive them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class exposes these three values as Error, Cancelled and UserState. Result
            ' below depends on the first two being set here.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference the caller passed, not a copy. Any later change made to
            ' that array through another reference shows up in Result.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Runs before any cast. A non-null Error is rethrown wrapped in a
                ' TargetInvocationException, and Cancelled set to True raises
                ' InvalidOperationException. A handler that checks neither can therefore fail on
                ' this line rather than get a value.
                Me.RaiseExceptionIfNecessary
                ' Plain reference cast of element zero to String(). Nothing stays Nothing, a
                ' String() comes back as the same array, and an Object() array raises
                ' InvalidCastException even if every element is a string. A Nothing results array
                ' fails with NullReferenceException, and an empty one with
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub LogInVCompletedEventHandler(ByVal sender As Object, ByVal e As LogInVCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogInVCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only slot zero of this array matters to the class. Extra elements are kept but never
        ''' read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same construction contract as the ClientLogIn arguments: results here, and exception,
        ''' cancelled and userState to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds the caller's array reference as it is, with no length or type check at
            ' construction time. Bad input shows up only when Result is read.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' A failure or cancellation recorded in the base throws here, so the cast on the
                ' next line only runs for a call that completed normally.
                Me.RaiseExceptionIfNecessary
                ' Returns the String() found in slot zero without copying it. A handler that edits
                ' the returned array is editing the array stored in these arguments.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub MLogInVCompletedEventHandler(ByVal sender As Object, ByVal e As MLogInVCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MLogInVCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero of this array is expected to carry a single string rather than an array.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Construction mirrors the other argument classes. The base keeps exception, cancelled and
        ''' userState, and only the results array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not validated here. A Nothing or empty array is accepted and fails
            ' later, when Result is read.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call errored or was cancelled. Reading Error or Cancelled first
                ' avoids the exception.
                Me.RaiseExceptionIfNecessary
                ' CType to String of an Object uses Visual Basic conversion, not a plain cast. A
                ' boxed Integer 42 becomes "42", a boxed True becomes "True", and Nothing stays
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub TransferBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As TransferBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransferBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a number that Result converts to Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction as the classes above. Only the array is kept locally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as it is, so a boxed value placed in slot zero later would
            ' still be what Result converts.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed or cancelled call throws here, before any numeric conversion is tried.
                Me.RaiseExceptionIfNecessary
                ' Visual Basic conversion to Integer. A boxed Integer 3 gives 3, a boxed Long 3
                ' narrows to 3, and the string "3" parses to 3. Nothing gives 0, so an empty slot
                ' cannot be told apart from a real zero. A Long above Integer.MaxValue raises
                ' OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub getSenderIDCompletedEventHandler(ByVal sender As Object, ByVal e As getSenderIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSenderIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a String() array for this operation.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Builds the arguments for the getSenderID completion, with the same split between the
        ''' base class and the local array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made, so the array handed in and the one read by Result are the same
            ' object.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws on a recorded error or cancellation, so every caller of Result should be
                ' ready for an exception.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to String(). An empty String() comes back empty, not as Nothing,
                ' so callers should check both Nothing and a zero length.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub MGetSenderIDCompletedEventHandler(ByVal sender As Object, ByVal e As MGetSenderIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MGetSenderIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Unlike getSenderID, this variant's slot zero carries one string, not an array.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor signature as every other argument class here. Only the results
        ''' array is stored locally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored reference is the only state this class adds to the base.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' An error or cancellation stops the read here with an exception.
                Me.RaiseExceptionIfNecessary
                ' Converts slot zero to String. A String comes back unchanged, a boxed number
                ' becomes its text, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub LogInCompletedEventHandler(ByVal sender As Object, ByVal e As LogInCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Array whose first element Result turns into the LogIn string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend scope keeps construction inside this assembly. Exception, cancelled and userState
        ''' are handed to the base as they are.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array as given, with no check on its length.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A recorded error or cancellation is thrown here instead of being returned.
                Me.RaiseExceptionIfNecessary
                ' Conversion to String. A boxed 0 would come back as "0", not as an empty string
                ' or Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub getBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As getBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a numeric value, which Result returns as an Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same construction pattern as the TransferBalance arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array kept by reference. Nothing in this class changes it.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed call throws here before any number is produced, so a returned 0 never
                ' stands for an error.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion of slot zero. A boxed Short 250 gives 250, a Double 2.5
                ' rounds to 2 by banker's rounding, and Nothing gives 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub sendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As sendSMSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only element zero of this array is read, and it is converted to Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Arguments for the sendSMS completion, built the same way as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results reference unchanged.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws when the call failed or was cancelled, so a handler that only wants the
                ' number must guard this read.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. A numeric string such as "15" parses to 15, while a
                ' non-numeric string raises InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub MCreateBatchCompletedEventHandler(ByVal sender As Object, ByVal e As MCreateBatchCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MCreateBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a String() for MCreateBatch.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor as the rest. The base keeps the completion status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The results array is stored without validation.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' An exception or cancellation in the base is thrown here, so the String() cast
                ' below only runs on success.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to String(). Any non-array value in slot zero, a lone String
                ' included, raises InvalidCastException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub CreateBatchCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBatchCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Array whose first element becomes the CreateBatch Integer result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Construction follows the same split between local array and base-class state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the given array reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed or cancelled call throws here rather than yielding 0.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion of slot zero. A boxed Decimal 7 gives 7 and Nothing gives 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateBatchStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBatchStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateBatchStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries the UpdateBatchStatus value that Result reads.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction. Only the array stays in this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is held by reference and never copied.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws on error or cancellation before the conversion runs.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. Rounding applies to fractions, so a boxed 3.5 becomes 4 and
                ' a boxed 2.5 becomes 2.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub isAliveCompletedEventHandler(ByVal sender As Object, ByVal e As isAliveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class isAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a value that Result turns into a Boolean.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Arguments for the isAlive completion, constructed like the others.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results reference as given.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here, so a False from Result means the call completed and
                ' returned false, not that it failed.
                Me.RaiseExceptionIfNecessary
                ' Visual Basic conversion to Boolean. A boxed True stays True, a boxed 0 gives
                ' False, any other boxed number gives True, and Nothing gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetContactsCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a System.Data.DataSet.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction pattern. The DataSet, if any, arrives inside the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array, and so the DataSet object inside it, is held by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on a recorded error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet, returning the same object that sits in slot zero.
                ' Nothing stays Nothing, and any other type, a DataTable included, raises
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SaveAppContactsCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAppContactsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveAppContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element zero of this array becomes the SaveAppContacts string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructed the same way as every other argument class in this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array kept unchanged by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' An error or cancellation surfaces here as an exception.
                Me.RaiseExceptionIfNecessary
                ' String conversion of slot zero. Nothing yields Nothing, so callers should
                ' null-check before using the text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetDeliveryReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveryReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDeliveryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a System.Data.DataTable.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor. Completion status goes to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Throws if the call errored or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataTable. The returned table is the very object in slot zero,
                ' so rows a handler changes are changed in the stored result too.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetDeliveryReportWithAllStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveryReportWithAllStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDeliveryReportWithAllStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries the DataTable for the all-status delivery report.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built like the GetDeliveryReport arguments, with the same parameter order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array as passed.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' A recorded failure or cancellation is thrown before the cast.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataTable. A DataSet in slot zero raises InvalidCastException
                ' rather than yielding its first table.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub returnAllServerIDCompletedEventHandler(ByVal sender As Object, ByVal e As returnAllServerIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class returnAllServerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only the first element of this array is read, as a string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The results reference is kept without copying.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Converts slot zero to String. A non-string value such as a boxed number comes
                ' back as its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub returnAllGroupServerIDCompletedEventHandler(ByVal sender As Object, ByVal e As returnAllGroupServerIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class returnAllGroupServerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero holds the value returned as the group server ID string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Construction matches the returnAllServerID arguments exactly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array held by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' String conversion. Nothing gives Nothing, never an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SaveAppContactGoupCompletedEventHandler(ByVal sender As Object, ByVal e As SaveAppContactGoupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveAppContactGoupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a DataSet for SaveAppContactGoup.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor, with the base holding exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array without validation.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the cast when the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet, so the handler gets the stored object itself and not
                ' a copy.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdatePhoneBookCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePhoneBookCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePhoneBookCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries the UpdatePhoneBook outcome as a value convertible to Boolean.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructed like the other Boolean-result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored unchanged.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' An error or cancellation throws here, so it never shows up as a False result.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion. The string "False" gives False, and a string that is neither
                ' a Boolean word nor a number raises InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub DeleteContact_GroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteContact_GroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteContact_GroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element zero of this array is converted to the DeleteContact_Group Boolean.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the given reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when the base records an error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion. A boxed -1 or 1 both give True, and Nothing gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetLastVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastVersionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero holds the value returned as the GetLastVersion string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same construction as the other String-result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array kept by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call throws here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' String conversion. The text comes back as it is, with no trimming or parsing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a String() for GetUpdate.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built through the same Friend constructor as the rest.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array, whose first element is the returned array itself.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws if the call errored or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to String(). The result may be Nothing or empty, and no copy is
                ' made.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetBatchStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBatchStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries a value that Result converts to Boolean.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction. Completion status lives in the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference unchanged.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Error or cancellation is thrown before the conversion.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion. A boxed 0 gives False and a boxed 5 gives True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub deleteSMSCompletedEventHandler(ByVal sender As Object, ByVal e As deleteSMSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element zero becomes the deleteSMS Integer result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructed like the other Integer-result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array held by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. A boxed True converts to -1 under Visual Basic rules, and a
                ' boxed False to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateMessageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMessageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries the UpdateMessage Integer value.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor signature.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A recorded error or cancellation is thrown here.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. Nothing gives 0 and "42" gives 42.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateMessageWithSenderIdCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMessageWithSenderIdCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateMessageWithSenderIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero holds the Integer result of UpdateMessageWithSenderId.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built the same way as the UpdateMessage arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the given array.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws before conversion if the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion of element zero. A boxed Long beyond the Integer range raises
                ' OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateMessageOrigineCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMessageOrigineCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateMessageOrigineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero holds the UpdateMessageOrigine Integer value.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend construction pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array stored by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failure or cancellation is thrown here.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. A boxed Byte 9 widens to 9.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateMessageChangeStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMessageChangeStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateMessageChangeStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element zero becomes the UpdateMessageChangeStatus Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructed like the other Integer-result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the given reference unchanged.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws on a recorded error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion. The string " 12 " with spaces still parses to 12.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub GetStatusOfBatchCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusOfBatchCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStatusOfBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero carries the GetStatusOfBatch Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is held by reference.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed or cancelled call throws here rather than returning 0.
                Me.RaiseExceptionIfNecessary
                ' Integer conversion of element zero. Nothing gives 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub CheckDateSyncCompletedEventHandler(ByVal sender As Object, ByVal e As CheckDateSyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckDateSyncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot zero is expected to hold a String() for CheckDateSync.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same construction as every class above. Only the array stays local.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results reference without a check.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws when the call errored or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to String(). A single String in slot zero raises
                ' InvalidCastException instead of being wrapped in an array.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
End Namespace
