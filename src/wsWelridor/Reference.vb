' Defines the data shapes and asynchronous-result wrappers that a SOAP web-service client
' exchanges with a remote service. The first group is plain classes whose public read/write
' properties XmlSerializer maps to and from XML elements, in the namespace set by each XmlType
' attribute. The second group is AsyncCompletedEventArgs subclasses that carry the outcome of an
' asynchronous call. Each data class keeps one private backing field per property and performs no
' validation or conversion, so whatever the XML carries is stored unchanged. Each event-args class
' receives an object array through its Friend constructor, rethrows any recorded error or
' cancellation, and then exposes the first element of that array, typed, as Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsWelridor
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C
        Inherits Object
        
        ''' <summary>
        ''' None of these backing fields has an initializer, so the String fields start as Nothing
        ''' and the Decimal fields as 0 until a setter or XmlSerializer fills them. An element
        ''' absent from the response leaves its field at that default, so a Decimal of 0 here cannot
        ''' be told apart from a value that never arrived.
        ''' </summary>
        Private firma1Field As String
        
        Private firma2Field As String
        
        Private firma3Field As String
        
        ''' <summary>
        ''' These String fields accept any text, including an empty string or Nothing; no format
        ''' check happens in this class, so malformed text is stored and later returned exactly as
        ''' received.
        ''' </summary>
        Private correoCliente1Field As String
        
        Private correoCliente2Field As String
        
        Private correoCreditosGALNODORField As String
        
        ''' <summary>
        ''' This field is typed as String here, while clsqryEXCC2020_Consultacliente and
        ''' qryEXCC4040_Sel_Rep_Antiguedad_CtesDet declare lngCliente as Integer. A value moved
        ''' between those classes needs an explicit conversion, and CInt applied to an empty string
        ''' throws InvalidCastException.
        ''' </summary>
        Private lngclienteField As String
        
        Private strNomClienteField As String
        
        ''' <summary>
        ''' The four Decimal amounts and Total are written by XmlSerializer with a period as the
        ''' decimal separator, whatever the thread culture. For example, 1500.25 goes out as 1500.25
        ''' even where local formatting would show 1500,25, and it is read back the same way.
        ''' </summary>
        Private porVencerField As Decimal
        
        Private vencido7Field As Decimal
        
        Private vencido14Field As Decimal
        
        Private vencidoMas15Field As Decimal
        
        ''' <summary>
        ''' This field is set independently of the other Decimal fields, and no getter or setter
        ''' recomputes it from them. A caller that needs it to equal their sum must compare the
        ''' values itself.
        ''' </summary>
        Private totalField As Decimal
        
        Private strNomEstatusField As String
        
        Private nombre_zonaField As String
        
        ''' <summary>
        ''' Each property below is a plain pass-through: the setter stores the value without
        ''' trimming or validation, and the getter returns it as stored. XmlSerializer reads and
        ''' writes the XML element of the same name through these public accessors, not through the
        ''' private fields.
        ''' </summary>
        Public Property Firma1() As String
            Get
                Return Me.firma1Field
            End Get
            Set
                Me.firma1Field = value
            End Set
        End Property
        
        Public Property Firma2() As String
            Get
                Return Me.firma2Field
            End Get
            Set
                Me.firma2Field = value
            End Set
        End Property
        
        Public Property Firma3() As String
            Get
                Return Me.firma3Field
            End Get
            Set
                Me.firma3Field = value
            End Set
        End Property
        
        Public Property CorreoCliente1() As String
            Get
                Return Me.correoCliente1Field
            End Get
            Set
                Me.correoCliente1Field = value
            End Set
        End Property
        
        Public Property CorreoCliente2() As String
            Get
                Return Me.correoCliente2Field
            End Get
            Set
                Me.correoCliente2Field = value
            End Set
        End Property
        
        Public Property CorreoCreditosGALNODOR() As String
            Get
                Return Me.correoCreditosGALNODORField
            End Get
            Set
                Me.correoCreditosGALNODORField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer matches element names case-sensitively, so this lower-case property name
        ''' is what the XML element must be called. Renaming the property, even only in case, stops
        ''' the value from binding and leaves the field Nothing.
        ''' </summary>
        Public Property lngcliente() As String
            Get
                Return Me.lngclienteField
            End Get
            Set
                Me.lngclienteField = value
            End Set
        End Property
        
        Public Property strNomCliente() As String
            Get
                Return Me.strNomClienteField
            End Get
            Set
                Me.strNomClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal cannot hold Nothing. An element for this member with empty text makes
        ''' deserialization fail with an error instead of yielding 0.
        ''' </summary>
        Public Property porVencer() As Decimal
            Get
                Return Me.porVencerField
            End Get
            Set
                Me.porVencerField = value
            End Set
        End Property
        
        Public Property Vencido7() As Decimal
            Get
                Return Me.vencido7Field
            End Get
            Set
                Me.vencido7Field = value
            End Set
        End Property
        
        Public Property Vencido14() As Decimal
            Get
                Return Me.vencido14Field
            End Get
            Set
                Me.vencido14Field = value
            End Set
        End Property
        
        Public Property VencidoMas15() As Decimal
            Get
                Return Me.vencidoMas15Field
            End Get
            Set
                Me.vencidoMas15Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because Decimal is a value type, this element is always written when the object is
        ''' serialized, even if it was never assigned; it then goes out as 0.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property strNomEstatus() As String
            Get
                Return Me.strNomEstatusField
            End Get
            Set
                Me.strNomEstatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The underscore is part of the XML element name. XmlSerializer does not translate between
        ''' naming styles, so the service must use this exact spelling.
        ''' </summary>
        Public Property nombre_zona() As String
            Get
                Return Me.nombre_zonaField
            End Get
            Set
                Me.nombre_zonaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_NotasCredito
        Inherits Object
        
        ''' <summary>
        ''' Every field in this class is a String, including members named with numeric prefixes.
        ''' XmlSerializer copies element text verbatim, so a value such as 1500.50 arrives as the
        ''' text "1500.50", and any arithmetic needs a parse first, where the parsing culture
        ''' decides how the period is read.
        ''' </summary>
        Private strletrafolioField As String
        
        ''' <summary>
        ''' If dblNota is compared as text, the comparison runs character by character, so "100"
        ''' orders before "20". Parse both values as numbers before sorting or comparing them.
        ''' </summary>
        Private dblNotaField As String
        
        Private lngClienteField As String
        
        ''' <summary>
        ''' intEstacion is a String here, whereas qryEXCC4040_Sel_Rep_Antiguedad_CtesDet has an
        ''' Integer intEstacion, so copying between the two classes requires a conversion that can
        ''' fail on non-numeric text.
        ''' </summary>
        Private intEstacionField As String
        
        ''' <summary>
        ''' The amount is kept as the service formats it. Summing several notes means parsing each
        ''' one; for example, "100.50" and "20.25" give 120.75 once parsed as Decimal, but
        ''' concatenate to "100.5020.25" if added as Strings with &amp;.
        ''' </summary>
        Private dblMontoNotaField As String
        
        Private nombreClienteField As String
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' The setter accepts Nothing. When serializing, XmlSerializer omits the element for a
        ''' Nothing String rather than writing an empty one, so the receiver sees the member as
        ''' absent.
        ''' </summary>
        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set
                Me.strletrafolioField = value
            End Set
        End Property
        
        Public Property dblNota() As String
            Get
                Return Me.dblNotaField
            End Get
            Set
                Me.dblNotaField = value
            End Set
        End Property
        
        Public Property lngCliente() As String
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
            End Set
        End Property
        
        Public Property intEstacion() As String
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        Public Property dblMontoNota() As String
            Get
                Return Me.dblMontoNotaField
            End Get
            Set
                Me.dblMontoNotaField = value
            End Set
        End Property
        
        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set
                Me.nombreClienteField = value
            End Set
        End Property
        
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsMonitoreoMovimientos
        Inherits Object
        
        ''' <summary>
        ''' This class shares the member names Cuenta, Descripcion, Descripcion_Detallada,
        ''' Depositos, Retiros and Movimiento with clsEstado_Cuenta, but here Movimiento is Integer,
        ''' FechaOperacion is Date and the two amounts are Decimal. The XML text must therefore
        ''' parse as those types, or deserialization fails.
        ''' </summary>
        Private movimientoField As Integer
        
        Private cuentaField As String
        
        ''' <summary>
        ''' Date maps to an XML dateTime value. A missing element leaves Date.MinValue in this
        ''' field, and callers can test for that value to detect that no date came back.
        ''' </summary>
        Private fechaOperacionField As Date
        
        Private descripcionField As String
        
        Private descripcion_DetalladaField As String
        
        ''' <summary>
        ''' Both amounts default to 0, so a row where one side is absent from the XML reads as 0 on
        ''' that side, not as missing.
        ''' </summary>
        Private depositosField As Decimal
        
        Private retirosField As Decimal
        
        Public Property Movimiento() As Integer
            Get
                Return Me.movimientoField
            End Get
            Set
                Me.movimientoField = value
            End Set
        End Property
        
        Public Property Cuenta() As String
            Get
                Return Me.cuentaField
            End Get
            Set
                Me.cuentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Date unchanged; no time-zone adjustment or truncation to
        ''' the day happens in this class.
        ''' </summary>
        Public Property FechaOperacion() As Date
            Get
                Return Me.fechaOperacionField
            End Get
            Set
                Me.fechaOperacionField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property Descripcion_Detallada() As String
            Get
                Return Me.descripcion_DetalladaField
            End Get
            Set
                Me.descripcion_DetalladaField = value
            End Set
        End Property
        
        Public Property Depositos() As Decimal
            Get
                Return Me.depositosField
            End Get
            Set
                Me.depositosField = value
            End Set
        End Property
        
        Public Property Retiros() As Decimal
            Get
                Return Me.retirosField
            End Get
            Set
                Me.retirosField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqry_Conciliacion_dia
        Inherits Object
        
        ''' <summary>
        ''' This class mixes String, Date, Decimal and Integer members. The three Integer fields and
        ''' the three Decimal fields default to 0, and datFechaField defaults to Date.MinValue, so a
        ''' freshly constructed instance sent to the service carries those values instead of omitted
        ''' elements.
        ''' </summary>
        Private strEstacionField As String
        
        Private datFechaField As Date
        
        Private strCuentaField As String
        
        ''' <summary>
        ''' haber, debe and montoMovimiento are three independent Decimal amounts. The class
        ''' computes none of them from the others, so any relation between them is up to the code
        ''' that fills them.
        ''' </summary>
        Private haberField As Decimal
        
        Private debeField As Decimal
        
        Private montoMovimientoField As Decimal
        
        Private descripcionField As String
        
        Private referenciaField As String
        
        ''' <summary>
        ''' All three Integer fields accept any Int32 value, including negatives and 0; the type
        ''' alone sets the only range.
        ''' </summary>
        Private intmovimientoField As Integer
        
        Private intEstatusField As Integer
        
        Private folioField As Integer
        
        ''' <summary>
        ''' These accessors perform no conversion, so a Nothing strEstacion is serialized by
        ''' omitting its element, while the Integer and Decimal members are always written.
        ''' </summary>
        Public Property strEstacion() As String
            Get
                Return Me.strEstacionField
            End Get
            Set
                Me.strEstacionField = value
            End Set
        End Property
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        Public Property haber() As Decimal
            Get
                Return Me.haberField
            End Get
            Set
                Me.haberField = value
            End Set
        End Property
        
        Public Property debe() As Decimal
            Get
                Return Me.debeField
            End Get
            Set
                Me.debeField = value
            End Set
        End Property
        
        Public Property montoMovimiento() As Decimal
            Get
                Return Me.montoMovimientoField
            End Get
            Set
                Me.montoMovimientoField = value
            End Set
        End Property
        
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        Public Property intmovimiento() As Integer
            Get
                Return Me.intmovimientoField
            End Get
            Set
                Me.intmovimientoField = value
            End Set
        End Property
        
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is Folio, with a capital F, even though the backing field is
        ''' lower-case; XmlSerializer takes the name from the property.
        ''' </summary>
        Public Property Folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_ConsultaTipoNota
        Inherits Object
        
        ''' <summary>
        ''' This class pairs one Integer with one String. intTipoNota reads 0 both when the service
        ''' sends 0 and when the element is missing.
        ''' </summary>
        Private intTipoNotaField As Integer
        
        Private strNombreField As String
        
        Public Property intTipoNota() As Integer
            Get
                Return Me.intTipoNotaField
            End Get
            Set
                Me.intTipoNotaField = value
            End Set
        End Property
        
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_ConsultaFilial
        Inherits Object
        
        ''' <summary>
        ''' intArea and intDepto are Integers, while Depto and Area are Strings. All four are
        ''' separate XML elements whose names differ only by prefix, and nothing here keeps the
        ''' number and the text of a pair consistent.
        ''' </summary>
        Private intAreaField As Integer
        
        Private intDeptoField As Integer
        
        Private deptoField As String
        
        Private areaField As String
        
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
        
        Public Property intDepto() As Integer
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        Public Property Depto() As String
            Get
                Return Me.deptoField
            End Get
            Set
                Me.deptoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Area is a String and may be Nothing when its element is absent, unlike intArea, which
        ''' then reads 0.
        ''' </summary>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsEstatus
        Inherits Object
        
        ''' <summary>
        ''' This class holds one Integer and one String and nothing else. clsqry_Conciliacion_dia
        ''' also has an Integer intEstatus member, but the two classes are unrelated types, and
        ''' nothing here links their values.
        ''' </summary>
        Private intEstatusField As Integer
        
        Private estatusField As String
        
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsEmpresas
        Inherits Object
        
        ''' <summary>
        ''' This class follows the same two-member Integer-plus-String layout as clsEstatus and
        ''' clsqryEXCC2020_ConsultaTipoNota. Each is a distinct type, so instances cannot be
        ''' assigned across them.
        ''' </summary>
        Private intEmpresaField As Integer
        
        Private nombreField As String
        
        Public Property intEmpresa() As Integer
            Get
                Return Me.intEmpresaField
            End Get
            Set
                Me.intEmpresaField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_Consultacliente
        Inherits Object
        
        ''' <summary>
        ''' lngCliente is Integer here, so response text that is not a whole number within Int32
        ''' range makes deserialization fail. For example, 3000000000 exceeds the maximum of
        ''' 2147483647.
        ''' </summary>
        Private lngClienteField As Integer
        
        Private nombreClienteField As String
        
        ''' <summary>
        ''' TipoCte is a free String; no set of allowed values is enforced in this class.
        ''' </summary>
        Private tipoCteField As String
        
        Public Property lngCliente() As Integer
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
            End Set
        End Property
        
        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set
                Me.nombreClienteField = value
            End Set
        End Property
        
        Public Property TipoCte() As String
            Get
                Return Me.tipoCteField
            End Get
            Set
                Me.tipoCteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_LetraFolio_NotaCredito
        Inherits Object
        
        ''' <summary>
        ''' This class carries strLetra and intFolio as two members, String and Integer.
        ''' clsqryEXCC2020_LetraFolio and clsqryEXCC2020_NotasCredito each carry a single String
        ''' member with a similar name instead, and nothing here converts between the two forms.
        ''' </summary>
        Private strLetraField As String
        
        Private intFolioField As Integer
        
        Public Property strLetra() As String
            Get
                Return Me.strLetraField
            End Get
            Set
                Me.strLetraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intFolio defaults to 0 when its element is missing, which cannot be told apart from an
        ''' actual folio value of 0.
        ''' </summary>
        Public Property intFolio() As Integer
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_FacturasEnc
        Inherits Object
        
        ''' <summary>
        ''' All three members are Strings, including datFecha, unlike the Date-typed datFecha of
        ''' clsqry_Conciliacion_dia. The date text is kept exactly as the service formats it, so
        ''' parsing it requires knowing that format.
        ''' </summary>
        Private dblTotalField As String
        
        ''' <summary>
        ''' Any difference between dblTotal and dblMontoSaldado has to be computed by the caller
        ''' after parsing both strings. For example, "1000.00" and "250.00" give 750.00 once both
        ''' are parsed as Decimal.
        ''' </summary>
        Private dblMontoSaldadoField As String
        
        Private datFechaField As String
        
        Public Property dblTotal() As String
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        Public Property dblMontoSaldado() As String
            Get
                Return Me.dblMontoSaldadoField
            End Get
            Set
                Me.dblMontoSaldadoField = value
            End Set
        End Property
        
        Public Property datFecha() As String
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_LetraFolio
        Inherits Object
        
        ''' <summary>
        ''' This class has a single String member. A response array of these holds one value per
        ''' element, and XmlSerializer can produce both an empty array and elements whose
        ''' strLetraFolio is Nothing.
        ''' </summary>
        Private strLetraFolioField As String
        
        Public Property strLetraFolio() As String
            Get
                Return Me.strLetraFolioField
            End Get
            Set
                Me.strLetraFolioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2130_Sel_Poliza
        Inherits Object
        
        ''' <summary>
        ''' This row type has fifteen members: dblDebe and dblHaber are Decimal, and the other
        ''' thirteen, including both date fields and intTipoCuenta, are Strings.
        ''' </summary>
        Private datFechaField As String
        
        ''' <summary>
        ''' datFecha_Final is text like datFecha. Ordering two such values as Strings only matches
        ''' their date order if the service writes them in a year-first, fixed-width format.
        ''' </summary>
        Private datFecha_FinalField As String
        
        Private strTipopolizaField As String
        
        Private strFolioPolizaField As String
        
        Private strCuentaField As String
        
        Private intTipoCuentaField As String
        
        Private strDescripcionField As String
        
        Private strReferenciaField As String
        
        ''' <summary>
        ''' Only these two members default to 0 when absent; the String members default to Nothing,
        ''' so a missing amount and a missing description look different to a caller.
        ''' </summary>
        Private dblDebeField As Decimal
        
        Private dblHaberField As Decimal
        
        Private departamentoField As String
        
        Private lFEfectivoField As String
        
        Private strNombreEstacionField As String
        
        Private strNombrePolizaField As String
        
        Private polizaField As String
        
        Public Property datFecha() As String
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property datFecha_Final() As String
            Get
                Return Me.datFecha_FinalField
            End Get
            Set
                Me.datFecha_FinalField = value
            End Set
        End Property
        
        Public Property strTipopoliza() As String
            Get
                Return Me.strTipopolizaField
            End Get
            Set
                Me.strTipopolizaField = value
            End Set
        End Property
        
        Public Property strFolioPoliza() As String
            Get
                Return Me.strFolioPolizaField
            End Get
            Set
                Me.strFolioPolizaField = value
            End Set
        End Property
        
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        Public Property intTipoCuenta() As String
            Get
                Return Me.intTipoCuentaField
            End Get
            Set
                Me.intTipoCuentaField = value
            End Set
        End Property
        
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
        
        Public Property strReferencia() As String
            Get
                Return Me.strReferenciaField
            End Get
            Set
                Me.strReferenciaField = value
            End Set
        End Property
        
        Public Property dblDebe() As Decimal
            Get
                Return Me.dblDebeField
            End Get
            Set
                Me.dblDebeField = value
            End Set
        End Property
        
        Public Property dblHaber() As Decimal
            Get
                Return Me.dblHaberField
            End Get
            Set
                Me.dblHaberField = value
            End Set
        End Property
        
        Public Property Departamento() As String
            Get
                Return Me.departamentoField
            End Get
            Set
                Me.departamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name starts with LF in upper case while its field starts with lF; the XML
        ''' element is LFEfectivo.
        ''' </summary>
        Public Property LFEfectivo() As String
            Get
                Return Me.lFEfectivoField
            End Get
            Set
                Me.lFEfectivoField = value
            End Set
        End Property
        
        Public Property strNombreEstacion() As String
            Get
                Return Me.strNombreEstacionField
            End Get
            Set
                Me.strNombreEstacionField = value
            End Set
        End Property
        
        Public Property strNombrePoliza() As String
            Get
                Return Me.strNombrePolizaField
            End Get
            Set
                Me.strNombrePolizaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' clsqrySIO_App_CargaPolizasExternas also has a Poliza property, but the two classes are
        ''' separate types, so copying between them must be done member by member.
        ''' </summary>
        Public Property Poliza() As String
            Get
                Return Me.polizaField
            End Get
            Set
                Me.polizaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqrySIO_App_CargaPolizasExternas
        Inherits Object
        
        ''' <summary>
        ''' All eleven members of this class are Strings, so values such as Cantidad and Fecha are
        ''' sent exactly as the caller formats them. For example, formatting 1500.5 under a culture
        ''' that uses a comma yields "1500,5" on the wire, because no numeric type forces a fixed
        ''' format.
        ''' </summary>
        Private tipoPolizaField As String
        
        Private polizaField As String
        
        Private fechaField As String
        
        Private cuentacontableField As String
        
        ''' <summary>
        ''' Cantidad is not checked to be numeric here, so any text, including an empty string, is
        ''' serialized as given.
        ''' </summary>
        Private cantidadField As String
        
        Private tipoMovtoField As String
        
        Private referenciaField As String
        
        Private conceptoField As String
        
        Private recordatorioField As String
        
        Private tipoAsientoField As String
        
        Private deptoField As String
        
        Public Property TipoPoliza() As String
            Get
                Return Me.tipoPolizaField
            End Get
            Set
                Me.tipoPolizaField = value
            End Set
        End Property
        
        Public Property Poliza() As String
            Get
                Return Me.polizaField
            End Get
            Set
                Me.polizaField = value
            End Set
        End Property
        
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Cuentacontable() As String
            Get
                Return Me.cuentacontableField
            End Get
            Set
                Me.cuentacontableField = value
            End Set
        End Property
        
        Public Property Cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property TipoMovto() As String
            Get
                Return Me.tipoMovtoField
            End Get
            Set
                Me.tipoMovtoField = value
            End Set
        End Property
        
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        Public Property Concepto() As String
            Get
                Return Me.conceptoField
            End Get
            Set
                Me.conceptoField = value
            End Set
        End Property
        
        Public Property Recordatorio() As String
            Get
                Return Me.recordatorioField
            End Get
            Set
                Me.recordatorioField = value
            End Set
        End Property
        
        Public Property TipoAsiento() As String
            Get
                Return Me.tipoAsientoField
            End Get
            Set
                Me.tipoAsientoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is lower-case depto, unlike the Depto of clsqryEXCC2020_ConsultaFilial.
        ''' XmlSerializer treats names that differ only in case as different elements.
        ''' </summary>
        Public Property depto() As String
            Get
                Return Me.deptoField
            End Get
            Set
                Me.deptoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsEstado_Cuenta
        Inherits Object
        
        ''' <summary>
        ''' All thirteen members of this class are Strings. Unlike clsMonitoreoMovimientos, it keeps
        ''' Movimiento, Depositos and Retiros as text, so copying rows between the two classes needs
        ''' explicit parsing of those members and of the date fields.
        ''' </summary>
        Private intIDMovimientoField As String
        
        Private cuentaField As String
        
        ''' <summary>
        ''' Fecha_Operacion and Fecha are two separate date texts; neither is parsed, compared or
        ''' checked against the other here.
        ''' </summary>
        Private fecha_OperacionField As String
        
        Private fechaField As String
        
        Private referenciaField As String
        
        Private descripcionField As String
        
        Private cod_TransaccionField As String
        
        Private sucursalField As String
        
        ''' <summary>
        ''' Depositos and Retiros are text. An empty string on one side must be treated as 0 by the
        ''' caller before adding, because Decimal.Parse of an empty string throws FormatException.
        ''' </summary>
        Private depositosField As String
        
        Private retirosField As String
        
        ''' <summary>
        ''' Saldo is stored as sent; nothing in this class recomputes it from Depositos and Retiros.
        ''' </summary>
        Private saldoField As String
        
        Private movimientoField As String
        
        Private descripcion_DetalladaField As String
        
        Public Property intIDMovimiento() As String
            Get
                Return Me.intIDMovimientoField
            End Get
            Set
                Me.intIDMovimientoField = value
            End Set
        End Property
        
        Public Property Cuenta() As String
            Get
                Return Me.cuentaField
            End Get
            Set
                Me.cuentaField = value
            End Set
        End Property
        
        Public Property Fecha_Operacion() As String
            Get
                Return Me.fecha_OperacionField
            End Get
            Set
                Me.fecha_OperacionField = value
            End Set
        End Property
        
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property Cod_Transaccion() As String
            Get
                Return Me.cod_TransaccionField
            End Get
            Set
                Me.cod_TransaccionField = value
            End Set
        End Property
        
        Public Property Sucursal() As String
            Get
                Return Me.sucursalField
            End Get
            Set
                Me.sucursalField = value
            End Set
        End Property
        
        Public Property Depositos() As String
            Get
                Return Me.depositosField
            End Get
            Set
                Me.depositosField = value
            End Set
        End Property
        
        Public Property Retiros() As String
            Get
                Return Me.retirosField
            End Get
            Set
                Me.retirosField = value
            End Set
        End Property
        
        Public Property Saldo() As String
            Get
                Return Me.saldoField
            End Get
            Set
                Me.saldoField = value
            End Set
        End Property
        
        Public Property Movimiento() As String
            Get
                Return Me.movimientoField
            End Get
            Set
                Me.movimientoField = value
            End Set
        End Property
        
        Public Property Descripcion_Detallada() As String
            Get
                Return Me.descripcion_DetalladaField
            End Get
            Set
                Me.descripcion_DetalladaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXCC2020_ValidacionRegistro
        Inherits Object
        
        ''' <summary>
        ''' Both members are Integers that default to 0. Because Integer always serializes, both
        ''' elements appear in outgoing XML even when never set.
        ''' </summary>
        Private existeRegistroField As Integer
        
        Private notaSiguienteField As Integer
        
        Public Property ExisteRegistro() As Integer
            Get
                Return Me.existeRegistroField
            End Get
            Set
                Me.existeRegistroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type alone gives no range for NotaSiguiente, so any Int32 value the service returns,
        ''' including 0 or a negative number, is stored as is.
        ''' </summary>
        Public Property NotaSiguiente() As Integer
            Get
                Return Me.notaSiguienteField
            End Get
            Set
                Me.notaSiguienteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class qryEXCC4040_Sel_Rep_Antiguedad_CtesDet
        Inherits Object
        
        ''' <summary>
        ''' This detail row type has twenty members mixing String, Integer, Date and Decimal. It
        ''' repeats the four Decimal amounts and Total of clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C,
        ''' but types lngCliente as Integer where that class uses String.
        ''' </summary>
        Private tipoFacField As String
        
        ''' <summary>
        ''' dblFactura is a String, so leading zeros or other formatting sent by the service survive
        ''' unchanged, which would not be the case with a numeric type.
        ''' </summary>
        Private dblFacturaField As String
        
        Private strDescripcionField As String
        
        Private intEstacionField As Integer
        
        Private strNombreField As String
        
        Private lngClienteField As Integer
        
        Private strNomclienteField As String
        
        ''' <summary>
        ''' Fecha and Vence are Date members, and a missing element leaves Date.MinValue.
        ''' Subtracting Fecha from Vence on a row missing one of them then yields a span of hundreds
        ''' of thousands of days instead of a few.
        ''' </summary>
        Private fechaField As Date
        
        Private venceField As Date
        
        ''' <summary>
        ''' atraso is held as received; nothing in this class derives it from Fecha or Vence, so it
        ''' can disagree with them.
        ''' </summary>
        Private atrasoField As Integer
        
        Private porVencerField As Decimal
        
        Private vencido7Field As Decimal
        
        Private vencido14Field As Decimal
        
        Private vencidoMas15Field As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' fecha_corte_estado_cuenta is a Date, while fecha_generacion below is a String; each
        ''' needs different handling when displayed or compared.
        ''' </summary>
        Private fecha_corte_estado_cuentaField As Date
        
        ''' <summary>
        ''' The XML element must use this exact spelling, dias_pediodo, for the value to bind. The
        ''' value is text, so any day count in it must be parsed before use.
        ''' </summary>
        Private dias_pediodoField As String
        
        Private incluir_tipoField As String
        
        Private fecha_generacionField As String
        
        ''' <summary>
        ''' Folio is a String here but an Integer in clsqry_Conciliacion_dia, so values copied
        ''' between the two classes need converting.
        ''' </summary>
        Private folioField As String
        
        Public Property TipoFac() As String
            Get
                Return Me.tipoFacField
            End Get
            Set
                Me.tipoFacField = value
            End Set
        End Property
        
        Public Property dblFactura() As String
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
        
        Public Property lngCliente() As Integer
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
            End Set
        End Property
        
        Public Property strNomcliente() As String
            Get
                Return Me.strNomclienteField
            End Get
            Set
                Me.strNomclienteField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Vence() As Date
            Get
                Return Me.venceField
            End Get
            Set
                Me.venceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' atraso is an Integer, so non-integer text in the XML makes deserialization fail rather
        ''' than round the value.
        ''' </summary>
        Public Property atraso() As Integer
            Get
                Return Me.atrasoField
            End Get
            Set
                Me.atrasoField = value
            End Set
        End Property
        
        Public Property porVencer() As Decimal
            Get
                Return Me.porVencerField
            End Get
            Set
                Me.porVencerField = value
            End Set
        End Property
        
        Public Property Vencido7() As Decimal
            Get
                Return Me.vencido7Field
            End Get
            Set
                Me.vencido7Field = value
            End Set
        End Property
        
        Public Property Vencido14() As Decimal
            Get
                Return Me.vencido14Field
            End Get
            Set
                Me.vencido14Field = value
            End Set
        End Property
        
        Public Property VencidoMas15() As Decimal
            Get
                Return Me.vencidoMas15Field
            End Get
            Set
                Me.vencidoMas15Field = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Fecha and Vence, this property returns Date.MinValue when the response omitted it.
        ''' </summary>
        Public Property fecha_corte_estado_cuenta() As Date
            Get
                Return Me.fecha_corte_estado_cuentaField
            End Get
            Set
                Me.fecha_corte_estado_cuentaField = value
            End Set
        End Property
        
        Public Property dias_pediodo() As String
            Get
                Return Me.dias_pediodoField
            End Get
            Set
                Me.dias_pediodoField = value
            End Set
        End Property
        
        Public Property incluir_tipo() As String
            Get
                Return Me.incluir_tipoField
            End Get
            Set
                Me.incluir_tipoField = value
            End Set
        End Property
        
        Public Property Fecha_generacion() As String
            Get
                Return Me.fecha_generacionField
            End Get
            Set
                Me.fecha_generacionField = value
            End Set
        End Property
        
        Public Property Folio() As String
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This field holds the raw result array handed over by the asynchronous call; only its
        ''' first element is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly creates instances. The base
        ''' constructor records the exception, the cancelled flag and the caller's state object,
        ''' which AsyncCompletedEventArgs exposes as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is the typed view of results(0) and is the only way callers reach the returned
        ''' rows.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C()
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error if
                ' an error was recorded, otherwise an InvalidOperationException if Cancelled is
                ' True. In either case the cast below is never reached, so check Error and
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType on an array reference converts no elements: a Nothing results(0) gives
                ' Nothing, and an object of another type throws InvalidCastException. The results
                ' array must have at least one element, or the index throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class follows the same pattern as
        ''' qryEXCC4040_Sel_Rep_Antiguedad_Ctes_CCompletedEventArgs; only the element type of Result
        ''' differs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As qryEXCC4040_Sel_Rep_Antiguedad_CtesDet()
            Get
                Me.RaiseExceptionIfNecessary
                ' The rows come back as qryEXCC4040_Sel_Rep_Antiguedad_CtesDet objects, whose Date
                ' members may be Date.MinValue where the response left them out.
                Return CType(Me.results(0),qryEXCC4040_Sel_Rep_Antiguedad_CtesDet())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryEXCC2130_Upd_RevisaTotalesEncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The results array is stored by reference, as passed in; this class does not copy it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is an array of clsqryEXCC2020_ValidacionRegistro, so the object placed in
        ''' results(0) must be exactly that array type, or the cast below throws.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXCC2020_ValidacionRegistro()
            Get
                Me.RaiseExceptionIfNecessary
                ' If the call returned an empty array, Result is an empty array, and reading its
                ' first row throws, so check Length first.
                Return CType(Me.results(0),clsqryEXCC2020_ValidacionRegistro())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ClaseEstadoCuentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is an array of clsEstado_Cuenta rows whose members are all Strings, so any
        ''' numeric or date use of them requires parsing after this cast.
        ''' </summary>
        Public ReadOnly Property Result() As clsEstado_Cuenta()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEstado_Cuenta())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Importar_EdoCuentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike the array-typed results above, the first element of this results array is a
        ''' single String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String follows VB conversion rules: a String is returned as
                ' is, Nothing yields Nothing, and a boxed number is converted to its text rather
                ' than throwing. Callers should therefore handle a Nothing Result as well as empty
                ' text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qry_Guardar_ConciliacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result returns a single String, not an array; the same error and cancellation checks in
        ''' RaiseExceptionIfNecessary apply before it is read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast runs only after RaiseExceptionIfNecessary returns normally, so a failed
                ' or cancelled call never yields a String here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
