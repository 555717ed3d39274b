Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SinpeObtenerTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values the proxy collected for the SinpeObtenerToken call, one slot per value:
    ''' 0 is mensaje and 1 is Token. The properties index into it directly, so the array needs
    ''' at least two elements or reading Token throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these arguments; handlers receive them
    ''' through the matching completed event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the cancel flag and the user state that
        ' RaiseExceptionIfNecessary checks before any slot is read.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept as passed, not copied, so later writes to that array
        ' show through every property.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' mensaje returns slot 0 only after the base check passes. When the call succeeded but the
    ''' slot is Nothing, the property returns Nothing rather than throwing, so a handler should test
    ''' for Nothing before calling String members on the value.
    ''' </summary>
    Public ReadOnly Property mensaje() As String
        Get
            ' Must run before the slot is read. If the call failed it throws a
            ' TargetInvocationException wrapping Error, and if the call was cancelled it
            ' throws InvalidOperationException, so a failed call never yields a partly filled
            ' result.
            Me.RaiseExceptionIfNecessary
            ' CType throws InvalidCastException if the slot holds something that cannot
            ' convert to String; a Nothing slot comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Token reads slot 1 independently of mensaje. Neither property caches anything, so each read
    ''' repeats the check and the conversion and returns whatever the shared array holds at that
    ''' moment.
    ''' </summary>
    Public ReadOnly Property Token() As String
        Get
            ' The base check tests Error before Cancelled. A call that both failed and was
            ' cancelled therefore throws TargetInvocationException, with Error as its
            ' InnerException, and not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Reading this on a failed or cancelled call throws, so a handler should test
            ' Error and Cancelled first if it must not throw.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SinpeConsultarPagoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is mensaje and slot 1 is Sinpes, the same layout as SinpeObtenerToken; Sinpes
    ''' comes back as a single String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This constructor has the same shape as the one in SinpeObtenerToken. The array is stored
    ''' after the base constructor has recorded the outcome, and nothing checks its length or
    ''' content, so a wrong layout only shows up when a property is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception, or True for cancelled, makes every property of this instance
        ' throw. Only exception Nothing together with cancelled False lets the slots be read.
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here. The first property read that gets past the exception
        ' check then throws NullReferenceException.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 carries mensaje in all four Sinpe classes, so a helper that reads the message can
    ''' rely on index 0 for any of them.
    ''' </summary>
    Public ReadOnly Property mensaje() As String
        Get
            ' The check reads Error and Cancelled, which the base class exposes as read-only. Its
            ' outcome is fixed when the instance is built and is the same on every read.
            Me.RaiseExceptionIfNecessary
            ' CType passes a Nothing slot through unchanged, so a successful call can still yield
            ' Nothing here.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Sinpes is declared as String even though the name is plural. Any list inside it must be
    ''' split or parsed by the caller, because this class returns the slot as it stands.
    ''' </summary>
    Public ReadOnly Property Sinpes() As String
        Get
            ' The check runs first, so a failed or cancelled call reports its own exception even
            ' when the array is Nothing or too short. In that case the array is never touched.
            Me.RaiseExceptionIfNecessary
            ' This reads slot 1, so the array must have at least two elements for the read to
            ' succeed.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SinpeVincularPagoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, so a one-element array is enough for this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only mensaje is exposed, so an array of any length from one upward works. Extra elements are
    ''' ignored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The outcome is forwarded so that the base Error, Cancelled and UserState properties can
        ' report it to the handler.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as a field rather than unpacked, so slot conversion is deferred until
        ' a property is read. A value of the wrong type fails only when mensaje is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' mensaje is the only result value of this class. A handler that needs to judge success has
    ''' only this text and the base Error to go on.
    ''' </summary>
    Public ReadOnly Property mensaje() As String
        Get
            ' If Cancelled is True this throws InvalidOperationException, even when slot 0 holds a
            ' value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SinpeDesvincularPagoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as SinpeVincularPago; mensaje is the only value exposed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The shape is identical to SinpeVincularPagoCompletedEventArgs, so code written for one can
    ''' serve the other with only the argument type changed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This reads slot 0, the only slot in this class. A Nothing there comes back as Nothing.
    ''' </summary>
    Public ReadOnly Property mensaje() As String
        Get
            ' On a failed call the thrown TargetInvocationException wraps Error, so the underlying
            ' cause is found in its InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _TestURLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads slot 0; there is no message slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState goes to the base class and is returned unchanged by UserState. A handler can use
    ''' it to tell apart several _TestURL calls that are pending at the same time.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The value is named Result rather than mensaje. Message-reading code shared with the Sinpe
    ''' classes must therefore use a different member here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String also converts boxed primitives. A boxed Integer 7 in the
            ' slot would come back as "7" rather than throw.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _TestDataBaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as _TestURL.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This follows the same single-slot construction as _TestURL. No property of this class
    ''' touches an index above 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0. A non-convertible reference type in the slot throws
    ''' InvalidCastException when read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The check must stay ahead of the index. Moving it after the read would let a short
            ' or Nothing array mask the real Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EjecutarQueryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read. Any rows-affected count is exposed by EjecutarQuery2, not here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor stores the array without inspecting it, so a longer array built for
    ''' EjecutarQuery2 would still work here because only index 0 is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This Result has the same name and slot as Result in EjecutarQuery2, so handlers that read
    ''' only Result can treat the two alike.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' If the slot holds a DataSet or another reference type that has no String conversion,
            ' CType throws InvalidCastException here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EjecutarQuery2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is RegAfectados, so the array needs two elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Two slots are read. With a one-element array, Result still works but RegAfectados throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result and RegAfectados can be read in either order, because neither changes the array.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' RegAfectados is converted again on every read, so a conversion failure repeats on every
    ''' access. A boxed Double is rounded half to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public ReadOnly Property RegAfectados() As Integer
        Get
            ' Because of this check, OverflowException or InvalidCastException from the count can
            ' only arise on a call that succeeded.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to 0, because VB turns Nothing into the default of a
            ' value type. A zero count therefore cannot be told apart from a missing one. A
            ' boxed value of another numeric type or a numeric string is converted rather than
            ' rejected, and a value outside the Integer range throws OverflowException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetScalarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The order is the reverse of the Sinpe classes: slot 0 is the value and slot 1 is
    ''' mensaje. Reading mensaje from slot 0 by habit returns the scalar instead.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' mensaje needs a two-element array, but if only Result is read, one element is enough.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This is the one property in the file that performs no conversion. It never throws
    ''' InvalidCastException, and the type check moves to the caller's own cast.
    ''' </summary>
    Public ReadOnly Property Result() As Object
        Get
            ' The slot is returned as is. A caller that casts a Nothing result to a value type
            ' gets that type's default, so CInt(Nothing) gives 0 and a missing scalar looks like
            ' zero.
            Me.RaiseExceptionIfNecessary
            ' The CType to Object converts nothing. The caller gets whatever type was
            ' deserialized, or Nothing, and must cast it.
            Return CType(Me.results(0),Object)
        End Get
    End Property
    
    ''' <summary>
    ''' mensaje is read from slot 1 here, not from slot 0 as in the Sinpe classes.
    ''' </summary>
    Public ReadOnly Property mensaje() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' On a failed call this throws before the slot is read, so the message text is never
            ' available alongside an exception.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDataJasonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is TablaJason; both are plain strings.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Both properties read fixed slots, so the array must hold two elements for TablaJason to be
    ''' readable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result sits in slot 0, ahead of the table text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' TablaJason is returned as raw text. Parsing it into rows is left to the caller, and parse
    ''' errors surface there, not in this class.
    ''' </summary>
    Public ReadOnly Property TablaJason() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' This reads slot 1, so a one-element array throws IndexOutOfRangeException here after
            ' the check passes.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _CARGACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result reads the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0. Nothing passes through as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HHCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is miDataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Two slots are used, a String then a DataSet. The array's element type is Object, so both
    ''' kinds fit in it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result reads slot 0 and is unaffected by what slot 1 holds.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' miDataSet is cast, not converted. A slot holding any type other than DataSet or a subclass
    ''' of it throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property miDataSet() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet instance held in the slot, not a copy. Every read returns
            ' the same object, so changes made by one reader are seen by the next. A Nothing
            ' slot returns Nothing.
            Return CType(Me.results(1),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DecargaParcialTestCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: 0 Result, 1 miTipoBaseDatos, 2 miFormaFecha. Reading miFormaFecha needs a
    ''' three-element array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This class has three slots. The exception check and the index are independent, so with a
    ''' two-element array Result and miTipoBaseDatos work while miFormaFecha throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is slot 0, ahead of the two descriptive strings.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' miTipoBaseDatos is a plain String, not an enumeration. Comparing it against known values is
    ''' left to the caller.
    ''' </summary>
    Public ReadOnly Property miTipoBaseDatos() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    ''' <summary>
    ''' miFormaFecha is returned as text. Applying it to parse or format dates is the caller's task.
    ''' </summary>
    Public ReadOnly Property miFormaFecha() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 is the highest read in this class.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DecargaParcialFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is fsArchivo, the byte payload.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This is the two-slot layout, a String followed by a byte array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result reads slot 0 and does not depend on whether fsArchivo is present.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' fsArchivo is cast to Byte(). A slot holding a String is not turned into bytes; the cast
    ''' throws InvalidCastException instead.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the array held in the slot itself. Writing into the returned bytes
            ' changes what later reads of fsArchivo return. A Nothing slot gives Nothing
            ' rather than an empty array.
            Return CType(Me.results(1),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DecargaParcialFileConectorClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as DecargaParcialFile: Result, then fsArchivo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The layout matches DecargaParcialFile, so a handler written for that class needs only a
    ''' change of argument type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Each read returns the same array instance. Two handlers that read fsArchivo share it, and a
    ''' change made by one is seen by the other.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DecargaParcialFileVerificaLicenciaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as DecargaParcialFile: Result, then fsArchivo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This is also the Result then fsArchivo layout, so the indexes are 0 and 1 as in the other
    ''' DecargaParcial classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' The length of the returned array is whatever was placed in the slot. This class neither
    ''' checks nor trims it.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so check for it before reading Length.
            Return CType(Me.results(1),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConectorClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result reads the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The value name is Result, and the base class offers the remaining state.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _DESCARGACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction. No index above 0 is ever read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' On a cancelled call this throws InvalidOperationException before slot 0 is touched.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Recarga_InvCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is QueryRecargasEncDet, returned as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses two slots, Result then QueryRecargasEncDet, both Strings.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' QueryRecargasEncDet is returned as a plain String from slot 1. This class neither checks its
    ''' content nor runs it.
    ''' </summary>
    Public ReadOnly Property QueryRecargasEncDet() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' This reads slot 1, so a one-element array throws IndexOutOfRangeException here while
            ' Result still works.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Recarga_Inv_OkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result is exposed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is converted from slot 0 on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Actualizar_DatosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is QueryActualizarDatos.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses two slots, with the same indexes as the ConectorCliente variant below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' QueryActualizarDatos is returned as text from slot 1. Any use of it is up to the caller.
    ''' </summary>
    Public ReadOnly Property QueryActualizarDatos() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Actualizar_Datos_ConectorClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout and property names as _PC_HH_Actualizar_DatosCompletedEventArgs, so
    ''' handlers for both calls read the same indexes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The construction is the same as _PC_HH_Actualizar_Datos, so nothing here tells the two
    ''' outcomes apart except the class type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' This reads slot 1 as in the sibling class. Keep both in step if either layout changes.
    ''' </summary>
    Public ReadOnly Property QueryActualizarDatos() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Actualizar_Datos_OkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result reads the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is slot 0. Nothing is returned as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class _PC_HH_Inv_PreventaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as _PC_HH: Result in slot 0 and a DataSet in slot 1, handed back by
    ''' reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses two slots, a String and then a DataSet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' A slot holding something other than a DataSet throws InvalidCastException rather than
    ''' returning Nothing.
    ''' </summary>
    Public ReadOnly Property miDataSet() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Fin_CONECTOR_CLIENTE_CARGACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is Result and slot 1 is Finalizado.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses two slots, a String and then a Boolean flag.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result can be read on its own even when slot 1 is missing, as long as slot 0 exists.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Finalizado converts through CType to Boolean. A boxed Integer 1 reads as True and a boxed 0
    ''' as False.
    ''' </summary>
    Public ReadOnly Property Finalizado() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to False, so a missing flag reads as not finished. A
            ' boxed string such as "True" is converted by CType, while an unparseable one
            ' throws InvalidCastException.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EjecutarConectorClienteManualCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result reads the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SincronizarLiquidacion2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction. No index above 0 is ever read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is converted from slot 0 on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetStatusPedidosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the DataSet itself; there is no accompanying message string.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, holding a DataSet rather than a String.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result here is a DataSet in slot 0, whereas _PC_HH keeps its DataSet in slot 1 behind a
    ''' Result string.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the instance from the slot, not a copy, so every handler reading it
            ' shares one DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UploadFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result is exposed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFileListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a DataTable; there is no message slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, holding a DataTable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This is a cast to DataTable. A DataSet in the slot is not unwrapped to one of its tables;
    ''' the cast throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so check it before reading Rows.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DownloadFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the file bytes directly; unlike the DecargaParcial classes there is no
    ''' Result string before them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, holding the bytes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a byte array here, while Result is a String in every other file class that carries
    ''' bytes.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The bytes sit at index 0 here but at index 1 in the classes that also carry
            ' Result. Code copied between those classes must change the index.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UPGRADE_APPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-slot layout like DecargaParcialFile: Result in slot 0 and fsArchivo in slot 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This is the two-slot layout, Result then fsArchivo.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' fsArchivo is read from slot 1. A one-element array throws IndexOutOfRangeException here
    ''' after the check passes.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UploadFileAppCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot layout; Result is the only value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This uses the single-slot construction, and only Result reads the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DocumentoElectronicoFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Six slots: 0 Result, 1 fsArchivo, 2 NumDocumentoElectronico, 3 ClaveNumericaDocumento, 4
    ''' CodigoRespuesta, 5 DescripcionRespuesta. Reading DescripcionRespuesta needs a
    ''' six-element array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each property reruns the exception check, so reading all six values on a failed call
    ''' throws on the first one read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The array is stored without a length check. The six properties each read their own
        ' index, so a short array only breaks the properties above its length.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is slot 0, ahead of the bytes and the four document fields.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' fsArchivo is slot 1 and is returned as the same instance on every read.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Byte())
        End Get
    End Property
    
    ''' <summary>
    ''' Index 2 here. VerificarDocumento keeps the same value at index 0, because it has no
    ''' Result or fsArchivo before it.
    ''' </summary>
    Public ReadOnly Property NumDocumentoElectronico() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    ''' <summary>
    ''' ClaveNumericaDocumento is slot 3 here and slot 1 in VerificarDocumento.
    ''' </summary>
    Public ReadOnly Property ClaveNumericaDocumento() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),String)
        End Get
    End Property
    
    ''' <summary>
    ''' CodigoRespuesta is a String. Comparing it numerically needs the caller's own parse.
    ''' </summary>
    Public ReadOnly Property CodigoRespuesta() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(4),String)
        End Get
    End Property
    
    ''' <summary>
    ''' DescripcionRespuesta reads index 5, the highest. With a five-element array the other five
    ''' properties work and only this one throws IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property DescripcionRespuesta() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(5),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class VerificarDocumentoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The same four document fields as DocumentoElectronicoFile, shifted down by two: 0
    ''' NumDocumentoElectronico, 1 ClaveNumericaDocumento, 2 CodigoRespuesta, 3
    ''' DescripcionRespuesta. There is no Result property.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This class uses four slots with no Result or bytes ahead of them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 here but slot 2 in DocumentoElectronicoFile; the indexes must not be copied
    ''' between the two classes.
    ''' </summary>
    Public ReadOnly Property NumDocumentoElectronico() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' ClaveNumericaDocumento reads slot 1 here, not slot 3 as in DocumentoElectronicoFile.
    ''' </summary>
    Public ReadOnly Property ClaveNumericaDocumento() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 in this class holds CodigoRespuesta, while in DocumentoElectronicoFile slot 2 is
    ''' NumDocumentoElectronico.
    ''' </summary>
    Public ReadOnly Property CodigoRespuesta() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    Public ReadOnly Property DescripcionRespuesta() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Highest index read, so the array must hold four elements or this throws
            ' IndexOutOfRangeException after the exception check passes.
            Return CType(Me.results(3),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CopiarFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds one slot. Result reads index 0 and no other index is read, so extra elements are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String from slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SubirFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds one slot, read only by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is converted from slot 0 on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetPathURL_IISCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds one slot, read only by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a String. A Nothing slot passes through as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TraerLogDescargaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds two slots, Result then fsArchivo, the same indexes as DecargaParcialFile.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' fsArchivo is slot 1 and is returned as the same array instance on every read.
    ''' </summary>
    Public ReadOnly Property fsArchivo() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EnviosPorChequearCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds two String slots, Result at index 0 and resultado at index 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' resultado reads slot 1 while Result reads slot 0. The names look alike, so check which index
    ''' is meant before swapping them.
    ''' </summary>
    Public ReadOnly Property resultado() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ABRIR_LIQUIDACIONES2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds one slot, read only by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is converted from slot 0 on each read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' A handler of this type receives the Sinpe token arguments and can read mensaje and Token once
''' Error is Nothing and Cancelled is False. sender is typed Object and must be cast before use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SinpeObtenerTokenCompletedEventHandler(ByVal sender As Object, ByVal e As SinpeObtenerTokenCompletedEventArgs)

''' <summary>
''' A handler gets mensaje and Sinpes. Reading either one on a failed call throws, so test Error
''' first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SinpeConsultarPagoCompletedEventHandler(ByVal sender As Object, ByVal e As SinpeConsultarPagoCompletedEventArgs)

''' <summary>
''' The arguments carry only mensaje besides the base state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SinpeVincularPagoCompletedEventHandler(ByVal sender As Object, ByVal e As SinpeVincularPagoCompletedEventArgs)

''' <summary>
''' The arguments carry only mensaje. The delegate mirrors SinpeVincularPagoCompletedEventHandler in
''' shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SinpeDesvincularPagoCompletedEventHandler(ByVal sender As Object, ByVal e As SinpeDesvincularPagoCompletedEventArgs)

''' <summary>
''' A handler reads Result, a String from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _TestURLCompletedEventHandler(ByVal sender As Object, ByVal e As _TestURLCompletedEventArgs)

''' <summary>
''' A handler reads Result. The signature matches _TestURLCompletedEventHandler apart from the
''' argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _TestDataBaseCompletedEventHandler(ByVal sender As Object, ByVal e As _TestDataBaseCompletedEventArgs)

''' <summary>
''' A handler gets Result only and has no affected-row count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EjecutarQueryCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarQueryCompletedEventArgs)

''' <summary>
''' A handler gets Result and RegAfectados. The count is an Integer, so a Nothing slot reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EjecutarQuery2CompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarQuery2CompletedEventArgs)

''' <summary>
''' A handler gets Result typed as Object and must cast it, plus mensaje from slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetScalarCompletedEventHandler(ByVal sender As Object, ByVal e As GetScalarCompletedEventArgs)

''' <summary>
''' A handler gets Result and TablaJason as two Strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDataJasonCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataJasonCompletedEventArgs)

''' <summary>
''' This takes the base AsyncCompletedEventArgs, so a handler gets no result values, only Error,
''' Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Version_HH_3600CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' A handler reads Result, the single String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _CARGACompletedEventHandler(ByVal sender As Object, ByVal e As _CARGACompletedEventArgs)

''' <summary>
''' A handler gets Result and miDataSet. The DataSet is shared by every handler that reads it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HHCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HHCompletedEventArgs)

''' <summary>
''' A handler gets three Strings from slots 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DecargaParcialTestCompletedEventHandler(ByVal sender As Object, ByVal e As DecargaParcialTestCompletedEventArgs)

''' <summary>
''' A handler gets Result and the fsArchivo bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DecargaParcialFileCompletedEventHandler(ByVal sender As Object, ByVal e As DecargaParcialFileCompletedEventArgs)

''' <summary>
''' This has the same argument layout as DecargaParcialFileCompletedEventHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DecargaParcialFileConectorClienteCompletedEventHandler(ByVal sender As Object, ByVal e As DecargaParcialFileConectorClienteCompletedEventArgs)

''' <summary>
''' This also carries Result and fsArchivo at indexes 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DecargaParcialFileVerificaLicenciaCompletedEventHandler(ByVal sender As Object, ByVal e As DecargaParcialFileVerificaLicenciaCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConectorClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ConectorClienteCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _DESCARGACompletedEventHandler(ByVal sender As Object, ByVal e As _DESCARGACompletedEventArgs)

''' <summary>
''' A handler gets Result and QueryRecargasEncDet as Strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Recarga_InvCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Recarga_InvCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Recarga_Inv_OkCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Recarga_Inv_OkCompletedEventArgs)

''' <summary>
''' A handler gets Result and QueryActualizarDatos.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Actualizar_DatosCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Actualizar_DatosCompletedEventArgs)

''' <summary>
''' The layout matches _PC_HH_Actualizar_DatosCompletedEventHandler, and only the argument type
''' differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Actualizar_Datos_ConectorClienteCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Actualizar_Datos_ConectorClienteCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Actualizar_Datos_OkCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Actualizar_Datos_OkCompletedEventArgs)

''' <summary>
''' A handler gets Result and a shared DataSet, as for _PC_HH.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub _PC_HH_Inv_PreventaCompletedEventHandler(ByVal sender As Object, ByVal e As _PC_HH_Inv_PreventaCompletedEventArgs)

''' <summary>
''' This takes the base AsyncCompletedEventArgs with no result values. Fin_CONECTOR_CLIENTE_CARGA,
''' by contrast, also carries Result and Finalizado.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Start_CONECTOR_CLIENTE_CARGACompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' A handler gets Result and Finalizado. A Nothing flag reads as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Fin_CONECTOR_CLIENTE_CARGACompletedEventHandler(ByVal sender As Object, ByVal e As Fin_CONECTOR_CLIENTE_CARGACompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EjecutarConectorClienteManualCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarConectorClienteManualCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SincronizarLiquidacion2CompletedEventHandler(ByVal sender As Object, ByVal e As SincronizarLiquidacion2CompletedEventArgs)

''' <summary>
''' A handler gets a DataSet directly as Result, with no message string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetStatusPedidosCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusPedidosCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UploadFileCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileCompletedEventArgs)

''' <summary>
''' A handler gets a DataTable as Result and must check it for Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetFileListCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileListCompletedEventArgs)

''' <summary>
''' A handler gets the bytes as Result at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DownloadFileCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadFileCompletedEventArgs)

''' <summary>
''' A handler gets Result and fsArchivo, like the DecargaParcial file handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UPGRADE_APPCompletedEventHandler(ByVal sender As Object, ByVal e As UPGRADE_APPCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UploadFileAppCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileAppCompletedEventArgs)

''' <summary>
''' A handler can read six values. Reading any of them on a failed call throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DocumentoElectronicoFileCompletedEventHandler(ByVal sender As Object, ByVal e As DocumentoElectronicoFileCompletedEventArgs)

''' <summary>
''' A handler can read four document values at indexes 0 to 3, and there is no Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub VerificarDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As VerificarDocumentoCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CopiarFileCompletedEventHandler(ByVal sender As Object, ByVal e As CopiarFileCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SubirFileCompletedEventHandler(ByVal sender As Object, ByVal e As SubirFileCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetPathURL_IISCompletedEventHandler(ByVal sender As Object, ByVal e As GetPathURL_IISCompletedEventArgs)

''' <summary>
''' A handler gets Result and fsArchivo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub TraerLogDescargaCompletedEventHandler(ByVal sender As Object, ByVal e As TraerLogDescargaCompletedEventArgs)

''' <summary>
''' A handler gets Result and resultado, two Strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EnviosPorChequearCompletedEventHandler(ByVal sender As Object, ByVal e As EnviosPorChequearCompletedEventArgs)

''' <summary>
''' A handler reads Result only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABRIR_LIQUIDACIONES2CompletedEventHandler(ByVal sender As Object, ByVal e As ABRIR_LIQUIDACIONES2CompletedEventArgs)
