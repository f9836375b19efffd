' Defines two permission shapes. PermisosEspeciales names a module and a user and carries an array
' of TipoPermiso, each an Id, a Descripcion and a Boolean Valor. Permisos names a user and carries
' an array of PantallaPermisos, each a screen name with the Booleans PermisoNuevo,
' PermisoModificar, PermisoEliminar and PermiteBuscar. No lookup by Id or screen name is provided,
' so consumers scan the arrays themselves, and duplicates are not prevented. The arrays start as
' Nothing, and XmlSerializer writes each one as a wrapper element holding one element per item.
Imports System.Xml.Serialization
Imports MellaLin.wsFactura
Namespace wsFactura


    <System.SerializableAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class TipoPermiso

        Private idField As Integer

        Private descripcionField As String

        ''' <summary>
        ''' Valor reads False until set and is always written, so an unset flag cannot be told apart
        ''' from one set to False.
        ''' </summary>
        Private valorField As Boolean

        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(ByVal value As String)
                Me.descripcionField = value
            End Set
        End Property

        Public Property Valor() As Boolean
            Get
                Return Me.valorField
            End Get
            Set(ByVal value As Boolean)
                Me.valorField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class PermisosEspeciales

        Private moduloField As String

        Private usuarioField As String

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing its elements through
        ''' the property changes this object's contents.
        ''' </summary>
        Private permisosField() As TipoPermiso

        Public Property Modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set(ByVal value As String)
                Me.moduloField = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set(ByVal value As String)
                Me.usuarioField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=False on the item attribute makes the serializer skip an entry that is
        ''' Nothing instead of writing a nil element, so the number of items read back can be
        ''' smaller than the number sent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> _
        Public Property Permisos() As TipoPermiso()
            Get
                Return Me.permisosField
            End Get
            Set(ByVal value As TipoPermiso())
                Me.permisosField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class PantallaPermisos

        Private pantallaField As String

        ''' <summary>
        ''' All four flags default to False and are always written, so a screen entry that leaves a
        ''' flag unset reads as False for that action.
        ''' </summary>
        Private permisoNuevoField As Boolean

        Private permisoModificarField As Boolean

        Private permisoEliminarField As Boolean

        Private permiteBuscarField As Boolean

        Public Property Pantalla() As String
            Get
                Return Me.pantallaField
            End Get
            Set(ByVal value As String)
                Me.pantallaField = value
            End Set
        End Property

        Public Property PermisoNuevo() As Boolean
            Get
                Return Me.permisoNuevoField
            End Get
            Set(ByVal value As Boolean)
                Me.permisoNuevoField = value
            End Set
        End Property

        Public Property PermisoModificar() As Boolean
            Get
                Return Me.permisoModificarField
            End Get
            Set(ByVal value As Boolean)
                Me.permisoModificarField = value
            End Set
        End Property

        Public Property PermisoEliminar() As Boolean
            Get
                Return Me.permisoEliminarField
            End Get
            Set(ByVal value As Boolean)
                Me.permisoEliminarField = value
            End Set
        End Property

        Public Property PermiteBuscar() As Boolean
            Get
                Return Me.permiteBuscarField
            End Get
            Set(ByVal value As Boolean)
                Me.permiteBuscarField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Permisos

        Private usuarioField As String

        ''' <summary>
        ''' Pantallas has no item attribute, so its items use the serializer's default item
        ''' settings. While the array is Nothing, the element is left out of the output.
        ''' </summary>
        Private pantallasField() As PantallaPermisos

        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set(ByVal value As String)
                Me.usuarioField = value
            End Set
        End Property

        Public Property Pantallas() As PantallaPermisos()
            Get
                Return Me.pantallasField
            End Get
            Set(ByVal value As PantallaPermisos())
                Me.pantallasField = value
            End Set
        End Property

    End Class

End Namespace
