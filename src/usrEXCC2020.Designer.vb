<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrEXCC2020
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblFolioNota = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboEstaciones = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.btnCliente = New System.Windows.Forms.Button()
        Me.txtCliente = New System.Windows.Forms.TextBox()
        Me.txtNombreCliente = New System.Windows.Forms.TextBox()
        Me.btnFilial = New System.Windows.Forms.Button()
        Me.txtFilial = New System.Windows.Forms.TextBox()
        Me.txtNombreFilial = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSucursal = New System.Windows.Forms.TextBox()
        Me.txtNombreSucursal = New System.Windows.Forms.TextBox()
        Me.btnTipoNota = New System.Windows.Forms.Button()
        Me.txtTipoNota = New System.Windows.Forms.TextBox()
        Me.txtNombreTipoNota = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFactura = New System.Windows.Forms.TextBox()
        Me.lblFactura = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboFormaPago = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCuentaPago = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtConcepto = New System.Windows.Forms.TextBox()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Producto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Precio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PtajeIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Importe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSubtotal = New System.Windows.Forms.Label()
        Me.btnNotas = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblIVA = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFolioNota, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstaciones, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpFecha, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCliente, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCliente, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreCliente, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFilial, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilial, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreFilial, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSucursal, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreSucursal, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnTipoNota, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTipoNota, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreTipoNota, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFactura, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFactura, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cboFormaPago, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCuentaPago, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtConcepto, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.dgDetalle, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSubtotal, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.btnNotas, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIVA, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 1, 14)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 15
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(633, 640)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(234, 32)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nota de Crédito"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFolioNota
        '
        Me.lblFolioNota.AutoSize = True
        Me.lblFolioNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFolioNota.ForeColor = System.Drawing.Color.DarkRed
        Me.lblFolioNota.Location = New System.Drawing.Point(243, 0)
        Me.lblFolioNota.Name = "lblFolioNota"
        Me.lblFolioNota.Size = New System.Drawing.Size(387, 32)
        Me.lblFolioNota.TabIndex = 1
        Me.lblFolioNota.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Estación:"
        '
        'cboEstaciones
        '
        Me.cboEstaciones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEstaciones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstaciones, 2)
        Me.cboEstaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstaciones.FormattingEnabled = True
        Me.cboEstaciones.Location = New System.Drawing.Point(133, 35)
        Me.cboEstaciones.Name = "cboEstaciones"
        Me.cboEstaciones.Size = New System.Drawing.Size(497, 28)
        Me.cboEstaciones.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(78, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fecha:"
        '
        'dtpFecha
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.dtpFecha, 2)
        Me.dtpFecha.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(133, 69)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(150, 26)
        Me.dtpFecha.TabIndex = 5
        '
        'btnCliente
        '
        Me.btnCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCliente.Location = New System.Drawing.Point(3, 101)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(124, 28)
        Me.btnCliente.TabIndex = 6
        Me.btnCliente.Text = "Cliente:"
        Me.btnCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCliente.UseVisualStyleBackColor = True
        '
        'txtCliente
        '
        Me.txtCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCliente.Location = New System.Drawing.Point(133, 101)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.ReadOnly = True
        Me.txtCliente.Size = New System.Drawing.Size(104, 26)
        Me.txtCliente.TabIndex = 7
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.BackColor = System.Drawing.SystemColors.Menu
        Me.txtNombreCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombreCliente.Location = New System.Drawing.Point(243, 101)
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.ReadOnly = True
        Me.txtNombreCliente.Size = New System.Drawing.Size(387, 26)
        Me.txtNombreCliente.TabIndex = 8
        '
        'btnFilial
        '
        Me.btnFilial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFilial.Location = New System.Drawing.Point(3, 135)
        Me.btnFilial.Name = "btnFilial"
        Me.btnFilial.Size = New System.Drawing.Size(124, 28)
        Me.btnFilial.TabIndex = 9
        Me.btnFilial.Text = "Filial:"
        Me.btnFilial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFilial.UseVisualStyleBackColor = True
        '
        'txtFilial
        '
        Me.txtFilial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilial.Location = New System.Drawing.Point(133, 135)
        Me.txtFilial.Name = "txtFilial"
        Me.txtFilial.ReadOnly = True
        Me.txtFilial.Size = New System.Drawing.Size(104, 26)
        Me.txtFilial.TabIndex = 10
        '
        'txtNombreFilial
        '
        Me.txtNombreFilial.BackColor = System.Drawing.SystemColors.Menu
        Me.txtNombreFilial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombreFilial.Location = New System.Drawing.Point(243, 135)
        Me.txtNombreFilial.Name = "txtNombreFilial"
        Me.txtNombreFilial.ReadOnly = True
        Me.txtNombreFilial.Size = New System.Drawing.Size(387, 26)
        Me.txtNombreFilial.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Sucursal:"
        '
        'txtSucursal
        '
        Me.txtSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSucursal.Location = New System.Drawing.Point(133, 169)
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.ReadOnly = True
        Me.txtSucursal.Size = New System.Drawing.Size(104, 26)
        Me.txtSucursal.TabIndex = 13
        '
        'txtNombreSucursal
        '
        Me.txtNombreSucursal.BackColor = System.Drawing.SystemColors.Menu
        Me.txtNombreSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombreSucursal.Location = New System.Drawing.Point(243, 169)
        Me.txtNombreSucursal.Name = "txtNombreSucursal"
        Me.txtNombreSucursal.ReadOnly = True
        Me.txtNombreSucursal.Size = New System.Drawing.Size(387, 26)
        Me.txtNombreSucursal.TabIndex = 14
        '
        'btnTipoNota
        '
        Me.btnTipoNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTipoNota.Location = New System.Drawing.Point(3, 201)
        Me.btnTipoNota.Name = "btnTipoNota"
        Me.btnTipoNota.Size = New System.Drawing.Size(124, 28)
        Me.btnTipoNota.TabIndex = 15
        Me.btnTipoNota.Text = "Tipo Nota:"
        Me.btnTipoNota.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTipoNota.UseVisualStyleBackColor = True
        '
        'txtTipoNota
        '
        Me.txtTipoNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTipoNota.Location = New System.Drawing.Point(133, 201)
        Me.txtTipoNota.Name = "txtTipoNota"
        Me.txtTipoNota.ReadOnly = True
        Me.txtTipoNota.Size = New System.Drawing.Size(104, 26)
        Me.txtTipoNota.TabIndex = 16
        '
        'txtNombreTipoNota
        '
        Me.txtNombreTipoNota.BackColor = System.Drawing.SystemColors.Menu
        Me.txtNombreTipoNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombreTipoNota.Location = New System.Drawing.Point(243, 201)
        Me.txtNombreTipoNota.Name = "txtNombreTipoNota"
        Me.txtNombreTipoNota.ReadOnly = True
        Me.txtNombreTipoNota.Size = New System.Drawing.Size(387, 26)
        Me.txtNombreTipoNota.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(64, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 20)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Factura:"
        '
        'txtFactura
        '
        Me.txtFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFactura.Location = New System.Drawing.Point(133, 235)
        Me.txtFactura.Name = "txtFactura"
        Me.txtFactura.Size = New System.Drawing.Size(104, 26)
        Me.txtFactura.TabIndex = 19
        '
        'lblFactura
        '
        Me.lblFactura.AutoSize = True
        Me.lblFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFactura.Location = New System.Drawing.Point(243, 232)
        Me.lblFactura.Name = "lblFactura"
        Me.lblFactura.Size = New System.Drawing.Size(387, 32)
        Me.lblFactura.TabIndex = 20
        Me.lblFactura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 20)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Forma Pago:"
        '
        'cboFormaPago
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboFormaPago, 2)
        Me.cboFormaPago.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormaPago.FormattingEnabled = True
        Me.cboFormaPago.Location = New System.Drawing.Point(133, 268)
        Me.cboFormaPago.Name = "cboFormaPago"
        Me.cboFormaPago.Size = New System.Drawing.Size(250, 28)
        Me.cboFormaPago.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 306)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 20)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Cuenta Pago:"
        '
        'txtCuentaPago
        '
        Me.txtCuentaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCuentaPago.Location = New System.Drawing.Point(133, 303)
        Me.txtCuentaPago.MaxLength = 18
        Me.txtCuentaPago.Name = "txtCuentaPago"
        Me.txtCuentaPago.Size = New System.Drawing.Size(104, 26)
        Me.txtCuentaPago.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(52, 338)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 20)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Concepto:"
        '
        'txtConcepto
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtConcepto, 2)
        Me.txtConcepto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtConcepto.Location = New System.Drawing.Point(133, 335)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(497, 26)
        Me.txtConcepto.TabIndex = 26
        '
        'dgDetalle
        '
        Me.dgDetalle.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgDetalle.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cantidad, Me.Producto, Me.Precio, Me.PtajeIVA, Me.Importe})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgDetalle, 3)
        Me.dgDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDetalle.Location = New System.Drawing.Point(3, 367)
        Me.dgDetalle.MultiSelect = False
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.RowHeadersVisible = False
        Me.dgDetalle.Size = New System.Drawing.Size(627, 176)
        Me.dgDetalle.TabIndex = 27
        '
        'Cantidad
        '
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        '
        'Producto
        '
        Me.Producto.HeaderText = "Producto"
        Me.Producto.Name = "Producto"
        '
        'Precio
        '
        Me.Precio.HeaderText = "Precio"
        Me.Precio.Name = "Precio"
        '
        'PtajeIVA
        '
        Me.PtajeIVA.HeaderText = "% IVA"
        Me.PtajeIVA.Name = "PtajeIVA"
        '
        'Importe
        '
        Me.Importe.HeaderText = "Importe"
        Me.Importe.Name = "Importe"
        Me.Importe.ReadOnly = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(59, 549)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 20)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Subtotal:"
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSubtotal.AutoSize = True
        Me.lblSubtotal.Location = New System.Drawing.Point(203, 549)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(34, 20)
        Me.lblSubtotal.TabIndex = 29
        Me.lblSubtotal.Text = "0.00"
        '
        'btnNotas
        '
        Me.btnNotas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnNotas.Location = New System.Drawing.Point(510, 546)
        Me.btnNotas.Name = "btnNotas"
        Me.btnNotas.Size = New System.Drawing.Size(120, 28)
        Me.btnNotas.TabIndex = 30
        Me.btnNotas.Text = "Notas..."
        Me.btnNotas.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(93, 577)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 20)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "IVA:"
        '
        'lblIVA
        '
        Me.lblIVA.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblIVA.AutoSize = True
        Me.lblIVA.Location = New System.Drawing.Point(203, 577)
        Me.lblIVA.Name = "lblIVA"
        Me.lblIVA.Size = New System.Drawing.Size(34, 20)
        Me.lblIVA.TabIndex = 32
        Me.lblIVA.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(83, 603)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 20)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Total:"
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(203, 603)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(34, 20)
        Me.lblTotal.TabIndex = 34
        Me.lblTotal.Text = "0.00"
        '
        'usrEXCC2020
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "usrEXCC2020"
        Me.Size = New System.Drawing.Size(633, 640)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFolioNota As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboEstaciones As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCliente As System.Windows.Forms.Button
    Friend WithEvents txtCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreCliente As System.Windows.Forms.TextBox
    Friend WithEvents btnFilial As System.Windows.Forms.Button
    Friend WithEvents txtFilial As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreFilial As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSucursal As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreSucursal As System.Windows.Forms.TextBox
    Friend WithEvents btnTipoNota As System.Windows.Forms.Button
    Friend WithEvents txtTipoNota As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreTipoNota As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFactura As System.Windows.Forms.TextBox
    Friend WithEvents lblFactura As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCuentaPago As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtConcepto As System.Windows.Forms.TextBox
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Producto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Precio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PtajeIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Importe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents btnNotas As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblIVA As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label

End Class
