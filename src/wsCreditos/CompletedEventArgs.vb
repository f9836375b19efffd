' Wraps the outcome of asynchronous web-service calls in the wsCreditos namespace, with one
' event-args type per operation, each derived from AsyncCompletedEventArgs. Code in the same
' assembly builds each instance from the raw reply array, any error, the cancel flag and the
' caller's state token. Handlers then read Result, which first rethrows a stored error or
' cancellation and only then casts element zero of the array to the operation's return type. The
' types share no state with each other; apart from base-class data, each instance holds only its
' own reply array. String results go through Visual Basic's Object-to-String conversion, while
' array results need an object of a compatible array type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    ''' <summary>
    ''' Completion data for the Transaccion_Acualiza_Datos call, whose reply is a single String.
    ''' DebuggerStepThrough makes the debugger step over its members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transaccion_Acualiza_DatosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values as handed to the constructor. Only index 0 is ever read, so any further
        ''' elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create an instance; handlers receive these
        ''' objects rather than build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancel flag and the user state, and exposes them
            ' as Error, Cancelled and UserState, which Result consults before touching the reply.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as passed, not copied, so later changes the caller
            ' makes to that array are visible through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only and computed on each read; nothing is cached, so every read repeats the check
        ''' and the cast.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before any cast: a TargetInvocationException wrapping Error when the call
                ' failed, or InvalidOperationException when it was cancelled. A handler that wants
                ' no exception must test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String follows Visual Basic conversion rules, so a boxed 42
                ' comes back as "42" and a Nothing element comes back as Nothing. A Nothing array
                ' raises NullReferenceException, and an empty one raises IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the class above, but the reply is an array of clsSucursalesClientes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_SucursalesClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Parameter order is results, exception, cancelled, userState; the last three go to the
        ''' base constructor unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read returns the same array object held at index 0, not a fresh copy.
        ''' </summary>
        Public ReadOnly Property Result() As clsSucursalesClientes()
            Get
                Me.RaiseExceptionIfNecessary
                ' For an array target, CType is a reference conversion: a Nothing element yields
                ' Nothing, and an element of any unrelated type throws InvalidCastException
                ' instead of being converted.
                Return CType(Me.results(0),clsSucursalesClientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply type is clsClientesNotas(), the same element type used by
    ''' Consulta_ClienteNotasCompletedEventArgs further down, so code that reads the array can serve
    ''' handlers of both calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Clientes_NombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                ' On a cancelled call this throws even if a reply array was supplied, so results
                ' is never read for a cancelled operation.
                Me.RaiseExceptionIfNecessary
                ' Array covariance lets an array created with a type derived from clsClientesNotas
                ' pass this cast as well.
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Consulta_Estacion_Vales. Its Result is typed clsEstacionesVales(), the
    ''' same type as the qrySIO8_Sel_ValesxDevengar completion type below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Estacion_ValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor; the class offers no way to replace or clear it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsEstacionesVales()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty clsEstacionesVales array comes back unchanged with length zero, which
                ' differs from a Nothing element, which comes back as Nothing.
                Return CType(Me.results(0),clsEstacionesVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape and result type as the Consulta_Estacion_Vales completion type; the code of the
    ''' two is identical apart from the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Sel_ValesxDevengarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState belong to the base class; this class keeps only
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsEstacionesVales()
            Get
                Me.RaiseExceptionIfNecessary
                ' No copy is made, so a handler that changes elements of the returned array
                ' changes what later reads of Result return.
                Return CType(Me.results(0),clsEstacionesVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Consulta_ClienteNotas, returning clsClientesNotas() like the
    ''' Consulta_Clientes_Nombre type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_ClienteNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                ' The check comes first so that a failed call surfaces its stored exception, not
                ' an IndexOutOfRangeException or cast error caused by a missing reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data carrying a clsVentaCombustible array. The Registro_VentaCombustible
    ''' completion type further down returns a String instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Poliza_VentaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsVentaCombustible()
            Get
                Me.RaiseExceptionIfNecessary
                ' If index 0 holds an array of some other element type, for example a clsPoliza
                ' array, InvalidCastException is raised here.
                Return CType(Me.results(0),clsVentaCombustible())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a clsDepositosCapturados array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is what the base class returns from UserState, which lets a
        ''' handler tell apart completions of several calls running at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsDepositosCapturados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsDepositosCapturados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Poliza_Capturada. Result has type clsPoliza(), as do the Proceso_Poliza
    ''' and Proceso_Poliza_V2 completion types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Poliza_CapturadaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPoliza()
            Get
                ' Once this returns without throwing, the getter assumes the array has at least
                ' one element.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data returning clsValidaPreciosActualizados elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Precios_TransmitidosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsValidaPreciosActualizados()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds the whole reply; the individual clsValidaPreciosActualizados
                ' entries are the elements of the array returned here.
                Return CType(Me.results(0),clsValidaPreciosActualizados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a clsValesDelMes array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four arguments in the same order as every other constructor in this file,
        ''' so the code that builds these objects can treat them all alike.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsValesDelMes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsValesDelMes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Cliente_GuardayManeja, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Cliente_GuardayManejaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other String results, a non-string value at index 0 is converted,
                ' not rejected; a value with no conversion to String throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data carrying a clsNotasCapturadas array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_CapturadasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsNotasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the reply element is Nothing, so handlers need to test for
                ' Nothing as well as for length zero.
                Return CType(Me.results(0),clsNotasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data returning clsPolizasEncabezado elements, a different type from the clsPoliza
    ''' arrays of the other poliza completions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Poliza_TransmitidaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasEncabezado()
            Get
                ' Reading Result in the handler of a failed call throws; reading Error instead
                ' does not, and returns the stored exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasEncabezado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Proceso_Poliza, returning clsPoliza().
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                ' Cancellation is checked here too, so no clsPoliza array is returned for a
                ' cancelled call, even if one was supplied.
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Identical in code to the Proceso_Poliza completion type apart from its name; both return
    ''' clsPoliza().
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is by reference, so the array returned is the same instance passed to
                ' the constructor at index 0.
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a clsTiposCuentas array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposCuentasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsTiposCuentas()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply element of the wrong array type throws InvalidCastException on each
                ' read, not only the first, because nothing is cached.
                Return CType(Me.results(0),clsTiposCuentas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data returning a clsReportePoliza array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference; the base constructor has already stored the
            ' error, the cancel flag and the state.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsReportePoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReportePoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result elements are clsqrySIO8_Rep_ListadoNotasCondensado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsqrySIO8_Rep_ListadoNotasCondensado()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element types must match exactly or by inheritance; a reply built with another
                ' element type fails here with InvalidCastException.
                Return CType(Me.results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data returning a clsqryEXVT4120_Sel_Rep_Facturas03 array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsqryEXVT4120_Sel_Rep_Facturas03()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing element, and throws for a Nothing or empty results
                ' array, as in the other classes.
                Return CType(Me.results(0),clsqryEXVT4120_Sel_Rep_Facturas03())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One of the String-returning completion types, alongside Transaccion_Acualiza_Datos,
    ''' Cliente_GuardayManeja and the ones that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_VentaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing rather than an empty string, so callers
                ' comparing the text should handle both.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for qrySIO8_Upd_ValesxDevengar, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Upd_ValesxDevengarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled update throws InvalidOperationException here rather than returning a
                ' String.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for qrySIO8_App_ConsumosVales, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_ConsumosValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Any extra elements after index 0 in results are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Eliminar_Poliza, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Eliminar_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' An error from the call is rethrown wrapped in TargetInvocationException, with
                ' the original exception as InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Registro_Encabezado_Poliza, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Encabezado_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion runs on each read, so a non-string element is converted again
                ' every time Result is read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Registro_Detalle_Poliza, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Detalle_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Same rule as the other String getters: check first, then convert element 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Registro_Enlace_Poliza, the last of the String-returning completion
    ''' types in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Enlace_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws NullReferenceException if results was passed as Nothing, because the
                ' error check above does not look at the array.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
