''' <summary>
''' Holds the application's shared state and the helpers built around it. The state includes session
''' selections, report filter values and DataTables that several routines replace on each call. Most
''' routines pass their arguments to a query method on the shared ws instance, copy the returned
''' array into a DataTable with fixed column names, and sometimes bind that table to a DataGridView.
''' Callers must run a Busca routine before reading the table it fills. dtNotas is shared by four
''' routines, so its columns depend on which of them ran last. Other helpers convert any typed array
''' to a DataTable by reflection, send a PDF by SMTP and load a delimited text file into a table.
''' </summary>
Module Variables
    ''' <summary>
    ''' Globales
    ''' </summary>
    Public ws As New wsWelridor.Service1
    Public wsf As New wsFactura.wsFactura
    Public empresa As New wsFactura.Empresa
    ''' <summary>
    ''' Set by both report functions: True when the returned table has no rows, False otherwise, and
    ''' False until either runs.
    ''' </summary>
    Public Reporte_Vacio As Boolean = False
    Public wsCre As New wsCreditos.Service1

    ''' <summary>
    ''' Variables Globales
    ''' </summary>
    Public Noes As String = ""
    Public TipoPol As String = ""
    Public NameEstacion As String = ""
    Public usuario_session As String = ""
    Public zona As Integer = 0
    ''' <summary>
    ''' Both aging-report routines pass this as the last argument of
    ''' ws.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C, so it must be set before they run.
    ''' </summary>
    Public nombre_zona As String = ""
    Public intDepto As Integer = 0
    Public intArea As Integer = 0
    Public Cliente As Integer = 0
    Public NombreCliente As String = ""
    Public intEmpresa As Integer = 0
    Public intestatus As Integer = 0
    Public NombreEstatus As String = ""
    Public NombreEmpresa As String = ""
    Public Filial As Integer = 0
    Public NombreFilial As String = ""
    Public Sucursal As Integer = 0
    Public NombreSucursal As String = ""
    Public TipoNota As Integer = 0
    Public NombreTipoNota As String = ""
    Public formulario_origen As String = ""
    ''' <summary>
    ''' BuscaClientes assigns a new instance here on each call, so code still holding the previous
    ''' table keeps the old rows.
    ''' </summary>
    Public dtClientes As New DataTable
    Public dtFiliales As New DataTable
    Public dtEmpresas As New DataTable
    Public dtEstatus As New DataTable
    ''' <summary>
    ''' Rebuilt by Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C and bound as the grid's
    ''' data source.
    ''' </summary>
    Public dtReporte_EXCC4040 As New DataTable
    ''' <summary>
    ''' BuscaTipoNota, BuscaNotas, Conciliacion_Dia_Vales and Monitoreo_Movimientos all replace this
    ''' with a table of their own column set.
    ''' </summary>
    Public dtNotas As New DataTable
    Public dtEXCC4040 As New DataTable
    Public serieNota As String = ""
    Public NumeroNota As String = ""
    'Valiuables del Reporte_Estado_Cuenta
    Public EXCC4040_intTipo As Integer = 0
    Public EXCC4040_intTipo2 As Integer = 0
    Public EXCC4040_intEstatus As Integer = 0
    Public EXCC4040_lngCliente As Integer = 0
    Public EXCC4040_intArea As Integer = 0
    Public EXCC4040_intDepto As Integer = 0
    Public EXCC4040_intOrden As Integer = 0
    Public EXCC4040_DiasVence As Integer = 0
    Public EXCC4040_Incluir As Integer = 0
    Public EXCC4360_TipoDetalle As String = ""
    Public EXCC4360_TipoOrden As String = ""
    Public EXCC4360_TipoPorcentaje As String = ""
    Public EXCC4360_TipoPorCliente As String = ""
    Public EXCC4360_DiasX_Periodo As String = ""
    Public EXCC4360_Fecha_Corte As String = ""
    Public EXCC4360_Incluir As String = ""
    Public EXCC4040_FechaCorte As Date
    ''' <summary>
    ''' Compared case-insensitively with "usuarioconsulta" in the aging report to hide the email and
    ''' checkbox columns.
    ''' </summary>
    Public NombreUsuario As String = ""
    ''' <summary>
    ''' Metodo para buscar textoa tavez de un for
    ''' </summary>
    Public Function BuscarTexto(ByVal Texto As String, ByVal Busqueda As String) As Boolean
        ' InStr returns the 1-based position of the first match or 0. Binary comparison is case
        ' sensitive, so searching "abc" in "xABCx" gives 0 and False. An empty Busqueda returns
        ' the start position 1, which gives True.
        Dim ExisteTexto As Integer = InStr(1, Texto, Busqueda, CompareMethod.Binary)
        If ExisteTexto > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Builds one column per property, named and typed as that property, in the order GetProperties
    ''' returned them. FillData depends on this matching set of names.
    ''' </summary>
    Private Function CreateDataTable(ByVal propiedades() As System.Reflection.PropertyInfo)
        Dim tabla As New DataTable
        For Each propiedad As System.Reflection.PropertyInfo In propiedades
            Dim columna As New DataColumn
            columna.ColumnName = propiedad.Name
            columna.DataType = propiedad.PropertyType
            tabla.Columns.Add(columna)
        Next
        Return tabla
    End Function
    ''' <summary>
    ''' Reads each property of obj by reflection and stores it under the column of the same name. dt
    ''' must come from CreateDataTable with the same property array. Nothing is the index argument
    ''' for non-indexed properties.
    ''' </summary>
    Private Sub FillData(ByVal Propiedades() As System.Reflection.PropertyInfo, ByRef dt As DataTable, ByVal obj As Object)
        Dim fila As DataRow = dt.NewRow
        For Each Propiedad As System.Reflection.PropertyInfo In Propiedades
            fila(Propiedad.Name) = Propiedad.GetValue(obj, Nothing)
        Next
        dt.Rows.Add(fila)
    End Sub
    ''' <summary>
    ''' Columns added by name only are String-typed, so client numbers are stored as text and sort
    ''' textually. For example, "10" sorts before "9".
    ''' </summary>
    Sub BuscaClientes(ByVal intZona As Integer, ByVal strNombre As String)
        dtClientes = New DataTable
        Dim arrMovimientos() As wsWelridor.clsqryEXCC2020_Consultacliente
        With dtClientes.Columns
            .Add("Numero")
            .Add("Cliente")
        End With
        arrMovimientos = ws.qryEXCC2020_ConsultaclienteXNombre(intZona, strNombre)
        Dim row As DataRow
        For Each mov As wsWelridor.clsqryEXCC2020_Consultacliente In arrMovimientos
            row = dtClientes.NewRow
            row("Numero") = mov.lngCliente
            row("Cliente") = mov.NombreCliente
            dtClientes.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Inside this routine, intDepto is the parameter, not the module-level field of the same name.
    ''' Department fields map to Depto/Departamento and area fields map to Suc/Sucursal.
    ''' </summary>
    Sub BuscaFilial(ByVal intZona As Integer, ByVal intCliente As Integer, ByVal intDepto As Integer)
        dtFiliales = New DataTable
        Dim arrFiliales() As wsWelridor.clsqryEXCC2020_ConsultaFilial
        With dtFiliales.Columns
            .Add("Depto")
            .Add("Departamento")
            .Add("Suc")
            .Add("Sucursal")
        End With
        ' The fourth argument is always 0 here.
        arrFiliales = ws.qryEXCC2020_ConsultaFilial(intZona, intCliente, intDepto, 0)
        Dim row As DataRow
        For Each Filial As wsWelridor.clsqryEXCC2020_ConsultaFilial In arrFiliales
            row = dtFiliales.NewRow
            row("Depto") = Filial.intDepto
            row("Departamento") = Filial.Depto
            row("Suc") = Filial.intArea
            row("Sucursal") = Filial.Area
            dtFiliales.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds dtEmpresas from scratch, with both columns stored as text.
    ''' </summary>
    Sub BuscaEmpresa(ByVal intZona As Integer)
        dtEmpresas = New DataTable
        Dim arrEmpresas() As wsWelridor.clsEmpresas
        With dtEmpresas.Columns
            .Add("intEmpresa")
            .Add("Empresa")
        End With
        arrEmpresas = ws.qryEXCC2020_ConsultaEmpresas(intZona)
        Dim row As DataRow
        For Each Empresa As wsWelridor.clsEmpresas In arrEmpresas
            row = dtEmpresas.NewRow
            row("intEmpresa") = Empresa.intEmpresa
            row("Empresa") = Empresa.Nombre
            dtEmpresas.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds dtEstatus the same way, keyed by zone only.
    ''' </summary>
    Sub BuscaEstatus(ByVal intZona As Integer)
        dtEstatus = New DataTable
        Dim arrEstatus() As wsWelridor.clsEstatus
        With dtEstatus.Columns
            .Add("intEstatus")
            .Add("Estatus")
        End With
        arrEstatus = ws.qryEXCC2020_ConsultaEstatus(intZona)
        Dim row As DataRow
        For Each Estatus As wsWelridor.clsEstatus In arrEstatus
            row = dtEstatus.NewRow
            row("intEstatus") = Estatus.intEstatus
            row("Estatus") = Estatus.Estatus
            dtEstatus.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Fetches the aging rows, builds dtReporte_EXCC4040 with display-ready text, and binds it to
    ''' the grid behind three editable checkbox columns. The checkbox state lives only in the grid
    ''' cells, not in the table, and the next call clears it.
    ''' </summary>
    Public Sub Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(ByVal dg As DataGridView, ByVal intzona As Integer,
                              ByVal intTipo As Integer, ByVal intTipo2 As Integer,
                              ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer,
                              ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String,
                              ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer)
        dtReporte_EXCC4040 = New DataTable
        Dim arrEstadoCuenta() As wsWelridor.clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C
        ' 1-based row counter for the "#" column, following the order in which the service
        ' returned the rows.
        Dim linea As Integer = 1

        Dim row As DataRow
        With dtReporte_EXCC4040.Columns
            .Add("#")
            .Add("EM@IL-1")
            .Add("EM@IL-2")
            .Add("EM@IL-SUP")
            .Add("CTE")
            .Add("ESTATUS")
            .Add("NOMBRE")
            .Add("PORVENCER")
            .Add("VENCIDO7")
            .Add("VENCIDO14")
            .Add("VENCIDO+15")
            .Add("TOTAL")
            .Add("F1")
            .Add("F2")
            .Add("F3")
        End With
        'Obtener el arreglo del wServices.
        arrEstadoCuenta = ws.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, nombre_zona)
        'Recorrer el arreglo
        For Each mov As wsWelridor.clsqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C In arrEstadoCuenta
            'crear rows y asignar los valores del arreglo
            row = dtReporte_EXCC4040.NewRow
            row("#") = linea
            row("EM@IL-1") = mov.CorreoCliente1
            row("EM@IL-2") = mov.CorreoCliente2
            row("EM@IL-SUP") = mov.CorreoCreditosGALNODOR
            row("CTE") = mov.lngcliente
            row("ESTATUS") = mov.strNomEstatus
            row("NOMBRE") = mov.strNomCliente
            ' FormatNumber gives text with two decimals and culture grouping, e.g. 1234.5 becomes
            ' "1,234.50" under en-US. Because the column is String, sorting these amounts in the
            ' grid is textual.
            row("PORVENCER") = FormatNumber(mov.porVencer, 2)
            row("VENCIDO7") = FormatNumber(mov.Vencido7, 2)
            row("VENCIDO14") = FormatNumber(mov.Vencido14, 2)
            row("VENCIDO+15") = FormatNumber(mov.VencidoMas15, 2)
            row("TOTAL") = FormatNumber(mov.Total, 2)
            row("F1") = mov.Firma1
            row("F2") = mov.Firma2
            row("F3") = mov.Firma3
            dtReporte_EXCC4040.Rows.Add(row)
            linea = linea + 1
        Next

        dg.Columns.Clear()
        Dim colCb1 As New DataGridViewCheckBoxColumn
        Dim colCb2 As New DataGridViewCheckBoxColumn
        Dim colCb3 As New DataGridViewCheckBoxColumn

        colCb1.Name() = "ENVIO"
        colCb1.ReadOnly = False
        dg.Columns.Add(colCb1)

        colCb2.Name() = "AVISO"
        colCb2.ReadOnly = False
        dg.Columns.Add(colCb2)

        colCb3.Name() = "SUSP"
        colCb3.ReadOnly = False
        dg.Columns.Add(colCb3)
        ' The bound columns take their names from the DataTable columns, which the lookups below
        ' depend on.
        dg.DataSource = dtReporte_EXCC4040
        ' The grid must stay editable so the checkbox columns can be ticked. The loop below locks
        ' every other column.
        dg.ReadOnly = False
        ' voy a fijar el ancho y los al que van alineados tambien alas columnas de dinero alineadas a la derecha 
        dg.Columns("#").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("#").Width = 30
        dg.Columns("EM@IL-1").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("EM@IL-2").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("EM@IL-SUP").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("EM@IL-1").Width = 150 'Email-1
        dg.Columns("EM@IL-2").Width = 150 'Email-2
        dg.Columns("ESTATUS").Width = 30 'ESTATUS
        dg.Columns("ENVIO").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("AVISO").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("SUSP").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("ESTATUS").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("CTE").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("ENVIO").Width = 50
        dg.Columns("AVISO").Width = 50
        dg.Columns("SUSP").Width = 50 'Suspender
        dg.Columns("CTE").Width = 50
        dg.Columns("PORVENCER").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("PORVENCER").Width = 100
        dg.Columns("PORVENCER").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("VENCIDO7").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("VENCIDO7").Width = 100
        dg.Columns("VENCIDO7").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("VENCIDO14").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("VENCIDO14").Width = 100
        dg.Columns("VENCIDO14").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("VENCIDO+15").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("VENCIDO+15").Width = 100
        dg.Columns("VENCIDO+15").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg.Columns("TOTAL").AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        dg.Columns("TOTAL").Width = 100
        dg.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Every column, checkboxes included, gets automatic sorting. Only the three checkbox
        ' columns stay writable.
        For Each colum As DataGridViewColumn In dg.Columns
            colum.SortMode = DataGridViewColumnSortMode.Automatic
            If colum.Name <> "ENVIO" And colum.Name <> "AVISO" And colum.Name <> "SUSP" Then
                colum.ReadOnly = True
            Else
                colum.ReadOnly = False
            End If
        Next

        ' UCase on both sides makes the match case-insensitive, so "UsuarioConsulta" also hides
        ' the emails and all three checkbox columns.
        If UCase(NombreUsuario) = UCase("usuarioconsulta") Then
            dg.Columns("EM@IL-1").Visible = False
            dg.Columns("EM@IL-2").Visible = False
            dg.Columns("ENVIO").Visible = False
            dg.Columns("SUSP").Visible = False
            dg.Columns("AVISO").Visible = False
        End If
        ' The signature and supervisor-email columns stay in the bound rows for code that reads
        ' them, but they are never shown.
        dg.Columns("F1").Visible = False
        dg.Columns("F2").Visible = False
        dg.Columns("F3").Visible = False
        dg.Columns("EM@IL-SUP").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Passes all filters and the statement parameters to the detail query, converts the result by
    ''' reflection so each column keeps its property type, and flags empty results.
    ''' </summary>
    Function Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(ByVal dg As DataGridView, ByVal intzona As Integer,
                              ByVal intTipo As Integer, ByVal intTipo2 As Integer,
                              ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer,
                              ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String,
                              ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer,
                              ByVal fecha_corte_estado_cuenta As Date, ByVal dias_periodo As String, ByVal incluir_tipo As String, ByVal fecha_generacion As String) As DataTable
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto,
                                                               intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir,
                                                               fecha_corte_estado_cuenta, dias_periodo, incluir_tipo, fecha_generacion))
        ' Both report functions give their table the same fixed name.
        dt.TableName = "DataSet1"
        ' These two tests together set Reporte_Vacio to True for zero rows and to False otherwise.
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Makes the same service call as Generar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C but
    ''' returns the raw reflected table. Amounts keep their numeric types instead of becoming
    ''' FormatNumber text, and no grid is touched.
    ''' </summary>
    Function Mostrar_Reporte_qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(ByVal dg As DataGridView, ByVal intzona As Integer,
                              ByVal intTipo As Integer, ByVal intTipo2 As Integer,
                              ByVal intEstatus As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer,
                              ByVal intDepto As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal FechaCorte As String,
                              ByVal intOrden As Integer, ByVal DiasVence As Integer, ByVal Incluir As Integer) As DataTable
        Dim dt As New DataTable
        dt = ConvertToDataTable(ws.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C(intzona, intTipo, intTipo2, intEstatus, lngCliente, intArea, intDepto, intEmpresa, intEstacion, FechaCorte, intOrden, DiasVence, Incluir, nombre_zona))
        dt.TableName = "DataSet1"
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Columns come from the array's runtime element type, not its contents. An empty array of
    ''' clsEmpresas still yields a table with one column per public property and zero rows. Arrays
    ''' of reference types are accepted as Object() through array covariance.
    ''' </summary>
    Function ConvertToDataTable(ByVal array() As Object)
        Dim propiedades() As System.Reflection.PropertyInfo = array.GetType.GetElementType().GetProperties
        Dim dt As DataTable = CreateDataTable(propiedades)
        If array.Length <> 0 Then
            For Each a As Object In array
                FillData(propiedades, dt, a)
            Next
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Overwrites dtNotas with a two-column ID/TipoNota table.
    ''' </summary>
    Sub BuscaTipoNota(ByVal intZona As Integer, ByVal intNota As Integer)
        dtNotas = New DataTable
        Dim arrEstatus() As wsWelridor.clsqryEXCC2020_ConsultaTipoNota
        With dtNotas.Columns
            .Add("ID")
            .Add("TipoNota")
        End With
        arrEstatus = ws.qryEXCC2020_ConsultaTipoNota(intZona, intNota)
        Dim row As DataRow
        For Each Nota As wsWelridor.clsqryEXCC2020_ConsultaTipoNota In arrEstatus
            row = dtNotas.NewRow
            row("ID") = Nota.intTipoNota
            row("TipoNota") = Nota.strNombre
            dtNotas.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Client and note number arrive as String and are passed on unchanged. Overwrites dtNotas with
    ''' five text columns.
    ''' </summary>
    Sub BuscaNotas(ByVal intZona As Integer, ByVal lngCliente As String, ByVal strletrafolio As String, ByVal dblnota As String)
        dtNotas = New DataTable
        Dim arrNotasCredito() As wsWelridor.clsqryEXCC2020_NotasCredito
        With dtNotas.Columns
            .Add("LF")
            .Add("NOTA")
            .Add("MONTO")
            .Add("CLIENTE")
            .Add("ESTACION")
        End With
        arrNotasCredito = ws.qryEXCC2020_ConsultaNotas(intZona, lngCliente, strletrafolio, dblnota)
        Dim row As DataRow
        For Each Notas As wsWelridor.clsqryEXCC2020_NotasCredito In arrNotasCredito
            row = dtNotas.NewRow
            row("LF") = Notas.strletrafolio
            row("NOTA") = Notas.dblNota
            row("MONTO") = Notas.dblMontoNota
            row("CLIENTE") = Notas.NombreCliente
            row("ESTACION") = Notas.NombreEstacion
            dtNotas.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' intempresa is converted with CInt, so it must hold numeric text. An empty or non-numeric
    ''' value raises InvalidCastException before the query runs.
    ''' </summary>
    Sub Conciliacion_Dia_Vales(ByVal intestacion As Integer, ByVal intempresa As String, ByVal datfecha As Date, ByVal strcuenta As String, ByVal referencia As String, ByVal ligado As Integer, ByVal filtro_monto As String,
                               ByVal fecha_inicio_edo_cuenta As String, ByVal fecha_final_edo_cuenta As String, ByVal folio As String)
        dtNotas = New DataTable
        Dim arrconciliacion() As wsWelridor.clsqry_Conciliacion_dia

        With dtNotas.Columns
            .Add("ESTACION")
            .Add("FECHA")
            .Add("CUENTA")
            .Add("DEBE")
            .Add("HABER")
            .Add("MONTOMOVIMIENTO")
            .Add("FOLIO")
            .Add("DESCRIPCION")
            .Add("REFERENCIA")
            .Add("INTMOVIMIENTO")
            .Add("intEstatus")
        End With

        arrconciliacion = ws.qry_Conciliacion_dia_V2(CStr(intestacion), CInt(intempresa), datfecha, strcuenta, referencia, ligado, filtro_monto,
                                                     fecha_inicio_edo_cuenta, fecha_final_edo_cuenta, folio)

        Dim row As DataRow
        For Each conciliacion As wsWelridor.clsqry_Conciliacion_dia In arrconciliacion
            row = dtNotas.NewRow
            row("ESTACION") = conciliacion.strEstacion
            ' Rows whose account is "TOTALES" are summary rows and get a blank date. Other rows
            ' use the culture's short date format.
            If conciliacion.strCuenta = "TOTALES" Then
                row("FECHA") = ""
            Else
                row("FECHA") = conciliacion.datFecha.ToShortDateString
            End If
            row("CUENTA") = conciliacion.strCuenta
            ' Amounts of zero or less are shown as blank rather than "0.00". MONTOMOVIMIENTO keeps
            ' the raw value.
            If conciliacion.haber > 0 Then
                row("HABER") = FormatNumber(conciliacion.haber, 2)
            Else
                row("HABER") = ""
            End If
            If conciliacion.debe > 0 Then
                row("DEBE") = FormatNumber(conciliacion.debe, 2)
            Else
                row("DEBE") = ""
            End If
            row("MONTOMOVIMIENTO") = conciliacion.montoMovimiento
            row("FOLIO") = conciliacion.Folio
            row("DESCRIPCION") = conciliacion.descripcion
            row("REFERENCIA") = conciliacion.referencia
            row("INTMOVIMIENTO") = conciliacion.intmovimiento
            row("intEstatus") = conciliacion.intEstatus
            dtNotas.Rows.Add(row)
        Next

    End Sub
    ''' <summary>
    ''' Overwrites dtNotas with bank movements and binds it straight to the grid, whose columns then
    ''' fill the available width.
    ''' </summary>
    Sub Monitoreo_Movimientos(ByVal dg As DataGridView)
        dtNotas = New DataTable
        Dim arrconciliacion() As wsWelridor.clsMonitoreoMovimientos
        With dtNotas.Columns
            .Add("CUENTA")
            .Add("FECHA")
            .Add("DESCRIPCION")
            .Add("DETALLADA")
            .Add("DEPOSITOS")
            .Add("RETIROS")
        End With
        arrconciliacion = ws.qry_Monitoreo_Movimientos()
        Dim row As DataRow
        For Each conciliacion As wsWelridor.clsMonitoreoMovimientos In arrconciliacion
            row = dtNotas.NewRow
            row("CUENTA") = conciliacion.Cuenta
            ' Zero-padded day and month, e.g. day 5 of month 3 gives "05-03-" followed by the
            ' four-digit year.
            row("FECHA") = Format(conciliacion.FechaOperacion, "dd-MM-yyyy")
            row("DESCRIPCION") = conciliacion.Descripcion
            row("DETALLADA") = conciliacion.Descripcion_Detallada
            row("DEPOSITOS") = conciliacion.Depositos
            row("RETIROS") = conciliacion.Retiros
            dtNotas.Rows.Add(row)
        Next
        dg.DataSource = dtNotas
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Sends one HTML message whose body is Firma, with the PDF attached. Each of the three
    ''' addresses goes into To only if it is non-empty and passes IsValidEmail.
    ''' </summary>
    Sub Envio_Correo(ByVal Ruta_Archivo_pdf As String, ByVal correo_copia As String, ByVal correo_cliente As String,
                     ByVal Firma As String, ByVal intzona As Integer, ByVal Titulo_Correo As String, ByVal correo_creditos_zona As String)
        Dim email As New System.Net.Mail.MailMessage
        Dim smtp_account As New System.Net.Mail.SmtpClient
        ' This opens the attachment file here, so a bad path fails before any recipient is
        ' checked.
        Dim Adjunto As New System.Net.Mail.Attachment(Ruta_Archivo_pdf)
        smtp_account.Credentials = New System.Net.NetworkCredential("<SMTP_USUARIO>", "<SMTP_CONTRASENA>")
        smtp_account.Host = My.Settings.ServidorCorreo
        smtp_account.Port = "25"

        ' IsValidEmail already returns False for empty text. The "<>" test only repeats that
        ' condition.
        If correo_cliente <> "" And IsValidEmail(correo_cliente) Then
            email.To.Add(correo_cliente)
        End If

        If correo_copia <> "" And IsValidEmail(correo_copia) Then
            ' The copy address goes into To like the others, not into CC.
            email.To.Add(correo_copia)
        End If

        If correo_creditos_zona <> "" And IsValidEmail(correo_creditos_zona) Then
            email.To.Add(correo_creditos_zona)
        End If

        ' The sender's display name and the subject are both Titulo_Correo.
        email.From = New System.Net.Mail.MailAddress("notificaciones@empresa.example", Titulo_Correo, System.Text.Encoding.UTF8)
        email.Subject = Titulo_Correo
        email.SubjectEncoding = System.Text.Encoding.UTF8
        email.Body = Firma
        email.BodyEncoding = System.Text.Encoding.UTF8
        email.Priority = System.Net.Mail.MailPriority.Normal
        email.IsBodyHtml = True
        email.Attachments.Add(Adjunto)

        Try
            ' If none of the three addresses was added, SmtpClient.Send throws because the message
            ' has no recipients.
            smtp_account.Send(email)
        Finally
            ' Disposing the message also disposes the attachment, which releases the PDF file
            ' whether Send succeeds or throws.
            email.Dispose()
        End Try
        smtp_account = Nothing
    End Sub

    ''' <summary>
    ''' In VB, Nothing compares equal to String.Empty, so both Nothing and "" return False here.
    ''' </summary>
    Function IsValidEmail(ByVal email As String) As Boolean
        If email = String.Empty Then Return False
        Dim rgx As New System.Text.RegularExpressions.Regex("^[\w._%-]+@[\w.-]+\.[a-zA-Z]{2,}$")
        Dim match As System.Text.RegularExpressions.Match = rgx.Match(email)
        ' Captures.Count is non-zero only when the whole pattern matched.
        Return match.Captures.Count <> 0
    End Function
    ''' <summary>
    ''' Loads a delimited text file into a DataTable. The first line only sets how many columns
    ''' there are, and every following line becomes a row of strings.
    ''' </summary>
    Public Function ConstruirDatatable(ByVal RutaCompletaArchivo As String, ByVal Separador As Char) As DataTable

        Dim dt As New DataTable("MyTable")
        Dim Lector As System.IO.StreamReader = Nothing
        Dim Strlineas As String
        Dim Array_Columnas() As String
        Dim I As Integer
        Dim Fila As DataRow
        Try
            'Abrimos el archivo que esta en la ruta completa.
            Lector = System.IO.File.OpenText(RutaCompletaArchivo)
            ' Leemos la primera linea del archivo y sacamos las columnas necesaria para la crear la table.
            Strlineas = Lector.ReadLine
            ' The header text is discarded. Only its field count is kept.
            Array_Columnas = Strlineas.Split(Separador)
            For I = 0 To Array_Columnas.Length - 1
                ' The Integer is converted to the column name, so the columns are named "0", "1",
                ' "2" and so on.
                dt.Columns.Add(New DataColumn(I))
            Next
            'leemos las siguientes filas que tienen datos.
            Do While (Lector.Peek <> -1)
                Strlineas = Lector.ReadLine
                Array_Columnas = Strlineas.Split(Separador)
                Fila = dt.NewRow
                ' With header "a;b;c", the line "1;2" fills two cells and leaves the third DBNull.
                ' The line "1;2;3;4" fails at index 3, and the catch below rethrows that failure.
                For I = 0 To Array_Columnas.Length - 1
                    Fila(I) = Array_Columnas(I).ToString
                Next
                dt.Rows.Add(Fila)
            Loop
            Lector.Close()
        Catch ex As Exception
            ' The rethrown exception keeps only the original message, prefixed with this text.
            Throw New Exception("Ha ocurrido el siguiente error al importar el archivo: " & ex.Message)
        Finally
            ' Runs on both success and failure, so the file handle is released even when a line
            ' fails to parse.
            If Lector IsNot Nothing Then Lector.Close()
        End Try

        Return dt
    End Function
End Module
