' Each class below carries the outcome of one completed asynchronous call to the web service: the
' object that finishes the call passes in the raw result array, any exception, a cancelled flag
' and the caller's user state. The base AsyncCompletedEventArgs keeps the last three and exposes
' them as Error, Cancelled and UserState, while each class keeps the array in its own private
' field. A handler reads Result, which first calls RaiseExceptionIfNecessary and only then casts
' element 0 of the array to the class's declared type. So a handler should check Error or
' Cancelled before reading Result, or be ready to catch.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsWelridor

    ''' <summary>
    ''' The class attributes change no runtime behaviour. DebuggerStepThroughAttribute makes the
    ''' debugger step over these members, so breakpoints set inside them are not hit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qry_Guardar_Conciliacion_DetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the array exactly as the constructor received it. Only index 0 is ever read, so
        ''' any further elements are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend limits construction to code in the same assembly. Handlers receive instances but
        ''' cannot build them from another assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Exception, cancelled and userState go to the base class, which is where
            ' RaiseExceptionIfNecessary later reads them from.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, not a copy, so a change the caller makes to the array
            ' afterwards shows through Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' This is the only Result whose type is String rather than an array of records.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' If Error is set, this throws a TargetInvocationException that wraps it. If Error
                ' is Nothing but Cancelled is True, it throws InvalidOperationException. In either
                ' case results is never touched.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives back Nothing; an element of another type raises
                ' InvalidCastException. An empty array raises IndexOutOfRangeException, and a
                ' Nothing array raises NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its Result has the same element type as the one in the class that follows and in several
    ''' later classes, so a handler written for one of them can take any of these results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXVT2130_App_PolizasEncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' One slot is filled per completed call. The field is private, so Result is the only way
        ''' out.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructed with the same four arguments, in the same order, as every other class in
        ''' this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' For example, a call that completes with results = {arr}, where arr holds three records,
        ''' gives back that same three-element arr.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                ' The guard runs on every read, so reading Result twice on a failed call throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' The cast takes the array as stored; its individual records are not checked here.
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Mirrors the class above, including its Result type; only the class name tells the two
    ''' outcomes apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXVT2130_App_PolizasDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The whole array of the response stays alive as long as this instance does.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' userState reaches the handler through the inherited UserState property. It lets
        ''' overlapping calls be told apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                ' If the call was cancelled and also carries an error, the error wins, because
                ' Error is checked first.
                Me.RaiseExceptionIfNecessary
                ' When the service returns no records, this yields Nothing or an empty array,
                ' whichever was stored; callers should handle both.
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shares its Result type with the next class, so both outcomes can be bound to the same
    ''' display or processing code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qrySIO_App_CargaPolizasExternas_CobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The exception argument may be Nothing for a successful call; then only cancelled decides
        ''' whether Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqrySIO_App_CargaPolizasExternas()
            Get
                ' Properties that do not go through this guard, such as UserState, can still be
                ' read safely when the call failed.
                Me.RaiseExceptionIfNecessary
                ' The array cast is covariant, so an array whose elements derive from
                ' clsqrySIO_App_CargaPolizasExternas also passes this CType.
                Return CType(Me.results(0),clsqrySIO_App_CargaPolizasExternas())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the same result shape as the class above, under a different class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qrySIO_App_CargaPolizasExternasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Nothing in the constructor validates the array; problems only show up when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqrySIO_App_CargaPolizasExternas()
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException, not a
                ' wrapped error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_App_CargaPolizasExternas())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shares the Result type with the next class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2130_Sel_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The same argument order holds here, which matters for any code that builds these classes
        ''' positionally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2130_Sel_Poliza()
            Get
                ' The guard keeps a stale or partial array from being returned after a failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2130_Sel_Poliza())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its Result type is declared on the class above, despite the different name prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXVT2135_Sel_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The element type comes from the class above, not a type of its own.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC2130_Sel_Poliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2130_Sel_Poliza())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsqryEXCC2020_LetraFolio records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_LetraFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A handler typically loops over this array, which means a Nothing result must be checked
        ''' before the loop starts.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC2020_LetraFolio()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_LetraFolio())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Several classes here, including this one, return clsqryEXCC2020_ValidacionRegistro arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ValidacionRegistroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                ' The same CType rules apply: Nothing passes through, and a mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsqryEXCC2020_FacturasEnc records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_FacturasEncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The declared type here is the record type clsqryEXCC2020_FacturasEnc().
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC2020_FacturasEnc()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_FacturasEnc())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its Result type is separate from the one in the clsqryEXCC2020_LetraFolio class, even though
    ''' the names are close.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_LetraFolio_NotaCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_LetraFolio_NotaCredito()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to the NotaCredito variant of the record type; an array of the plain
                ' LetraFolio type would fail here unless that type derived from it.
                Return CType(Me.results(0),clsqryEXCC2020_LetraFolio_NotaCredito())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shares its Result type with the class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaclienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_Consultacliente()
            Get
                Me.RaiseExceptionIfNecessary
                ' The record type is clsqryEXCC2020_Consultacliente, the same one the next class
                ' returns.
                Return CType(Me.results(0),clsqryEXCC2020_Consultacliente())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Differs from the class above only in name; Result has the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaclienteXNombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_Consultacliente()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_Consultacliente())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result here is an array of clsEmpresas records, not a type with the clsqry prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaEmpresasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsEmpresas()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array comes back as stored, so the order of the elements is whatever the
                ' response held.
                Return CType(Me.results(0),clsEmpresas())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsEstatus records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaEstatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsEstatus()
            Get
                Me.RaiseExceptionIfNecessary
                ' The handler gets the same array reference on every read, so changes a handler
                ' makes are seen by later reads.
                Return CType(Me.results(0),clsEstatus())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsqryEXCC2020_ConsultaFilial records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaFilialCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ConsultaFilial()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ConsultaFilial())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsqryEXCC2020_ConsultaTipoNota records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaTipoNotaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ConsultaTipoNota()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ConsultaTipoNota())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shares the clsqry_Conciliacion_dia result type with the class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qry_Conciliacion_diaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqry_Conciliacion_dia()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqry_Conciliacion_dia())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Has the same Result type as the class above, so code that handles one handles both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qry_Conciliacion_dia_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqry_Conciliacion_dia()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqry_Conciliacion_dia())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an array of clsMonitoreoMovimientos records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qry_Monitoreo_MovimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsMonitoreoMovimientos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsMonitoreoMovimientos())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The method-style name differs from its Result type, clsqryEXCC2020_NotasCredito.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_ConsultaNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_NotasCredito()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_NotasCredito())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This class and the five that follow all return clsqryEXCC2020_ValidacionRegistro arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_GuardaEncabezadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The Result type is the same as for the save classes around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_EliminaDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Shares the ValidacionRegistro result type with the neighbouring classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_GuardaDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same result shape as the classes just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_GuardaMovimientosDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Its Result type matches the class above, so one handler routine can serve both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_UpdateMovimientosDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The last class follows the same pattern: it guards on Error and Cancelled, then casts
    ''' element 0 to a clsqryEXCC2020_ValidacionRegistro array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class qryEXCC2020_Layout_NotasCredCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                ' As everywhere in this file, only results(0) is read, and it is cast straight to
                ' the declared type.
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class

End Namespace
