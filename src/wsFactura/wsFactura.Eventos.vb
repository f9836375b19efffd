' Declares a series of public events on a SOAP-over-HTTP client proxy, each typed by its own
' delegate so that a handler receives the arguments specific to that operation. The class is
' partial, so these events belong to the same type as its other parts. Only code inside that type
' can raise them with RaiseEvent; outside code can only attach or detach handlers through
' AddHandler, RemoveHandler or a WithEvents field.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura

    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event is backed by a multicast delegate, so handlers run in the order they were
        ''' attached. An exception thrown by one handler stops the handlers after it from running.
        ''' Raising an event that has no handlers attached does nothing.
        ''' </summary>
        Public Event BuscaClientesCompleted As BuscaClientesCompletedEventHandler

        Public Event ListaCiudadesCompleted As ListaCiudadesCompletedEventHandler

        Public Event ObtieneDireccionesCompleted As ObtieneDireccionesCompletedEventHandler

        Public Event ObtieneCorreosCompleted As ObtieneCorreosCompletedEventHandler

        Public Event ObtieneCorreosCBCompleted As ObtieneCorreosCBCompletedEventHandler

        Public Event ObtieneClienteCompleted As ObtieneClienteCompletedEventHandler

        ''' <summary>
        ''' This event keeps its own handler list, separate from ObtieneClienteCompleted. A handler
        ''' attached to one of them never receives the other.
        ''' </summary>
        Public Event ObtieneClienteSIO8Completed As ObtieneClienteSIO8CompletedEventHandler

        Public Event ObtieneEmpresaCompleted As ObtieneEmpresaCompletedEventHandler

        ''' <summary>
        ''' EmiteFacturaCompleted and EmiteFacturaWEBCompleted are separate events. Code that must
        ''' react to both has to subscribe to each one.
        ''' </summary>
        Public Event EmiteFacturaCompleted As EmiteFacturaCompletedEventHandler

        Public Event ObtieneTicketCompleted As ObtieneTicketCompletedEventHandler

        Public Event GuardaFacturaCompleted As GuardaFacturaCompletedEventHandler

        Public Event GuardaFacturaCreditoCompleted As GuardaFacturaCreditoCompletedEventHandler

        Public Event ListaTiposCompleted As ListaTiposCompletedEventHandler

        Public Event ObtieneHistorialFacturaCompleted As ObtieneHistorialFacturaCompletedEventHandler

        Public Event ObtieneDetalleHistorialFacturaCompleted As ObtieneDetalleHistorialFacturaCompletedEventHandler

        ''' <summary>
        ''' Likewise, ObtieneHistorialFacturaWEBCompleted is distinct from
        ''' ObtieneHistorialFacturaCompleted, and each needs its own handler.
        ''' </summary>
        Public Event ObtieneHistorialFacturaWEBCompleted As ObtieneHistorialFacturaWEBCompletedEventHandler

        Public Event ObtieneDatosFacturaImpCompleted As ObtieneDatosFacturaImpCompletedEventHandler

        Public Event RegistrarMovimientosCompleted As RegistrarMovimientosCompletedEventHandler

        Public Event AltaClienteCompleted As AltaClienteCompletedEventHandler

        Public Event AltaSoloClienteCompleted As AltaSoloClienteCompletedEventHandler

        Public Event AltaDireccionCompleted As AltaDireccionCompletedEventHandler

        Public Event ModificaDireccionCompleted As ModificaDireccionCompletedEventHandler

        Public Event AltaCorreoCompleted As AltaCorreoCompletedEventHandler

        Public Event ModificaCorreosCompleted As ModificaCorreosCompletedEventHandler

        Public Event AltaCorreoIndCompleted As AltaCorreoIndCompletedEventHandler

        Public Event ModificaClienteCompleted As ModificaClienteCompletedEventHandler

        Public Event AgregarEnvioCompleted As AgregarEnvioCompletedEventHandler

        ''' <summary>
        ''' ObtenerArchivoCompleted and ObtenerArchivoZIPCompleted also keep independent handler
        ''' lists.
        ''' </summary>
        Public Event ObtenerArchivoCompleted As ObtenerArchivoCompletedEventHandler

        Public Event ObtenerArchivoZIPCompleted As ObtenerArchivoZIPCompletedEventHandler

        Public Event CrearXMLPDFCompleted As CrearXMLPDFCompletedEventHandler

        Public Event EmiteFacturaWEBCompleted As EmiteFacturaWEBCompletedEventHandler

        Public Event CancelarFacturaCompleted As CancelarFacturaCompletedEventHandler

        Public Event RegenerarFacturaCompleted As RegenerarFacturaCompletedEventHandler

        Public Event EliminaDireccionesCompleted As EliminaDireccionesCompletedEventHandler

        Public Event EliminaCorreosCompleted As EliminaCorreosCompletedEventHandler

        Public Event ReenviarFacturaCompleted As ReenviarFacturaCompletedEventHandler

        Public Event BorrarPDFCompleted As BorrarPDFCompletedEventHandler

        Public Event ObtienePermisosFacCompleted As ObtienePermisosFacCompletedEventHandler

        Public Event ObtenerPermisosEspecialesCompleted As ObtenerPermisosEspecialesCompletedEventHandler

        Public Event ObtieneConfEstCompleted As ObtieneConfEstCompletedEventHandler

        ''' <summary>
        ''' The permission events come in add and remove pairs, each with its own handler list. A
        ''' caller that tracks both changes must attach a handler to each event in the pair.
        ''' </summary>
        Public Event AgregaPermisoEstacionCompleted As AgregaPermisoEstacionCompletedEventHandler

        Public Event QuitarPermisoEstacionCompleted As QuitarPermisoEstacionCompletedEventHandler

        Public Event AgregaPermisoCompleted As AgregaPermisoCompletedEventHandler

        Public Event QuitarPermisoCompleted As QuitarPermisoCompletedEventHandler

        Public Event GuardaConfEstacionCompleted As GuardaConfEstacionCompletedEventHandler

        Public Event ObtenerApoderadoCompleted As ObtenerApoderadoCompletedEventHandler

        Public Event ObtenerAnexoCompleted As ObtenerAnexoCompletedEventHandler

        Public Event QuitaApoderadoCompleted As QuitaApoderadoCompletedEventHandler

        Public Event QuitaAnexoCompleted As QuitaAnexoCompletedEventHandler

        Public Event AgregarApoderadoCompleted As AgregarApoderadoCompletedEventHandler

        ''' <summary>
        ''' When adding a new event here, its delegate type must already exist under the name used
        ''' in the As clause, or this declaration will not compile.
        ''' </summary>
        Public Event AgregarAnexoCompleted As AgregarAnexoCompletedEventHandler

    End Class

End Namespace
