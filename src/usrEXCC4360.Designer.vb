<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrEXCC4360
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnAlcliente = New System.Windows.Forms.Button
        Me.txtDiasPorPeriodo = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtIDEmpresa = New System.Windows.Forms.TextBox
        Me.txtIDTipoClienteInicial = New System.Windows.Forms.TextBox
        Me.txtIDTipoClienteFinal = New System.Windows.Forms.TextBox
        Me.txtIDEstatus = New System.Windows.Forms.TextBox
        Me.txtIDDelCliente = New System.Windows.Forms.TextBox
        Me.txtIDFilial = New System.Windows.Forms.TextBox
        Me.txtIDSucursal = New System.Windows.Forms.TextBox
        Me.txtIDAlCliente = New System.Windows.Forms.TextBox
        Me.txtNombreEmpresa = New System.Windows.Forms.TextBox
        Me.txtNombreClienteInicial = New System.Windows.Forms.TextBox
        Me.txtNombreClienteFinal = New System.Windows.Forms.TextBox
        Me.txtNombreEstatus = New System.Windows.Forms.TextBox
        Me.txtNombreCliente = New System.Windows.Forms.TextBox
        Me.txtNombreFilial = New System.Windows.Forms.TextBox
        Me.txtNombreSucursal = New System.Windows.Forms.TextBox
        Me.txtNombreAlCliente = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboIncluir = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.dtFechaCorte = New System.Windows.Forms.DateTimePicker
        Me.cboTipoDetalle = New System.Windows.Forms.ComboBox
        Me.cboOrden = New System.Windows.Forms.ComboBox
        Me.cboIncluirPorcentaje = New System.Windows.Forms.ComboBox
        Me.cboXCliente = New System.Windows.Forms.ComboBox
        Me.btnDelcliente = New System.Windows.Forms.Button
        Me.btnEmpresa = New System.Windows.Forms.Button
        Me.btnEstatus = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnAlcliente, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDiasPorPeriodo, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDEmpresa, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDTipoClienteInicial, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDTipoClienteFinal, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDEstatus, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDDelCliente, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDFilial, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDSucursal, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDAlCliente, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreEmpresa, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreClienteInicial, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreClienteFinal, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreEstatus, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreCliente, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreFilial, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreSucursal, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreAlCliente, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.cboIncluir, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaCorte, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.cboTipoDetalle, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.cboOrden, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.cboIncluirPorcentaje, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.cboXCliente, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDelcliente, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEmpresa, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEstatus, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 15
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666666!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(882, 469)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnAlcliente
        '
        Me.btnAlcliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAlcliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnAlcliente.Location = New System.Drawing.Point(3, 251)
        Me.btnAlcliente.Name = "btnAlcliente"
        Me.btnAlcliente.Size = New System.Drawing.Size(214, 25)
        Me.btnAlcliente.TabIndex = 56
        Me.btnAlcliente.Text = "Al Cliente:"
        Me.btnAlcliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAlcliente.UseVisualStyleBackColor = True
        '
        'txtDiasPorPeriodo
        '
        Me.txtDiasPorPeriodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDiasPorPeriodo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDiasPorPeriodo.Location = New System.Drawing.Point(220, 312)
        Me.txtDiasPorPeriodo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDiasPorPeriodo.Name = "txtDiasPorPeriodo"
        Me.txtDiasPorPeriodo.Size = New System.Drawing.Size(220, 26)
        Me.txtDiasPorPeriodo.TabIndex = 49
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(440, 310)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(220, 31)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Incluir:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIDEmpresa
        '
        Me.txtIDEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDEmpresa.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIDEmpresa.Enabled = False
        Me.txtIDEmpresa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDEmpresa.Location = New System.Drawing.Point(220, 2)
        Me.txtIDEmpresa.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDEmpresa.Name = "txtIDEmpresa"
        Me.txtIDEmpresa.Size = New System.Drawing.Size(220, 26)
        Me.txtIDEmpresa.TabIndex = 0
        '
        'txtIDTipoClienteInicial
        '
        Me.txtIDTipoClienteInicial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDTipoClienteInicial.Enabled = False
        Me.txtIDTipoClienteInicial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDTipoClienteInicial.Location = New System.Drawing.Point(220, 64)
        Me.txtIDTipoClienteInicial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDTipoClienteInicial.Name = "txtIDTipoClienteInicial"
        Me.txtIDTipoClienteInicial.Size = New System.Drawing.Size(220, 26)
        Me.txtIDTipoClienteInicial.TabIndex = 2
        '
        'txtIDTipoClienteFinal
        '
        Me.txtIDTipoClienteFinal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDTipoClienteFinal.Enabled = False
        Me.txtIDTipoClienteFinal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDTipoClienteFinal.Location = New System.Drawing.Point(220, 95)
        Me.txtIDTipoClienteFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDTipoClienteFinal.Name = "txtIDTipoClienteFinal"
        Me.txtIDTipoClienteFinal.Size = New System.Drawing.Size(220, 26)
        Me.txtIDTipoClienteFinal.TabIndex = 3
        '
        'txtIDEstatus
        '
        Me.txtIDEstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDEstatus.Enabled = False
        Me.txtIDEstatus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDEstatus.Location = New System.Drawing.Point(220, 126)
        Me.txtIDEstatus.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDEstatus.Name = "txtIDEstatus"
        Me.txtIDEstatus.Size = New System.Drawing.Size(220, 26)
        Me.txtIDEstatus.TabIndex = 4
        '
        'txtIDDelCliente
        '
        Me.txtIDDelCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDDelCliente.Enabled = False
        Me.txtIDDelCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDDelCliente.Location = New System.Drawing.Point(220, 157)
        Me.txtIDDelCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDDelCliente.Name = "txtIDDelCliente"
        Me.txtIDDelCliente.Size = New System.Drawing.Size(220, 26)
        Me.txtIDDelCliente.TabIndex = 5
        '
        'txtIDFilial
        '
        Me.txtIDFilial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDFilial.Enabled = False
        Me.txtIDFilial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDFilial.Location = New System.Drawing.Point(220, 188)
        Me.txtIDFilial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDFilial.Name = "txtIDFilial"
        Me.txtIDFilial.Size = New System.Drawing.Size(220, 26)
        Me.txtIDFilial.TabIndex = 6
        '
        'txtIDSucursal
        '
        Me.txtIDSucursal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDSucursal.Enabled = False
        Me.txtIDSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDSucursal.Location = New System.Drawing.Point(220, 219)
        Me.txtIDSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDSucursal.Name = "txtIDSucursal"
        Me.txtIDSucursal.Size = New System.Drawing.Size(220, 26)
        Me.txtIDSucursal.TabIndex = 7
        '
        'txtIDAlCliente
        '
        Me.txtIDAlCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDAlCliente.Enabled = False
        Me.txtIDAlCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDAlCliente.Location = New System.Drawing.Point(220, 250)
        Me.txtIDAlCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDAlCliente.Name = "txtIDAlCliente"
        Me.txtIDAlCliente.Size = New System.Drawing.Size(220, 26)
        Me.txtIDAlCliente.TabIndex = 8
        '
        'txtNombreEmpresa
        '
        Me.txtNombreEmpresa.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreEmpresa.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreEmpresa, 2)
        Me.txtNombreEmpresa.Enabled = False
        Me.txtNombreEmpresa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreEmpresa.Location = New System.Drawing.Point(440, 2)
        Me.txtNombreEmpresa.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreEmpresa.Name = "txtNombreEmpresa"
        Me.txtNombreEmpresa.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreEmpresa.TabIndex = 11
        '
        'txtNombreClienteInicial
        '
        Me.txtNombreClienteInicial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreClienteInicial.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreClienteInicial, 2)
        Me.txtNombreClienteInicial.Enabled = False
        Me.txtNombreClienteInicial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreClienteInicial.Location = New System.Drawing.Point(440, 64)
        Me.txtNombreClienteInicial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreClienteInicial.Name = "txtNombreClienteInicial"
        Me.txtNombreClienteInicial.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreClienteInicial.TabIndex = 13
        '
        'txtNombreClienteFinal
        '
        Me.txtNombreClienteFinal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreClienteFinal.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreClienteFinal, 2)
        Me.txtNombreClienteFinal.Enabled = False
        Me.txtNombreClienteFinal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreClienteFinal.Location = New System.Drawing.Point(440, 95)
        Me.txtNombreClienteFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreClienteFinal.Name = "txtNombreClienteFinal"
        Me.txtNombreClienteFinal.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreClienteFinal.TabIndex = 14
        '
        'txtNombreEstatus
        '
        Me.txtNombreEstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreEstatus.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreEstatus, 2)
        Me.txtNombreEstatus.Enabled = False
        Me.txtNombreEstatus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreEstatus.Location = New System.Drawing.Point(440, 126)
        Me.txtNombreEstatus.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreEstatus.Name = "txtNombreEstatus"
        Me.txtNombreEstatus.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreEstatus.TabIndex = 15
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreCliente.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreCliente, 2)
        Me.txtNombreCliente.Enabled = False
        Me.txtNombreCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreCliente.Location = New System.Drawing.Point(440, 157)
        Me.txtNombreCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreCliente.TabIndex = 16
        '
        'txtNombreFilial
        '
        Me.txtNombreFilial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreFilial.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreFilial, 2)
        Me.txtNombreFilial.Enabled = False
        Me.txtNombreFilial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreFilial.Location = New System.Drawing.Point(440, 188)
        Me.txtNombreFilial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreFilial.Name = "txtNombreFilial"
        Me.txtNombreFilial.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreFilial.TabIndex = 17
        '
        'txtNombreSucursal
        '
        Me.txtNombreSucursal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreSucursal.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreSucursal, 2)
        Me.txtNombreSucursal.Enabled = False
        Me.txtNombreSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreSucursal.Location = New System.Drawing.Point(440, 219)
        Me.txtNombreSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreSucursal.Name = "txtNombreSucursal"
        Me.txtNombreSucursal.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreSucursal.TabIndex = 18
        '
        'txtNombreAlCliente
        '
        Me.txtNombreAlCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNombreAlCliente.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreAlCliente, 2)
        Me.txtNombreAlCliente.Enabled = False
        Me.txtNombreAlCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreAlCliente.Location = New System.Drawing.Point(440, 250)
        Me.txtNombreAlCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNombreAlCliente.Name = "txtNombreAlCliente"
        Me.txtNombreAlCliente.Size = New System.Drawing.Size(442, 26)
        Me.txtNombreAlCliente.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 31)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Estación:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(0, 62)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 31)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Tipo Cliente Inicial (F5):"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(0, 93)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 31)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Tipo Cliente Final (F6):"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(0, 186)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 31)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Filial:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(0, 217)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 31)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Sucursal:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(0, 279)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 31)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Fecha Corte:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(0, 310)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 31)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Dias Por Periodo:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(0, 341)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 31)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "Tipo de Detalle:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(0, 372)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 31)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Orden:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(0, 403)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 31)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Inlcluir Porcentaje:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboIncluir
        '
        Me.cboIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboIncluir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIncluir.Enabled = False
        Me.cboIncluir.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboIncluir.FormattingEnabled = True
        Me.cboIncluir.Location = New System.Drawing.Point(660, 311)
        Me.cboIncluir.Margin = New System.Windows.Forms.Padding(0)
        Me.cboIncluir.Name = "cboIncluir"
        Me.cboIncluir.Size = New System.Drawing.Size(222, 28)
        Me.cboIncluir.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(0, 434)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 35)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "X Cliente:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtFechaCorte
        '
        Me.dtFechaCorte.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtFechaCorte.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFechaCorte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaCorte.Location = New System.Drawing.Point(220, 281)
        Me.dtFechaCorte.Margin = New System.Windows.Forms.Padding(0)
        Me.dtFechaCorte.Name = "dtFechaCorte"
        Me.dtFechaCorte.Size = New System.Drawing.Size(220, 26)
        Me.dtFechaCorte.TabIndex = 31
        '
        'cboTipoDetalle
        '
        Me.cboTipoDetalle.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboTipoDetalle, 3)
        Me.cboTipoDetalle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDetalle.Enabled = False
        Me.cboTipoDetalle.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboTipoDetalle.FormattingEnabled = True
        Me.cboTipoDetalle.Location = New System.Drawing.Point(220, 342)
        Me.cboTipoDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.cboTipoDetalle.Name = "cboTipoDetalle"
        Me.cboTipoDetalle.Size = New System.Drawing.Size(662, 28)
        Me.cboTipoDetalle.TabIndex = 50
        '
        'cboOrden
        '
        Me.cboOrden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboOrden, 3)
        Me.cboOrden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrden.Enabled = False
        Me.cboOrden.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboOrden.FormattingEnabled = True
        Me.cboOrden.Location = New System.Drawing.Point(220, 373)
        Me.cboOrden.Margin = New System.Windows.Forms.Padding(0)
        Me.cboOrden.Name = "cboOrden"
        Me.cboOrden.Size = New System.Drawing.Size(662, 28)
        Me.cboOrden.TabIndex = 51
        '
        'cboIncluirPorcentaje
        '
        Me.cboIncluirPorcentaje.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboIncluirPorcentaje, 3)
        Me.cboIncluirPorcentaje.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIncluirPorcentaje.Enabled = False
        Me.cboIncluirPorcentaje.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboIncluirPorcentaje.FormattingEnabled = True
        Me.cboIncluirPorcentaje.Location = New System.Drawing.Point(220, 404)
        Me.cboIncluirPorcentaje.Margin = New System.Windows.Forms.Padding(0)
        Me.cboIncluirPorcentaje.Name = "cboIncluirPorcentaje"
        Me.cboIncluirPorcentaje.Size = New System.Drawing.Size(662, 28)
        Me.cboIncluirPorcentaje.TabIndex = 52
        '
        'cboXCliente
        '
        Me.cboXCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboXCliente, 3)
        Me.cboXCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboXCliente.Enabled = False
        Me.cboXCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboXCliente.FormattingEnabled = True
        Me.cboXCliente.Location = New System.Drawing.Point(220, 437)
        Me.cboXCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.cboXCliente.Name = "cboXCliente"
        Me.cboXCliente.Size = New System.Drawing.Size(662, 28)
        Me.cboXCliente.TabIndex = 53
        '
        'btnDelcliente
        '
        Me.btnDelcliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelcliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelcliente.Location = New System.Drawing.Point(3, 158)
        Me.btnDelcliente.Name = "btnDelcliente"
        Me.btnDelcliente.Size = New System.Drawing.Size(214, 25)
        Me.btnDelcliente.TabIndex = 55
        Me.btnDelcliente.Text = "Del Cliente:"
        Me.btnDelcliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelcliente.UseVisualStyleBackColor = True
        '
        'btnEmpresa
        '
        Me.btnEmpresa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEmpresa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnEmpresa.Location = New System.Drawing.Point(3, 3)
        Me.btnEmpresa.Name = "btnEmpresa"
        Me.btnEmpresa.Size = New System.Drawing.Size(214, 25)
        Me.btnEmpresa.TabIndex = 57
        Me.btnEmpresa.Text = "Empresa:"
        Me.btnEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmpresa.UseVisualStyleBackColor = True
        '
        'btnEstatus
        '
        Me.btnEstatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEstatus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnEstatus.Location = New System.Drawing.Point(3, 127)
        Me.btnEstatus.Name = "btnEstatus"
        Me.btnEstatus.Size = New System.Drawing.Size(214, 25)
        Me.btnEstatus.TabIndex = 58
        Me.btnEstatus.Text = "Estatus:"
        Me.btnEstatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEstatus.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TableLayoutPanel1.SetColumnSpan(Me.TextBox1, 3)
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(220, 31)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(662, 26)
        Me.TextBox1.TabIndex = 59
        Me.TextBox1.Text = "TODAS LAS DE LA ZONA"
        '
        'usrEXCC4360
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "usrEXCC4360"
        Me.Size = New System.Drawing.Size(882, 469)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtIDEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents txtIDTipoClienteInicial As System.Windows.Forms.TextBox
    Friend WithEvents txtIDTipoClienteFinal As System.Windows.Forms.TextBox
    Friend WithEvents txtIDEstatus As System.Windows.Forms.TextBox
    Friend WithEvents txtIDDelCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtIDFilial As System.Windows.Forms.TextBox
    Friend WithEvents txtIDSucursal As System.Windows.Forms.TextBox
    Friend WithEvents txtIDAlCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreClienteInicial As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreClienteFinal As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreEstatus As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreFilial As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreSucursal As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreAlCliente As System.Windows.Forms.TextBox
    Friend WithEvents dtFechaCorte As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboIncluir As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDiasPorPeriodo As System.Windows.Forms.TextBox
    Friend WithEvents cboTipoDetalle As System.Windows.Forms.ComboBox
    Friend WithEvents cboOrden As System.Windows.Forms.ComboBox
    Friend WithEvents cboIncluirPorcentaje As System.Windows.Forms.ComboBox
    Friend WithEvents cboXCliente As System.Windows.Forms.ComboBox
    Friend WithEvents btnDelcliente As System.Windows.Forms.Button
    Friend WithEvents btnAlcliente As System.Windows.Forms.Button
    Friend WithEvents btnEmpresa As System.Windows.Forms.Button
    Friend WithEvents btnEstatus As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
