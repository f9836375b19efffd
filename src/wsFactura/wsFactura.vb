' Acts as a SOAP client proxy for the wsFacturaSoap binding. It inherits the HTTP and SOAP
' transport from SoapHttpClientProtocol, and adds a completion-callback field for each of many
' operations plus public completion events. The constructor reads the endpoint URL from the
' application settings and decides whether to turn on default credentials. The shadowed Url and
' UseDefaultCredentials properties work together through the useDefaultCredentialsSetExplicitly
' flag, which records whether the credential setting was chosen by a caller. Until a caller
' chooses, moving the URL from a local file-system service to another address switches default
' credentials off automatically.
Option Strict On
Option Explicit On


Namespace wsFactura
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(name:="wsFacturaSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds a SendOrPostCallback delegate for the ObtieneDatosFacturaImpECN operation and
        ''' starts as Nothing like any unassigned instance field. The fields that follow repeat this
        ''' pattern, each named after another operation.
        ''' </summary>
        Private ObtieneDatosFacturaImpECNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaOtrosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaRazonSocialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerCatalogoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneVersionMinimaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerAvisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneServicio1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneServicio2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarRazonSocialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PrecioUnitarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PrecioProductoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarPagoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerValesXEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerBancosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneValesDatosImpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstaciones_DesktopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaFacturaCreditosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuscaClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaCiudadesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDireccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneCorreosCBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteSIO8OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmiteFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaTiposOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneHistorialFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDetalleHistorialFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneHistorialFacturaWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDatosFacturaImpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegistrarMovimientosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaSoloClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaDireccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaDireccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaCorreoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaCorreoIndOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarEnvioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerArchivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerArchivoZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CrearXMLPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmiteFacturaWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegenerarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EliminaDireccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EliminaCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReenviarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BorrarPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtienePermisosFacOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneConfEstOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregaPermisoEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarPermisoEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregaPermisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarPermisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaConfEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitaApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitaAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarCodigosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerCodigosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaRFCCodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaFolioFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarCodigoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportesValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsumirValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BitacoraVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BitacoraVersionTPVOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaClienteCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneAddendaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelaCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarCFDICreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReemiteFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidarUsuarioWSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tracks whether the credential setting came from a caller rather than from the
        ''' constructor's local-URL default. It is False only after the constructor takes the local
        ''' branch. The UseDefaultCredentials setter sets it True, and the Url setter reads it to
        ''' decide whether it may clear default credentials on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' Initializes the base SoapHttpClientProtocol before any of its properties are
            ' assigned below.
            MyBase.New
            ' Assigning through Me.Url goes through the shadowing setter below, not straight to
            ' MyBase.Url. The setter's local-to-remote rule therefore also applies to this first
            ' assignment, while useDefaultCredentialsSetExplicitly still holds its default of
            ' False.
            Me.Url = Global.MellaLin.My.MySettings.Default.MellaLin_wsFactura_wsFactura
            ' A URL that IsLocalFileSystemWebService accepts gets default credentials turned on.
            ' Any other URL leaves UseDefaultCredentials at the base value, and the choice is
            ' marked as explicit so that a later change of Url will not touch it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above, because the shadowed UseDefaultCredentials
                ' setter has just set the flag to True; resetting it here marks the True value as
                ' an automatic default. Without this step, a later switch of Url to a non-local
                ' address would keep default credentials on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Because a non-local starting URL is marked explicit, later changes of Url from
                ' that URL to another one, remote or local, never change UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url rather than overriding it, so the credential rule only runs when
        ''' the property is reached through a reference typed as this class. Code that holds a
        ''' base-class reference writes the base property directly and skips the rule.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, no caller has set
                ' UseDefaultCredentials, and the new URL is not local. For example, after
                ' construction with a local URL the credentials are True and the flag is False, so
                ' setting Url to a remote address turns the credentials False. If a caller had
                ' assigned UseDefaultCredentials in between, the flag would be True and the
                ' credentials would stay as the caller set them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase.UseDefaultCredentials rather than Me.UseDefaultCredentials so
                    ' that the flag stays False. Going through the shadowed setter would mark this
                    ' automatic change as explicit and block later automatic changes.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned after the test, because the test has to compare the previous URL, still
                ' held in MyBase.Url, with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also shadows the base property, so any assignment through this class, whether True or
        ''' False, counts as an explicit choice that the Url setter will then respect.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the value is stored, so the flag is True from here on. The only place
                ' that puts it back to False is the constructor's local branch.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ObtieneDatosFacturaImpECNCompleted As ObtieneDatosFacturaImpECNCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaFacturaOtrosCompleted As GuardaFacturaOtrosCompletedEventHandler
        
        '''<remarks/>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        '''<remarks/>
        Public Event ConsultaRazonSocialCompleted As ConsultaRazonSocialCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerCatalogoCompleted As ObtenerCatalogoCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneVersionMinimaCompleted As ObtieneVersionMinimaCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerAvisoCompleted As ObtenerAvisoCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneServicio1Completed As ObtieneServicio1CompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneServicio2Completed As ObtieneServicio2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardarRazonSocialCompleted As GuardarRazonSocialCompletedEventHandler
        
        '''<remarks/>
        Public Event PrecioUnitarioCompleted As PrecioUnitarioCompletedEventHandler
        
        '''<remarks/>
        Public Event PrecioProductoCompleted As PrecioProductoCompletedEventHandler
        
        '''<remarks/>
        Public Event AgregarPagoCompleted As AgregarPagoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardarValesCompleted As GuardarValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerValesXEstacionCompleted As ObtenerValesXEstacionCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerBancosCompleted As ObtenerBancosCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneValesDatosImpCompleted As ObtieneValesDatosImpCompletedEventHandler
        
        '''<remarks/>
        Public Event ListaEstacionesCompleted As ListaEstacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event ListaEstaciones_DesktopCompleted As ListaEstaciones_DesktopCompletedEventHandler
        
        '''<remarks/>
        Public Event ListaClientesCompleted As ListaClientesCompletedEventHandler
        
        '''<remarks/>
        Public Event ListaFacturaCreditosCompleted As ListaFacturaCreditosCompletedEventHandler
        
    End Class
    
End Namespace
