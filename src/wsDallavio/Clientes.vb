' Describes one client as a flat set of values for XML exchange: codes with their display names,
' credit and balance amounts, bond data, web login strings and branch data. Each property is a
' plain accessor over its own private field, so nothing is computed, checked or kept in step
' between properties. For example, nombre_estatus is never looked up from intEstatus and must be
' filled by whoever builds the object. XmlSerializer writes the properties as elements in
' declaration order. Numeric properties fall back to 0 when absent, and strings fall back to
' Nothing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace wsDallavio
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Clientes
        
        ''' <summary>
        ''' Defaults to 0. The class enforces no uniqueness, so a list of Clientes can hold two
        ''' objects with the same id.
        ''' </summary>
        Private idField As Integer
        
        Private rfcField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' Serializable lets field-copying formatters such as BinaryFormatter store this class by
        ''' private field name. Renaming a field breaks data saved that way, even though the XML,
        ''' which uses property names, stays the same.
        ''' </summary>
        Private dblCreditoAutorizadoField As Double
        
        Private dblsolicitudField As Double
        
        Private intEstatusField As Integer
        
        Private intCondCreditoField As Integer
        
        Private intAutoConsumoField As Integer
        
        Private nombre_condicionField As String
        
        Private nombre_autoconsumoField As String
        
        Private nombre_estatusField As String
        
        Private saldo_facturasField As Double
        
        Private saldo_remisionesField As Double
        
        Private tipoClienteField As String
        
        Private consumoAproximadoField As Decimal
        
        Private strFolioFianzaField As String
        
        Private dblMontoFianzaField As Decimal
        
        Private datFechaVencimientoFianzaField As String
        
        Private strusuariowebField As String
        
        Private strcontrasenawebField As String
        
        Private nombre_DallavioField As String
        
        Private nombre_sucursalField As String
        
        Private saldo_sucursalField As Decimal
        
        Private strNotificacionProgramacionField As String
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dblCreditoAutorizado and dblsolicitud are Double, while ConsumoAproximado,
        ''' dblMontoFianza and saldo_sucursal are Decimal. Combining a Double with a Decimal yields
        ''' a Double, so storing such a result back into a Decimal property needs CDec under Option
        ''' Strict On.
        ''' </summary>
        Public Property dblCreditoAutorizado() As Double
            Get
                Return Me.dblCreditoAutorizadoField
            End Get
            Set
                Me.dblCreditoAutorizadoField = value
            End Set
        End Property
        
        Public Property dblsolicitud() As Double
            Get
                Return Me.dblsolicitudField
            End Get
            Set
                Me.dblsolicitudField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intEstatus, intCondCredito and intAutoConsumo hold codes only. The nombre_ properties
        ''' that sit beside them are separate strings that this class never derives from these
        ''' codes.
        ''' </summary>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property intCondCredito() As Integer
            Get
                Return Me.intCondCreditoField
            End Get
            Set
                Me.intCondCreditoField = value
            End Set
        End Property
        
        Public Property intAutoConsumo() As Integer
            Get
                Return Me.intAutoConsumoField
            End Get
            Set
                Me.intAutoConsumoField = value
            End Set
        End Property
        
        Public Property nombre_condicion() As String
            Get
                Return Me.nombre_condicionField
            End Get
            Set
                Me.nombre_condicionField = value
            End Set
        End Property
        
        Public Property nombre_autoconsumo() As String
            Get
                Return Me.nombre_autoconsumoField
            End Get
            Set
                Me.nombre_autoconsumoField = value
            End Set
        End Property
        
        Public Property nombre_estatus() As String
            Get
                Return Me.nombre_estatusField
            End Get
            Set
                Me.nombre_estatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' saldo_facturas and saldo_remisiones are stored independently, and no total is kept. A
        ''' caller that needs the sum adds them itself, for example 1200.5 plus 300 gives 1500.5.
        ''' </summary>
        Public Property saldo_facturas() As Double
            Get
                Return Me.saldo_facturasField
            End Get
            Set
                Me.saldo_facturasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double arithmetic on these balances can show binary rounding, for example 0.1 + 0.2 is
        ''' not exactly 0.3. Comparisons of results should allow a small tolerance.
        ''' </summary>
        Public Property saldo_remisiones() As Double
            Get
                Return Me.saldo_remisionesField
            End Get
            Set
                Me.saldo_remisionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property starts with a capital T while its field is lowercase, so the XML element is
        ''' TipoCliente.
        ''' </summary>
        Public Property TipoCliente() As String
            Get
                Return Me.tipoClienteField
            End Get
            Set
                Me.tipoClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps values such as 0.1 exact, unlike the Double amounts above. An element
        ''' whose text is not a valid decimal makes deserialization throw.
        ''' </summary>
        Public Property ConsumoAproximado() As Decimal
            Get
                Return Me.consumoAproximadoField
            End Get
            Set
                Me.consumoAproximadoField = value
            End Set
        End Property
        
        Public Property strFolioFianza() As String
            Get
                Return Me.strFolioFianzaField
            End Get
            Set
                Me.strFolioFianzaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal despite the dbl prefix. Code that expects a Double must convert
        ''' explicitly, for example CDbl(dblMontoFianza).
        ''' </summary>
        Public Property dblMontoFianza() As Decimal
            Get
                Return Me.dblMontoFianzaField
            End Get
            Set
                Me.dblMontoFianzaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String rather than a Date, so no parsing or format check happens on read or write.
        ''' Text of any form, including an empty string, passes through unchanged, and comparing or
        ''' sorting these values as dates needs an explicit conversion by the caller.
        ''' </summary>
        Public Property datFechaVencimientoFianza() As String
            Get
                Return Me.datFechaVencimientoFianzaField
            End Get
            Set
                Me.datFechaVencimientoFianzaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strusuarioweb and strcontrasenaweb are ordinary string properties. They are serialized
        ''' as element text like the rest, with no masking or encoding applied by this class.
        ''' </summary>
        Public Property strusuarioweb() As String
            Get
                Return Me.strusuariowebField
            End Get
            Set
                Me.strusuariowebField = value
            End Set
        End Property
        
        Public Property strcontrasenaweb() As String
            Get
                Return Me.strcontrasenawebField
            End Get
            Set
                Me.strcontrasenawebField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre_Dallavio has a capital N, and that is the element name. XML matching is
        ''' case-sensitive, so the field's spelling is not what is read or written.
        ''' </summary>
        Public Property Nombre_Dallavio() As String
            Get
                Return Me.nombre_DallavioField
            End Get
            Set
                Me.nombre_DallavioField = value
            End Set
        End Property
        
        Public Property nombre_sucursal() As String
            Get
                Return Me.nombre_sucursalField
            End Get
            Set
                Me.nombre_sucursalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal with a default of 0, so a missing saldo_sucursal element and a zero balance look
        ''' the same after deserialization.
        ''' </summary>
        Public Property saldo_sucursal() As Decimal
            Get
                Return Me.saldo_sucursalField
            End Get
            Set
                Me.saldo_sucursalField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared last, so XmlSerializer writes its element last. Reordering the declarations
        ''' changes the element sequence in the output, which matters if the receiving side expects
        ''' a fixed order.
        ''' </summary>
        Public Property strNotificacionProgramacion() As String
            Get
                Return Me.strNotificacionProgramacionField
            End Get
            Set
                Me.strNotificacionProgramacionField = value
            End Set
        End Property
    End Class
End Namespace
