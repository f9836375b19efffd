Namespace wsCreditos
''' <summary>
''' Header record holding four Integer keys, two strings, a date and a user string; every accessor
''' just stores or returns its field, so any range or format rule is enforced by whoever fills it.
''' XmlSerializer needs a parameterless constructor; the class has only the implicit one, so adding
''' a constructor with parameters would stop deserialization unless a parameterless one is added
''' too. DebuggerStepThrough makes step-into from a caller skip these accessors.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsPolizasEncabezado
    ''' <summary>
    ''' XmlSerializer maps each public read/write property to an element with exactly the property's
    ''' name, so renaming intEmpresa changes the XML the service sends and expects.
    ''' </summary>
    Public Property intEmpresa() As Integer
        Get
            Return m_intEmpresa
        End Get
        Set(ByVal value As Integer)
            m_intEmpresa = value
        End Set
    End Property
    ''' <summary>
    ''' Because the class is Serializable, binary formatters store this private field under its own
    ''' name, so renaming m_intEmpresa breaks reading data that was stored under the old field name.
    ''' </summary>
    Private m_intEmpresa As Integer
    Public Property intEstacion() As Integer
        Get
            Return m_intEstacion
        End Get
        Set(ByVal value As Integer)
            m_intEstacion = value
        End Set
    End Property
    ''' <summary>
    ''' Default 0 until set; XmlSerializer still writes an element for it, so a receiver sees 0
    ''' rather than a missing value.
    ''' </summary>
    Private m_intEstacion As Integer
    Public Property intPeriodo() As Integer
        Get
            Return m_intPeriodo
        End Get
        Set(ByVal value As Integer)
            m_intPeriodo = value
        End Set
    End Property
    Private m_intPeriodo As Integer
    ''' <summary>
    ''' The declared type Integer, not the name, sets the wire type: it serializes as xs:int and any
    ''' 32-bit value passes, so 13 or -1 are stored unchanged.
    ''' </summary>
    Public Property bytMes() As Integer
        Get
            Return m_bytMes
        End Get
        Set(ByVal value As Integer)
            m_bytMes = value
        End Set
    End Property
    Private m_bytMes As Integer
    Public Property strTipopoliza() As String
        Get
            Return m_strTipopoliza
        End Get
        Set(ByVal value As String)
            m_strTipopoliza = value
        End Set
    End Property
    ''' <summary>
    ''' A String field defaults to Nothing, and XmlSerializer leaves out the element for a Nothing
    ''' string, so a receiver finds the element missing rather than empty.
    ''' </summary>
    Private m_strTipopoliza As String
    Public Property strFolioPoliza() As String
        Get
            Return m_strFolioPoliza
        End Get
        Set(ByVal value As String)
            m_strFolioPoliza = value
        End Set
    End Property
    Private m_strFolioPoliza As String
    ''' <summary>
    ''' An unset Date is Date.MinValue and is written as 0001-01-01T00:00:00 rather than left out,
    ''' so callers should set it before sending.
    ''' </summary>
    Public Property datFecha() As Date
        Get
            Return m_datFecha
        End Get
        Set(ByVal value As Date)
            m_datFecha = value
        End Set
    End Property
    Private m_datFecha As Date
    Public Property strUsuarioAlta() As String
        Get
            Return m_strUsuarioAlta
        End Get
        Set(ByVal value As String)
            m_strUsuarioAlta = value
        End Set
    End Property
    Private m_strUsuarioAlta As String
End Class
''' <summary>
''' Record joining customer, area and department keys with their names and line amounts. Nothing
''' here computes dblTotal from dblCantidad and dblPrecio; the three are stored independently, so a
''' caller that changes one must update the others if they are to agree. The setters take a
''' lowercase parameter and assign Value, which is the same identifier because Visual Basic ignores
''' case.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsNotasCapturadas
 ''' <summary>
 ''' The type is Integer, so the range is -2,147,483,648 to 2,147,483,647; assigning a larger value
 ''' from a Long throws OverflowException under checked conversion.
 ''' </summary>
 Public Property lngcliente() As Integer
  Get
   Return m_lngcliente
  End Get
  Set(value As Integer)
   m_lngcliente = Value
  End Set
 End Property
 Private m_lngcliente As Integer
 Public Property strNomCliente() As String
  Get
   Return m_strNomCliente
  End Get
  Set(value As String)
   m_strNomCliente = Value
  End Set
 End Property
 Private m_strNomCliente As String
 Public Property intArea() As Integer
  Get
   Return m_intArea
  End Get
  Set(value As Integer)
   m_intArea = Value
  End Set
 End Property
 Private m_intArea As Integer
 Public Property strNomArea() As String
  Get
   Return m_strNomArea
  End Get
  Set(value As String)
   m_strNomArea = Value
  End Set
 End Property
 Private m_strNomArea As String
 Public Property intDepto() As Integer
  Get
   Return m_intDepto
  End Get
  Set(value As Integer)
   m_intDepto = Value
  End Set
 End Property
 Private m_intDepto As Integer
 Public Property strNomDepto() As String
  Get
   Return m_strNomDepto
  End Get
  Set(value As String)
   m_strNomDepto = Value
  End Set
 End Property
 Private m_strNomDepto As String
 ''' <summary>
 ''' Typed Decimal, so this value travels as xs:decimal and may carry fractional digits; 12.5
 ''' round-trips as 12.5.
 ''' </summary>
 Public Property intFolioNota() As Decimal
  Get
   Return m_intFolioNota
  End Get
  Set(value As Decimal)
   m_intFolioNota = Value
  End Set
 End Property
 ''' <summary>
 ''' Private backing field; its name, not the property's, is what binary formatters record.
 ''' </summary>
 Private m_intFolioNota As Decimal
 Public Property strNombre() As String
  Get
   Return m_strNombre
  End Get
  Set(value As String)
   m_strNombre = Value
  End Set
 End Property
 Private m_strNombre As String
 ''' <summary>
 ''' These amounts are Decimal, which holds base-10 fractions exactly: 3 × 19.99 gives 59.97 with no
 ''' rounding residue.
 ''' </summary>
 Public Property dblCantidad() As Decimal
  Get
   Return m_dblCantidad
  End Get
  Set(value As Decimal)
   m_dblCantidad = Value
  End Set
 End Property
 Private m_dblCantidad As Decimal
 Public Property dblPrecio() As Decimal
  Get
   Return m_dblPrecio
  End Get
  Set(value As Decimal)
   m_dblPrecio = Value
  End Set
 End Property
 Private m_dblPrecio As Decimal
 Public Property dblTotal() As Decimal
  Get
   Return m_dblTotal
  End Get
  Set(value As Decimal)
   m_dblTotal = Value
  End Set
 End Property
 Private m_dblTotal As Decimal
 Public Property intTipoConsumo() As Integer
  Get
   Return m_intTipoConsumo
  End Get
  Set(value As Integer)
   m_intTipoConsumo = Value
  End Set
 End Property
 Private m_intTipoConsumo As Integer
 ''' <summary>
 ''' Double, unlike the Decimal amounts beside it, is binary floating point, so a value such as 0.1
 ''' is stored only approximately; combining it with the Decimal fields needs an explicit conversion
 ''' under Option Strict.
 ''' </summary>
 Public Property dblTransaccion() As Double
  Get
   Return m_dblTransaccion
  End Get
  Set(value As Double)
   m_dblTransaccion = Value
  End Set
 End Property
 Private m_dblTransaccion As Double
 ''' <summary>
 ''' Integer with default 0; no allowed set of values is checked here.
 ''' </summary>
 Public Property intEstatus() As Integer
  Get
   Return m_intEstatus
  End Get
  Set(value As Integer)
   m_intEstatus = Value
  End Set
 End Property
 Private m_intEstatus As Integer
End Class
''' <summary>
''' Wide flat record: after the identifying fields it repeats the suffixes 10, 15, 20, 25, 30, 40,
''' 50, 100, 200, 500, 750 and 1000 across three groups, Vales_de_ as String, Cantidad_de_ as
''' Decimal and Sumatoria_de_ as Decimal. No member relates the groups to each other or to Importe,
''' so any totals are produced and kept consistent by the code that fills the record. Adding a
''' suffix means adding it to all three groups to keep the shape parallel, and each new property
''' becomes a new XML element.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> _
Public Class clsValesDelMes
' intEstacion
  Public Property intEstacion() As Integer
    Get
      Return m_intEstacion
    End Get
    Set(value As Integer)
      m_intEstacion = Value
    End Set
  End Property
  Private m_intEstacion As Integer
  ' datFecha
  Public Property datFecha() As Date
    Get
      Return m_datFecha
    End Get
    Set(value As Date)
      m_datFecha = Value
    End Set
  End Property
  Private m_datFecha As Date
  ' strRFC
  Public Property strRFC() As String
    Get
      Return m_strRFC
    End Get
    Set(value As String)
      m_strRFC = Value
    End Set
  End Property
  Private m_strRFC As String
  'dblFolio
  Public Property dblFolio() As String
    Get
      Return m_dblFolio
    End Get
    Set(value As String)
      m_dblFolio = Value
    End Set
  End Property
  Private m_dblFolio As String

  ' Importe
  Public Property Importe() As Decimal
    Get
      Return m_Importe
    End Get
    Set(value As Decimal)
      m_Importe = Value
    End Set
  End Property
  Private m_Importe As Decimal
  ' intRecibido
  Public Property intRecibido() As Integer
    Get
      ' Integer rather than Boolean, so any number is accepted; which values mean what is left to
      ' callers.
      Return m_intRecibido
    End Get
    Set(value As Integer)
      m_intRecibido = Value
    End Set
  End Property
  Private m_intRecibido As Integer
  ''' <summary>
  ''' First of the String group; each member is free text with no format check and defaults to
  ''' Nothing, so an unset one is omitted from the XML.
  ''' </summary>
  Public Property Vales_de_10() As String
    Get
      Return m_Vales_de_10
    End Get
    Set(value As String)
      m_Vales_de_10 = Value
    End Set
  End Property
  Private m_Vales_de_10 As String
  Public Property Vales_de_15() As String
    Get
      Return m_Vales_de_15
    End Get
    Set(value As String)
      m_Vales_de_15 = Value
    End Set
  End Property
  Private m_Vales_de_15 As String
  Public Property Vales_de_20() As String
    Get
      Return m_Vales_de_20
    End Get
    Set(value As String)
      m_Vales_de_20 = Value
    End Set
  End Property
  Private m_Vales_de_20 As String
  Public Property Vales_de_25() As String
    Get
      Return m_Vales_de_25
    End Get
    Set(value As String)
      m_Vales_de_25 = Value
    End Set
  End Property
  Private m_Vales_de_25 As String
  Public Property Vales_de_30() As String
    Get
      Return m_Vales_de_30
    End Get
    Set(value As String)
      m_Vales_de_30 = Value
    End Set
  End Property
  Private m_Vales_de_30 As String
  Public Property Vales_de_40() As String
    Get
      Return m_Vales_de_40
    End Get
    Set(value As String)
      m_Vales_de_40 = Value
    End Set
  End Property
  Private m_Vales_de_40 As String
  Public Property Vales_de_50() As String
    Get
      Return m_Vales_de_50
    End Get
    Set(value As String)
      m_Vales_de_50 = Value
    End Set
  End Property
  Private m_Vales_de_50 As String
  Public Property Vales_de_100() As String
    Get
      Return m_Vales_de_100
    End Get
    Set(value As String)
      m_Vales_de_100 = Value
    End Set
  End Property
  Private m_Vales_de_100 As String
  Public Property Vales_de_200() As String
    Get
      Return m_Vales_de_200
    End Get
    Set(value As String)
      m_Vales_de_200 = Value
    End Set
  End Property
  Private m_Vales_de_200 As String
  Public Property Vales_de_500() As String
    Get
      Return m_Vales_de_500
    End Get
    Set(value As String)
      m_Vales_de_500 = Value
    End Set
  End Property
  Private m_Vales_de_500 As String
  Public Property Vales_de_750() As String
    Get
      Return m_Vales_de_750
    End Get
    Set(value As String)
      m_Vales_de_750 = Value
    End Set
  End Property
  Private m_Vales_de_750 As String
  Public Property Vales_de_1000() As String
    Get
      Return m_Vales_de_1000
    End Get
    Set(value As String)
      m_Vales_de_1000 = Value
    End Set
  End Property
  Private m_Vales_de_1000 As String
  ''' <summary>
  ''' First of the Decimal Cantidad_ group; each defaults to 0D and is serialized even when unset,
  ''' so a receiver cannot tell an explicit zero from a never-set value.
  ''' </summary>
  Public Property Cantidad_de_10() As Decimal
    Get
      Return m_Cantidad_de_10
    End Get
    Set(value As Decimal)
      m_Cantidad_de_10 = Value
    End Set
  End Property
  Private m_Cantidad_de_10 As Decimal
  Public Property Cantidad_de_15() As Decimal
    Get
      Return m_Cantidad_de_15
    End Get
    Set(value As Decimal)
      m_Cantidad_de_15 = Value
    End Set
  End Property
  Private m_Cantidad_de_15 As Decimal
  Public Property Cantidad_de_20() As Decimal
    Get
      Return m_Cantidad_de_20
    End Get
    Set(value As Decimal)
      m_Cantidad_de_20 = Value
    End Set
  End Property
  Private m_Cantidad_de_20 As Decimal
  Public Property Cantidad_de_25() As Decimal
    Get
      Return m_Cantidad_de_25
    End Get
    Set(value As Decimal)
      m_Cantidad_de_25 = Value
    End Set
  End Property
  Private m_Cantidad_de_25 As Decimal
  Public Property Cantidad_de_30() As Decimal
    Get
      Return m_Cantidad_de_30
    End Get
    Set(value As Decimal)
      m_Cantidad_de_30 = Value
    End Set
  End Property
  Private m_Cantidad_de_30 As Decimal
  Public Property Cantidad_de_40() As Decimal
    Get
      Return m_Cantidad_de_40
    End Get
    Set(value As Decimal)
      m_Cantidad_de_40 = Value
    End Set
  End Property
  Private m_Cantidad_de_40 As Decimal
  Public Property Cantidad_de_50() As Decimal
    Get
      Return m_Cantidad_de_50
    End Get
    Set(value As Decimal)
      m_Cantidad_de_50 = Value
    End Set
  End Property
  Private m_Cantidad_de_50 As Decimal
  Public Property Cantidad_de_100() As Decimal
    Get
      Return m_Cantidad_de_100
    End Get
    Set(value As Decimal)
      m_Cantidad_de_100 = Value
    End Set
  End Property
  Private m_Cantidad_de_100 As Decimal
  Public Property Cantidad_de_200() As Decimal
    Get
      Return m_Cantidad_de_200
    End Get
    Set(value As Decimal)
      m_Cantidad_de_200 = Value
    End Set
  End Property
  Private m_Cantidad_de_200 As Decimal
  Public Property Cantidad_de_500() As Decimal
    Get
      Return m_Cantidad_de_500
    End Get
    Set(value As Decimal)
      m_Cantidad_de_500 = Value
    End Set
  End Property
  Private m_Cantidad_de_500 As Decimal
  Public Property Cantidad_de_750() As Decimal
    Get
      Return m_Cantidad_de_750
    End Get
    Set(value As Decimal)
      m_Cantidad_de_750 = Value
    End Set
  End Property
  Private m_Cantidad_de_750 As Decimal
  Public Property Cantidad_de_1000() As Decimal
    Get
      Return m_Cantidad_de_1000
    End Get
    Set(value As Decimal)
      m_Cantidad_de_1000 = Value
    End Set
  End Property
  Private m_Cantidad_de_1000 As Decimal
  ''' <summary>
  ''' First of the Sumatoria_ group; the class does not derive these from the Cantidad_ values, so
  ''' for suffix 10 a caller must set both Cantidad_de_10 and Sumatoria_de_10, and nothing stops
  ''' them from disagreeing.
  ''' </summary>
  Public Property Sumatoria_de_10() As Decimal
    Get
      Return m_Sumatoria_de_10
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_10 = Value
    End Set
  End Property
  Private m_Sumatoria_de_10 As Decimal
  Public Property Sumatoria_de_15() As Decimal
    Get
      Return m_Sumatoria_de_15
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_15 = Value
    End Set
  End Property
  Private m_Sumatoria_de_15 As Decimal
  Public Property Sumatoria_de_20() As Decimal
    Get
      Return m_Sumatoria_de_20
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_20 = Value
    End Set
  End Property
  Private m_Sumatoria_de_20 As Decimal
  Public Property Sumatoria_de_25() As Decimal
    Get
      Return m_Sumatoria_de_25
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_25 = Value
    End Set
  End Property
  Private m_Sumatoria_de_25 As Decimal
  Public Property Sumatoria_de_30() As Decimal
    Get
      Return m_Sumatoria_de_30
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_30 = Value
    End Set
  End Property
  Private m_Sumatoria_de_30 As Decimal
  Public Property Sumatoria_de_40() As Decimal
    Get
      Return m_Sumatoria_de_40
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_40 = Value
    End Set
  End Property
  Private m_Sumatoria_de_40 As Decimal
  Public Property Sumatoria_de_50() As Decimal
    Get
      Return m_Sumatoria_de_50
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_50 = Value
    End Set
  End Property
  Private m_Sumatoria_de_50 As Decimal
  Public Property Sumatoria_de_100() As Decimal
    Get
      Return m_Sumatoria_de_100
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_100 = Value
    End Set
  End Property
  Private m_Sumatoria_de_100 As Decimal
  Public Property Sumatoria_de_200() As Decimal
    Get
      Return m_Sumatoria_de_200
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_200 = Value
    End Set
  End Property
  Private m_Sumatoria_de_200 As Decimal
  Public Property Sumatoria_de_500() As Decimal
    Get
      Return m_Sumatoria_de_500
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_500 = Value
    End Set
  End Property
  Private m_Sumatoria_de_500 As Decimal
  Public Property Sumatoria_de_750() As Decimal
    Get
      Return m_Sumatoria_de_750
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_750 = Value
    End Set
  End Property
  Private m_Sumatoria_de_750 As Decimal
  Public Property Sumatoria_de_1000() As Decimal
    Get
      Return m_Sumatoria_de_1000
    End Get
    Set(value As Decimal)
      m_Sumatoria_de_1000 = Value
    End Set
  End Property
  Private m_Sumatoria_de_1000 As Decimal
  ''' <summary>
  ''' Estacion is text while intEstacion above is an Integer; they are separate properties and
  ''' nothing keeps them in step.
  ''' </summary>
  Public Property Estacion() As String
    Get
      Return m_Estacion
    End Get
    Set(value As String)
      m_Estacion = Value
    End Set
  End Property
  Private m_Estacion As String
  ''' <summary>
  ''' Fechas is a single String beside the typed datFecha, so whatever date text a caller puts here
  ''' is sent unparsed.
  ''' </summary>
  Public Property Fechas() As String
    Get
      Return m_Fechas
    End Get
    Set(value As String)
      m_Fechas = Value
    End Set
  End Property
  Private m_Fechas As String
End Class
''' <summary>
''' Small record pairing Integer year, month and product keys with a Decimal price and a Date. Every
''' Integer is unrestricted, so no range check applies. The name intAño contains ñ, which is a valid
''' XML name character, so the element is written under that exact name and a receiver must match
''' it, including the accented letter.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230")> _
Public Class clsValidaPreciosActualizados
  ' intAño
  Public Property intAño() As Integer
    Get
      Return m_intAño
    End Get
    Set(value As Integer)
      m_intAño = Value
    End Set
  End Property
  Private m_intAño As Integer
  ' intMes
  Public Property intMes() As Integer
    Get
      Return m_intMes
    End Get
    Set(value As Integer)
      m_intMes = Value
    End Set
  End Property
  Private m_intMes As Integer
  ' intProducto
  Public Property intProducto() As Integer
    Get
      Return m_intProducto
    End Get
    Set(value As Integer)
      m_intProducto = Value
    End Set
  End Property
  Private m_intProducto As Integer
  ' dblPrecio
  Public Property dblPrecio() As Decimal
    Get
      Return m_dblPrecio
    End Get
    Set(value As Decimal)
      m_dblPrecio = Value
    End Set
  End Property
  Private m_dblPrecio As Decimal
  ' datFechaAlta
  Public Property datFechaAlta() As Date
    Get
      Return m_datFechaAlta
    End Get
    Set(value As Date)
      m_datFechaAlta = Value
    End Set
  End Property
  Private m_datFechaAlta As Date
End Class
''' <summary>
''' Record whose twelve properties are all declared String, including intPeriodo, dtmFecha,
''' intPartida, dblDebe and dblHaber, so every value travels as text exactly as the caller formatted
''' it. Any parsing, such as turning dblDebe into a number for arithmetic, happens outside this
''' class. Format choices such as the decimal separator therefore rest with the caller.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230")> _
Public Class clsPoliza
   Public Property intPeriodo() As String
        Get
            Return m_intPeriodo
        End Get
        Set(value As String)
            m_intPeriodo = value
        End Set
    End Property
    Private m_intPeriodo As String

    Public Property strPoliza() As String
        Get
            Return m_strPoliza
        End Get
        Set(value As String)
            m_strPoliza = value
        End Set
    End Property
    Private m_strPoliza As String

    ''' <summary>
    ''' A date kept as String has no fixed format; whoever reads it must parse the same pattern the
    ''' caller wrote.
    ''' </summary>
    Public Property dtmFecha() As String
        Get
            Return m_dtmFecha
        End Get
        Set(value As String)
            m_dtmFecha = value
        End Set
    End Property
    Private m_dtmFecha As String

    Public Property intPartida() As String
        Get
            Return m_intPartida
        End Get
        Set(value As String)
            m_intPartida = value
        End Set
    End Property
    Private m_intPartida As String

    Public Property strCuenta() As String
        Get
            Return m_strCuenta
        End Get
        Set(value As String)
            m_strCuenta = value
        End Set
    End Property
    Private m_strCuenta As String

    Public Property intTipoCuenta() As String
        Get
            Return m_intTipoCuenta
        End Get
        Set(value As String)
            m_intTipoCuenta = value
        End Set
    End Property
    Private m_intTipoCuenta As String
    Public Property strDescripcion() As String
        Get
            Return m_strDescripcion
        End Get
        Set(value As String)
            m_strDescripcion = value
        End Set
    End Property
    Private m_strDescripcion As String

    Public Property strReferencia() As String
        Get
            Return m_strReferencia
        End Get
        Set(value As String)
            m_strReferencia = value
        End Set
    End Property
    Private m_strReferencia As String

    ''' <summary>
    ''' Being text, any string passes: "1,250.00" and "1250" are both accepted, and a reader parsing
    ''' with a different culture may read the first differently.
    ''' </summary>
    Public Property dblDebe() As String
        Get
            Return m_dblDebe
        End Get
        Set(value As String)
            m_dblDebe = value
        End Set
    End Property
    Private m_dblDebe As String

    Public Property dblHaber() As String
        Get
            Return m_dblHaber
        End Get
        Set(value As String)
            m_dblHaber = value
        End Set
    End Property
    Private m_dblHaber As String
    Public Property strTipoPoliza() As String
        Get
            Return m_strTipoPoliza
        End Get
        Set(value As String)
            m_strTipoPoliza = value
        End Set
    End Property
    Private m_strTipoPoliza As String

    Public Property strFolioPoliza() As String
        Get
            Return m_strFolioPoliza
        End Get
        Set(value As String)
            m_strFolioPoliza = value
        End Set
    End Property
    Private m_strFolioPoliza As String

End Class
''' <summary>
''' Two-value record of Decimal amounts, depositos and vales, both 0D by default. Neither is derived
''' from the other, and no sign or range rule applies, so negative amounts pass through unchanged.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class clsDepositosCapturados
    ''' <summary>
    ''' XML element names follow these lowercase property names exactly, and XML names are
    ''' case-sensitive, so a reader expecting Depositos would not match depositos.
    ''' </summary>
    Public Property depositos() As Decimal
        Get
            Return m_depositos
        End Get
        Set(ByVal value As Decimal)
            m_depositos = value
        End Set
    End Property
    Private m_depositos As Decimal
    Public Property vales() As Decimal
        Get
            Return m_vales
        End Get
        Set(ByVal value As Decimal)
            m_vales = value
        End Set
    End Property
    Private m_vales As Decimal
End Class

''' <summary>
''' Mixes one property with an explicit backing field, datfecha, and five auto-implemented ones
''' whose storage the language supplies. The amounts are Double rather than Decimal, so a product of
''' Precio and Cantidad may differ slightly from an exact result: in Double, 0.1 + 0.2 yields
''' 0.30000000000000004. No member computes Total or Jarreo from the others.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230")> _
Public Class clsVentaCombustible
    Public Property datfecha() As Date
        Get
            Return m_datfecha
        End Get
        Set(ByVal value As Date)
            m_datfecha = value
        End Set
    End Property
    Private m_datfecha As Date
    ''' <summary>
    ''' Auto-implemented property: it serializes like the explicit ones and defaults to 0, but has
    ''' no setter body in which to add a check until it is expanded into a Get and Set.
    ''' </summary>
    Public Property intProducto As Integer

    ''' <summary>
    ''' Double, like Cantidad, Total and Jarreo below; comparing these with Decimal amounts from
    ''' other records needs an explicit conversion.
    ''' </summary>
    Public Property Precio As Double

    Public Property Cantidad As Double

    Public Property Total As Double

    Public Property Jarreo As Double

End Class
''' <summary>
''' Record with Integer keys for station, value, folio and invoice, text identifiers, three dates,
''' two zone keys and an Integer flag intEsConsumo. The flag is an Integer, not a Boolean, so any
''' number is accepted and callers decide which values count as set. Each of datFecha,
''' datFechaConsumo and datFechaAlta defaults to Date.MinValue and is always written, so an unset
''' date still appears as 0001-01-01T00:00:00.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class clsEstacionesVales
    Public Property intEstacion() As Integer
        Get
            Return m_intEstacion
        End Get
        Set(ByVal value As Integer)
            m_intEstacion = value
        End Set
    End Property
    Private m_intEstacion As Integer
    Public Property intValor() As Integer
        Get
            Return m_intValor
        End Get
        Set(ByVal value As Integer)
            m_intValor = value
        End Set
    End Property
    Private m_intValor As Integer
    ''' <summary>
    ''' Integer here, unlike the String dblFolio in clsValesDelMes; converting between them fails
    ''' for text such as "A12" (CInt throws InvalidCastException) and drops leading zeros.
    ''' </summary>
    Public Property dblFolio() As Integer
        Get
            Return m_dblFolio
        End Get
        Set(ByVal value As Integer)
            m_dblFolio = value
        End Set
    End Property
    Private m_dblFolio As Integer
    Public Property datFecha() As Date
        Get
            Return m_datFecha
        End Get
        Set(ByVal value As Date)
            m_datFecha = value
        End Set
    End Property
    Private m_datFecha As Date
    Public Property strRFC() As String
        Get
            Return m_strRFC
        End Get
        Set(ByVal value As String)
            m_strRFC = value
        End Set
    End Property
    Private m_strRFC As String
    Public Property strletraFolio() As String
        Get
            Return m_strletraFolio
        End Get
        Set(ByVal value As String)
            m_strletraFolio = value
        End Set
    End Property
    Private m_strletraFolio As String
    Public Property dblFactura() As Integer
        Get
            Return m_dblFactura
        End Get
        Set(ByVal value As Integer)
            m_dblFactura = value
        End Set
    End Property
    Private m_dblFactura As Integer
    Public Property intEsConsumo() As Integer
        Get
            Return m_intEsConsumo
        End Get
        Set(ByVal value As Integer)
            m_intEsConsumo = value
        End Set
    End Property
    Private m_intEsConsumo As Integer
    Public Property datFechaConsumo() As Date
        Get
            Return m_datFechaConsumo
        End Get
        Set(ByVal value As Date)
            m_datFechaConsumo = value
        End Set
    End Property
    Private m_datFechaConsumo As Date
    ''' <summary>
    ''' Default 0 until set; the class does not restrict which status numbers are valid.
    ''' </summary>
    Public Property intEstatus() As Integer
        Get
            Return m_intEstatus
        End Get
        Set(ByVal value As Integer)
            m_intEstatus = value
        End Set
    End Property
    Private m_intEstatus As Integer
    Public Property datFechaAlta() As Date
        Get
            Return m_datFechaAlta
        End Get
        Set(ByVal value As Date)
            m_datFechaAlta = value
        End Set
    End Property
    Private m_datFechaAlta As Date
    Public Property intZonaOrigen() As Integer
        Get
            Return m_intZonaOrigen
        End Get
        Set(ByVal value As Integer)
            m_intZonaOrigen = value
        End Set
    End Property
    Private m_intZonaOrigen As Integer
    Public Property intZonaConsumo() As Integer
        Get
            Return m_intZonaConsumo
        End Get
        Set(ByVal value As Integer)
            m_intZonaConsumo = value
        End Set
    End Property
    Private m_intZonaConsumo As Integer
End Class
''' <summary>
''' Lookup record with Integer type, key and status plus a name. Every setter accepts any value; the
''' name defaults to Nothing and is omitted from the XML while unset.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> _
Public Class clsClientesNotas
    Public Property intTipoCte() As Integer                                                           'tipo de cliente
        Get
            Return m_intTipoCte
        End Get
        Set(ByVal value As Integer)
            m_intTipoCte = value
        End Set
    End Property
    Private m_intTipoCte As Integer

    ''' <summary>
    ''' Capital C here, while clsNotasCapturadas uses lngcliente, so the two records serialize under
    ''' elements that differ in case and do not match each other.
    ''' </summary>
    Public Property lngCliente() As Integer
        Get
            Return m_lngCliente
        End Get
        Set(ByVal value As Integer)
            m_lngCliente = value
        End Set
    End Property
    Private m_lngCliente As Integer

    Public Property strNombre() As String
        Get
            Return m_strNombre
        End Get
        Set(ByVal value As String)
            m_strNombre = value
        End Set
    End Property
    Private m_strNombre As String

    Public Property intEstatus() As Integer
        Get
            Return m_intEstatus
        End Get
        Set(ByVal value As Integer)
            m_intEstatus = value
        End Set
    End Property
    Private m_intEstatus As Integer
End Class
''' <summary>
''' Area and department keys with their names and a Descripcion string. The key and name properties
''' repeat those in clsNotasCapturadas, but the classes share no base type, so a change to one does
''' not reach the other.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class clsSucursalesClientes
    Public Property intArea() As Integer
        Get
            Return m_intArea
        End Get
        Set(ByVal value As Integer)
            m_intArea = value
        End Set
    End Property
    Private m_intArea As Integer
    Public Property intDepto() As Integer
        Get
            Return m_intDepto
        End Get
        Set(ByVal value As Integer)
            m_intDepto = value
        End Set
    End Property
    Private m_intDepto As Integer

    Public Property strNomArea() As String
        Get
            Return m_strNomArea
        End Get
        Set(ByVal value As String)
            m_strNomArea = value
        End Set
    End Property
    Private m_strNomArea As String

    Public Property strNomDepto() As String
        Get
            Return m_strNomDepto
        End Get
        Set(ByVal value As String)
            m_strNomDepto = value
        End Set
    End Property
    Private m_strNomDepto As String
    
    Public Property Descripcion() As String
        Get
            Return m_Descripcion
        End Get
        Set(ByVal value As String)
            m_Descripcion = value
        End Set
    End Property
    Private m_Descripcion As String

End Class
''' <summary>
''' Record with an Integer sequence, four strings and a date. strPie1, strPie2, strCliente and
''' strTarjeta also appear with the same names and types in clsTicketDatos; since the classes share
''' no base type, values must be copied between them property by property.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class clsTransaccion

    Public Property intSecuencia() As Integer
        Get
            Return m_intSecuencia
        End Get
        Set(ByVal value As Integer)
            m_intSecuencia = value
        End Set
    End Property
    Private m_intSecuencia As Integer
    Public Property strPie1() As String
        Get
            Return m_strPie1
        End Get
        Set(ByVal value As String)
            m_strPie1 = value
        End Set
    End Property
    Private m_strPie1 As String
    Public Property strPie2() As String
        Get
            Return m_strPie2
        End Get
        Set(ByVal value As String)
            m_strPie2 = value
        End Set
    End Property
    Private m_strPie2 As String
    Public Property strCliente() As String
        Get
            Return m_strCliente
        End Get
        Set(ByVal value As String)
            m_strCliente = value
        End Set
    End Property
    Private m_strCliente As String
    ''' <summary>
    ''' Text here, whereas NoTarjeta in clsTransacciones is an Integer; "0042" keeps its zeros here
    ''' but becomes 42 once converted.
    ''' </summary>
    Public Property strTarjeta() As String
        Get
            Return m_strTarjeta
        End Get
        Set(ByVal value As String)
            m_strTarjeta = value
        End Set
    End Property
    Private m_strTarjeta As String
    Public Property datFecha() As Date
        Get
            Return m_datFecha
        End Get
        Set(ByVal value As Date)
            m_datFecha = value
        End Set
    End Property
    Private m_datFecha As Date
End Class
''' <summary>
''' Record holding a transaction number, date, product code and name, Decimal price, amount and
''' volume, and several text lines. Precio, Pesos and Litros are stored independently: if a caller
''' sets Precio to 20.50 and Litros to 10, nothing here makes Pesos 205.00, so their agreement
''' depends on whoever fills the record.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230")> _
Public Class clsTicketDatos
    Public Property intTipoCV() As Integer
        Get
            Return m_intTipoCV
        End Get
        Set(ByVal value As Integer)
            m_intTipoCV = value
        End Set
    End Property
    Private m_intTipoCV As Integer
    ''' <summary>
    ''' Capitalized Fecha, whereas clsTransacciones uses lowercase fecha; the XML elements therefore
    ''' differ by case.
    ''' </summary>
    Public Property Fecha() As Date
        Get
            Return m_Fecha
        End Get
        Set(ByVal value As Date)
            m_Fecha = value
        End Set
    End Property
    Private m_Fecha As Date
    Public Property NoTransacc() As Integer
        Get
            Return m_NoTransacc
        End Get
        Set(ByVal value As Integer)
            m_NoTransacc = value
        End Set
    End Property
    Private m_NoTransacc As Integer
    ''' <summary>
    ''' Product key kept as String, while other records in this namespace use an Integer
    ''' intProducto, so comparing the two needs a conversion.
    ''' </summary>
    Public Property NoProducto() As String
        Get
            Return m_NoProducto
        End Get
        Set(ByVal value As String)
            m_NoProducto = value
        End Set
    End Property
    Private m_NoProducto As String
    Public Property Precio() As Decimal
        Get
            Return m_Precio
        End Get
        Set(ByVal value As Decimal)
            m_Precio = value
        End Set
    End Property
    Private m_Precio As Decimal
    Public Property Pesos() As Decimal
        Get
            Return m_Pesos
        End Get
        Set(ByVal value As Decimal)
            m_Pesos = value
        End Set
    End Property
    Private m_Pesos As Decimal
    Public Property Litros() As Decimal
        Get
            Return m_Litros
        End Get
        Set(ByVal value As Decimal)
            m_Litros = value
        End Set
    End Property
    Private m_Litros As Decimal
    Public Property NombreProducto() As String
        Get
            Return m_NombreProducto
        End Get
        Set(ByVal value As String)
            m_NombreProducto = value
        End Set
    End Property
    Private m_NombreProducto As String
    Public Property strPie1() As String
        Get
            Return m_strPie1
        End Get
        Set(ByVal value As String)
            m_strPie1 = value
        End Set
    End Property
    Private m_strPie1 As String
    Public Property strPie2() As String
        Get
            Return m_strPie2
        End Get
        Set(ByVal value As String)
            m_strPie2 = value
        End Set
    End Property
    Private m_strPie2 As String
    Public Property strCliente() As String
        Get
            Return m_strCliente
        End Get
        Set(ByVal value As String)
            m_strCliente = value
        End Set
    End Property
    Private m_strCliente As String
    Public Property strVehiculo() As String
        Get
            Return m_strVehiculo
        End Get
        Set(ByVal value As String)
            m_strVehiculo = value
        End Set
    End Property
    Private m_strVehiculo As String
    Public Property strTarjeta() As String
        Get
            Return m_strTarjeta
        End Get
        Set(ByVal value As String)
            m_strTarjeta = value
        End Set
    End Property
    Private m_strTarjeta As String

End Class
''' <summary>
''' Record with a text table name and result, a Decimal amount, a date and three Integer keys. The
''' Integers default to 0 and are written even when unset, so a 0 in the XML can mean either unset
''' or a real zero.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class clsTransacciones
    Public Property Tabla() As String
        Get
            Return m_Tabla
        End Get
        Set(ByVal value As String)
            m_Tabla = value
        End Set
    End Property
    Private m_Tabla As String
    Public Property Resultado() As String
        Get
            Return m_Resultado
        End Get
        Set(ByVal value As String)
            m_Resultado = value
        End Set
    End Property
    Private m_Resultado As String
    Public Property monto() As Decimal
        Get
            Return m_monto
        End Get
        Set(ByVal value As Decimal)
            m_monto = value
        End Set
    End Property
    Private m_monto As Decimal
    Public Property fecha() As Date
        Get
            Return m_fecha
        End Get
        Set(ByVal value As Date)
            m_fecha = value
        End Set
    End Property
    Private m_fecha As Date
    Public Property NoCliente() As Integer
        Get
            Return m_NoCliente
        End Get
        Set(ByVal value As Integer)
            m_NoCliente = value
        End Set
    End Property
    Private m_NoCliente As Integer
    Public Property Clave() As Integer
        Get
            Return m_Clave
        End Get
        Set(ByVal value As Integer)
            m_Clave = value
        End Set
    End Property
    Private m_Clave As Integer
    ''' <summary>
    ''' Integer caps this value at 2,147,483,647, so text with more digits cannot be stored, and
    ''' CInt on it throws OverflowException.
    ''' </summary>
    Public Property NoTarjeta() As Integer
        Get
            Return m_NoTarjeta
        End Get
        Set(ByVal value As Integer)
            m_NoTarjeta = value
        End Set
    End Property
    Private m_NoTarjeta As Integer

End Class
''' <summary>
''' Record with two Decimal amounts, MontoPoliza and Conciliado, and otherwise text properties,
''' including a second amount, Monto, declared as String. Nothing links Monto to MontoPoliza: the
''' Decimal goes out in XML numeric form, so 1500.5 is written as 1500.5, while the string is sent
''' exactly as formatted, such as "1,500.50". Campo2, Campo7 and Campo8 are untyped text slots whose
''' content callers decide.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34230"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsPolizasCapturadas
    Public Property Estacion() As String
        Get
            Return m_Estacion
        End Get
        Set(ByVal value As String)
            m_Estacion = value
        End Set
    End Property
    Private m_Estacion As String
    Public Property fecha() As Date
        Get
            Return m_fecha
        End Get
        Set(ByVal value As Date)
            m_fecha = value
        End Set
    End Property
    Private m_fecha As Date
    Public Property TipoPoliza() As String
        Get
            Return m_TipoPoliza
        End Get
        Set(ByVal value As String)
            m_TipoPoliza = value
        End Set
    End Property
    Private m_TipoPoliza As String
    Public Property MontoPoliza() As Decimal
        Get
            Return m_MontoPoliza
        End Get
        Set(ByVal value As Decimal)
            m_MontoPoliza = value
        End Set
    End Property
    Private m_MontoPoliza As Decimal
    ''' <summary>
    ''' Decimal with default 0D; the class applies no rule tying it to MontoPoliza.
    ''' </summary>
    Public Property Conciliado() As Decimal
        Get
            Return m_Conciliado
        End Get
        Set(ByVal value As Decimal)
            m_Conciliado = value
        End Set
    End Property
    Private m_Conciliado As Decimal
    Public Property Cuenta() As String
        Get
            Return m_Cuenta
        End Get
        Set(ByVal value As String)
            m_Cuenta = value
        End Set
    End Property
    Private m_Cuenta As String
    Public Property Campo2() As String
        Get
            Return m_Campo2
        End Get
        Set(ByVal value As String)
            m_Campo2 = value
        End Set
    End Property
    Private m_Campo2 As String
    Public Property TipoCuenta() As String
        Get
            Return m_TipoCuenta
        End Get
        Set(ByVal value As String)
            m_TipoCuenta = value
        End Set
    End Property
    Private m_TipoCuenta As String
    Public Property Monto() As String
        Get
            Return m_Monto
        End Get
        Set(ByVal value As String)
            m_Monto = value
        End Set
    End Property
    Private m_Monto As String
    Public Property Movimiento() As String
        Get
            Return m_Movimiento
        End Get
        Set(ByVal value As String)
            m_Movimiento = value
        End Set
    End Property
    Private m_Movimiento As String
    Public Property Concepto() As String
        Get
            Return m_Concepto
        End Get
        Set(ByVal value As String)
            m_Concepto = value
        End Set
    End Property
    Private m_Concepto As String
    Public Property Campo7() As String
        Get
            Return m_Campo7
        End Get
        Set(ByVal value As String)
            m_Campo7 = value
        End Set
    End Property
    Private m_Campo7 As String
    Public Property Campo8() As String
        Get
            Return m_Campo8
        End Get
        Set(ByVal value As String)
            m_Campo8 = value
        End Set
    End Property
    Private m_Campo8 As String
End Class
End Namespace
