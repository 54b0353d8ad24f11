Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResumenMovimientos
        
        Private intGarzaField As Integer
        
        Private datfechaField As Date
        
        Private intInicialField As Integer
        
        Private intFinalField As Integer
        
        Private remisionesField As Integer
        
        Private remisiones_facturadasField As Integer
        
        Private remisiones_x_facturarField As Integer
        
        Private autoconsumosField As Integer
        
        Private ventas_itlogField As Double
        
        Private autoconsumos_itlogField As Double
        
        Public Property intGarza() As Integer
            Get
                Return Me.intGarzaField
            End Get
            Set
                Me.intGarzaField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property intInicial() As Integer
            Get
                Return Me.intInicialField
            End Get
            Set
                Me.intInicialField = value
            End Set
        End Property
        
        Public Property intFinal() As Integer
            Get
                Return Me.intFinalField
            End Get
            Set
                Me.intFinalField = value
            End Set
        End Property
        
        Public Property remisiones() As Integer
            Get
                Return Me.remisionesField
            End Get
            Set
                Me.remisionesField = value
            End Set
        End Property
        
        Public Property remisiones_facturadas() As Integer
            Get
                Return Me.remisiones_facturadasField
            End Get
            Set
                Me.remisiones_facturadasField = value
            End Set
        End Property
        
        Public Property remisiones_x_facturar() As Integer
            Get
                Return Me.remisiones_x_facturarField
            End Get
            Set
                Me.remisiones_x_facturarField = value
            End Set
        End Property
        
        Public Property autoconsumos() As Integer
            Get
                Return Me.autoconsumosField
            End Get
            Set
                Me.autoconsumosField = value
            End Set
        End Property
        
        Public Property ventas_itlog() As Double
            Get
                Return Me.ventas_itlogField
            End Get
            Set
                Me.ventas_itlogField = value
            End Set
        End Property
        
        Public Property autoconsumos_itlog() As Double
            Get
                Return Me.autoconsumos_itlogField
            End Get
            Set
                Me.autoconsumos_itlogField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Lectura
        
        Private intLecturaField As Integer
        
        Private intgarzaField As Integer
        
        Private datfechaField As Date
        
        Private intInicialField As Integer
        
        Private intFinalField As Integer
        
        Private intActivoField As Integer
        
        Public Property intLectura() As Integer
            Get
                Return Me.intLecturaField
            End Get
            Set
                Me.intLecturaField = value
            End Set
        End Property
        
        Public Property intgarza() As Integer
            Get
                Return Me.intgarzaField
            End Get
            Set
                Me.intgarzaField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property intInicial() As Integer
            Get
                Return Me.intInicialField
            End Get
            Set
                Me.intInicialField = value
            End Set
        End Property
        
        Public Property intFinal() As Integer
            Get
                Return Me.intFinalField
            End Get
            Set
                Me.intFinalField = value
            End Set
        End Property
        
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PeriodoPermisos
        
        Private permiso1Field As Integer
        
        Private permiso2Field As Integer
        
        Private permiso3Field As Integer
        
        Private permiso4Field As Integer
        
        Private permiso5Field As Integer
        
        Private permiso6Field As Integer
        
        Private permiso7Field As Integer
        
        Private permiso8Field As Integer
        
        Private permiso9Field As Integer
        
        Private permiso10Field As Integer
        
        Private permiso11Field As Integer
        
        Private permiso12Field As Integer
        
        Public Property permiso1() As Integer
            Get
                Return Me.permiso1Field
            End Get
            Set
                Me.permiso1Field = value
            End Set
        End Property
        
        Public Property permiso2() As Integer
            Get
                Return Me.permiso2Field
            End Get
            Set
                Me.permiso2Field = value
            End Set
        End Property
        
        Public Property permiso3() As Integer
            Get
                Return Me.permiso3Field
            End Get
            Set
                Me.permiso3Field = value
            End Set
        End Property
        
        Public Property permiso4() As Integer
            Get
                Return Me.permiso4Field
            End Get
            Set
                Me.permiso4Field = value
            End Set
        End Property
        
        Public Property permiso5() As Integer
            Get
                Return Me.permiso5Field
            End Get
            Set
                Me.permiso5Field = value
            End Set
        End Property
        
        Public Property permiso6() As Integer
            Get
                Return Me.permiso6Field
            End Get
            Set
                Me.permiso6Field = value
            End Set
        End Property
        
        Public Property permiso7() As Integer
            Get
                Return Me.permiso7Field
            End Get
            Set
                Me.permiso7Field = value
            End Set
        End Property
        
        Public Property permiso8() As Integer
            Get
                Return Me.permiso8Field
            End Get
            Set
                Me.permiso8Field = value
            End Set
        End Property
        
        Public Property permiso9() As Integer
            Get
                Return Me.permiso9Field
            End Get
            Set
                Me.permiso9Field = value
            End Set
        End Property
        
        Public Property permiso10() As Integer
            Get
                Return Me.permiso10Field
            End Get
            Set
                Me.permiso10Field = value
            End Set
        End Property
        
        Public Property permiso11() As Integer
            Get
                Return Me.permiso11Field
            End Get
            Set
                Me.permiso11Field = value
            End Set
        End Property
        
        Public Property permiso12() As Integer
            Get
                Return Me.permiso12Field
            End Get
            Set
                Me.permiso12Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Dallavios
        
        Private intDallavioField As Integer
        
        Private strDescripcionField As String
        
        Public Property intDallavio() As Integer
            Get
                Return Me.intDallavioField
            End Get
            Set
                Me.intDallavioField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Anios
        
        Private intAnioField As Integer
        
        Public Property intAnio() As Integer
            Get
                Return Me.intAnioField
            End Get
            Set
                Me.intAnioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryKMSPEMEX
        
        Private intIDField As Integer
        
        Private intKMSField As Decimal
        
        Private dblImporteM3Field As Decimal
        
        Private dblImporteLitroField As Decimal
        
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
            End Set
        End Property
        
        Public Property intKMS() As Decimal
            Get
                Return Me.intKMSField
            End Get
            Set
                Me.intKMSField = value
            End Set
        End Property
        
        Public Property dblImporteM3() As Decimal
            Get
                Return Me.dblImporteM3Field
            End Get
            Set
                Me.dblImporteM3Field = value
            End Set
        End Property
        
        Public Property dblImporteLitro() As Decimal
            Get
                Return Me.dblImporteLitroField
            End Get
            Set
                Me.dblImporteLitroField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MarcasLlantas
        
        Private idField As Integer
        
        Private descripcionField As String
        
        Private intActivoField As String
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ConsultaCancelacionesFacturas
        
        Private dbltotalField As Double
        
        Private strnombrefiscalField As String
        
        Private datfechaField As Date
        
        Private numeroclienteField As Double
        
        Private correo_clienteField As String
        
        Private remisionField As Integer
        
        Private pagos_facturaField As Double
        
        Private intTipoRemisionField As Integer
        
        Public Property dbltotal() As Double
            Get
                Return Me.dbltotalField
            End Get
            Set
                Me.dbltotalField = value
            End Set
        End Property
        
        Public Property strnombrefiscal() As String
            Get
                Return Me.strnombrefiscalField
            End Get
            Set
                Me.strnombrefiscalField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property numerocliente() As Double
            Get
                Return Me.numeroclienteField
            End Get
            Set
                Me.numeroclienteField = value
            End Set
        End Property
        
        Public Property correo_cliente() As String
            Get
                Return Me.correo_clienteField
            End Get
            Set
                Me.correo_clienteField = value
            End Set
        End Property
        
        Public Property remision() As Integer
            Get
                Return Me.remisionField
            End Get
            Set
                Me.remisionField = value
            End Set
        End Property
        
        Public Property pagos_factura() As Double
            Get
                Return Me.pagos_facturaField
            End Get
            Set
                Me.pagos_facturaField = value
            End Set
        End Property
        
        Public Property intTipoRemision() As Integer
            Get
                Return Me.intTipoRemisionField
            End Get
            Set
                Me.intTipoRemisionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SIICS
        
        Private sIICField As String
        
        Private nombreField As String
        
        Public Property SIIC() As String
            Get
                Return Me.sIICField
            End Get
            Set
                Me.sIICField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TADS
        
        Private intTADField As Integer
        
        Private descripcionField As String
        
        Public Property intTAD() As Integer
            Get
                Return Me.intTADField
            End Get
            Set
                Me.intTADField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturacionXRemision
        
        Private partidaField As Integer
        
        Private descripcionField As String
        
        Private unidadField As String
        
        Private cantidadField As Double
        
        Private precioField As Double
        
        Private iepsField As Double
        
        Private ivaField As Double
        
        Private precio_sinivaField As Double
        
        Private totalivaField As Double
        
        Private subtotalField As Double
        
        Private retencionField As Double
        
        Private accionField As String
        
        Public Property partida() As Integer
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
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
        
        Public Property unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        Public Property cantidad() As Double
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        Public Property ieps() As Double
            Get
                Return Me.iepsField
            End Get
            Set
                Me.iepsField = value
            End Set
        End Property
        
        Public Property iva() As Double
            Get
                Return Me.ivaField
            End Get
            Set
                Me.ivaField = value
            End Set
        End Property
        
        Public Property precio_siniva() As Double
            Get
                Return Me.precio_sinivaField
            End Get
            Set
                Me.precio_sinivaField = value
            End Set
        End Property
        
        Public Property totaliva() As Double
            Get
                Return Me.totalivaField
            End Get
            Set
                Me.totalivaField = value
            End Set
        End Property
        
        Public Property subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property retencion() As Double
            Get
                Return Me.retencionField
            End Get
            Set
                Me.retencionField = value
            End Set
        End Property
        
        Public Property accion() As String
            Get
                Return Me.accionField
            End Get
            Set
                Me.accionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Permisos
        
        Private idField As Integer
        
        Private oPCIONField As String
        
        Private pANTALLAField As String
        
        Private pADREField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property OPCION() As String
            Get
                Return Me.oPCIONField
            End Get
            Set
                Me.oPCIONField = value
            End Set
        End Property
        
        Public Property PANTALLA() As String
            Get
                Return Me.pANTALLAField
            End Get
            Set
                Me.pANTALLAField = value
            End Set
        End Property
        
        Public Property PADRE() As Integer
            Get
                Return Me.pADREField
            End Get
            Set
                Me.pADREField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Menu
        
        Private intIDField As String
        
        Private strNombreField As String
        
        Private strOnjetoField As String
        
        Private intPadreField As String
        
        Private strFormularioField As String
        
        Private intOrdenField As String
        
        Private intActivoField As String
        
        Private strPadresField As String
        
        Public Property intID() As String
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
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
        
        Public Property strOnjeto() As String
            Get
                Return Me.strOnjetoField
            End Get
            Set
                Me.strOnjetoField = value
            End Set
        End Property
        
        Public Property intPadre() As String
            Get
                Return Me.intPadreField
            End Get
            Set
                Me.intPadreField = value
            End Set
        End Property
        
        Public Property strFormulario() As String
            Get
                Return Me.strFormularioField
            End Get
            Set
                Me.strFormularioField = value
            End Set
        End Property
        
        Public Property intOrden() As String
            Get
                Return Me.intOrdenField
            End Get
            Set
                Me.intOrdenField = value
            End Set
        End Property
        
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property strPadres() As String
            Get
                Return Me.strPadresField
            End Get
            Set
                Me.strPadresField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Grupos
        
        Private idField As Integer
        
        Private nOMBREField As String
        
        Private pERMISOSField As String
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property NOMBRE() As String
            Get
                Return Me.nOMBREField
            End Get
            Set
                Me.nOMBREField = value
            End Set
        End Property
        
        Public Property PERMISOS() As String
            Get
                Return Me.pERMISOSField
            End Get
            Set
                Me.pERMISOSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsProveedor
        
        Private intIDField As Integer
        
        Private strProveedorField As String
        
        Private strCalleField As String
        
        Private strnointeriorField As String
        
        Private strnoexteriorField As String
        
        Private strcoloniaField As String
        
        Private strcodigopostalField As String
        
        Private strmunicipioField As String
        
        Private strestadoField As String
        
        Private strcontactoField As String
        
        Private stremailField As String
        
        Private intActivoField As Integer
        
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
            End Set
        End Property
        
        Public Property strProveedor() As String
            Get
                Return Me.strProveedorField
            End Get
            Set
                Me.strProveedorField = value
            End Set
        End Property
        
        Public Property strCalle() As String
            Get
                Return Me.strCalleField
            End Get
            Set
                Me.strCalleField = value
            End Set
        End Property
        
        Public Property strnointerior() As String
            Get
                Return Me.strnointeriorField
            End Get
            Set
                Me.strnointeriorField = value
            End Set
        End Property
        
        Public Property strnoexterior() As String
            Get
                Return Me.strnoexteriorField
            End Get
            Set
                Me.strnoexteriorField = value
            End Set
        End Property
        
        Public Property strcolonia() As String
            Get
                Return Me.strcoloniaField
            End Get
            Set
                Me.strcoloniaField = value
            End Set
        End Property
        
        Public Property strcodigopostal() As String
            Get
                Return Me.strcodigopostalField
            End Get
            Set
                Me.strcodigopostalField = value
            End Set
        End Property
        
        Public Property strmunicipio() As String
            Get
                Return Me.strmunicipioField
            End Get
            Set
                Me.strmunicipioField = value
            End Set
        End Property
        
        Public Property strestado() As String
            Get
                Return Me.strestadoField
            End Get
            Set
                Me.strestadoField = value
            End Set
        End Property
        
        Public Property strcontacto() As String
            Get
                Return Me.strcontactoField
            End Get
            Set
                Me.strcontactoField = value
            End Set
        End Property
        
        Public Property stremail() As String
            Get
                Return Me.stremailField
            End Get
            Set
                Me.stremailField = value
            End Set
        End Property
        
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pozos
        
        Private nombreField As String
        
        Private idField As Integer
        
        Private valorField As Double
        
        Private comisionField As Double
        
        Private intclienteField As Integer
        
        Private nombre_clienteField As String
        
        Private activoField As String
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property valor() As Double
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        Public Property comision() As Double
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        Public Property intcliente() As Integer
            Get
                Return Me.intclienteField
            End Get
            Set
                Me.intclienteField = value
            End Set
        End Property
        
        Public Property nombre_cliente() As String
            Get
                Return Me.nombre_clienteField
            End Get
            Set
                Me.nombre_clienteField = value
            End Set
        End Property
        
        Public Property activo() As String
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pistoleos_x_Tanque
        
        Private intPistoleoField As Integer
        
        Private intClienteField As Integer
        
        Private nombreClienteField As String
        
        Private dblLitrosField As Double
        
        Private strFolioField As String
        
        Private datFechaField As Date
        
        Private intActivoField As String
        
        Private dblFacturaField As Integer
        
        Private strletrafolioField As String
        
        Private sucursalDallavioField As String
        
        Private filtro1Field As String
        
        Private filtro2Field As String
        
        Private filtro3Field As String
        
        Private maquinaField As String
        
        Private usuarioField As String
        
        Private fechaReporteField As String
        
        Private tanqueField As String
        
        Private inttanqueField As String
        
        Private dbllitrosautorizadosField As Double
        
        Private unidadField As String
        
        Private operadorField As String
        
        Private ticketField As String
        
        Public Property intPistoleo() As Integer
            Get
                Return Me.intPistoleoField
            End Get
            Set
                Me.intPistoleoField = value
            End Set
        End Property
        
        Public Property intCliente() As Integer
            Get
                Return Me.intClienteField
            End Get
            Set
                Me.intClienteField = value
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
        
        Public Property dblLitros() As Double
            Get
                Return Me.dblLitrosField
            End Get
            Set
                Me.dblLitrosField = value
            End Set
        End Property
        
        Public Property strFolio() As String
            Get
                Return Me.strFolioField
            End Get
            Set
                Me.strFolioField = value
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
        
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property dblFactura() As Integer
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set
                Me.strletrafolioField = value
            End Set
        End Property
        
        Public Property sucursalDallavio() As String
            Get
                Return Me.sucursalDallavioField
            End Get
            Set
                Me.sucursalDallavioField = value
            End Set
        End Property
        
        Public Property Filtro1() As String
            Get
                Return Me.filtro1Field
            End Get
            Set
                Me.filtro1Field = value
            End Set
        End Property
        
        Public Property Filtro2() As String
            Get
                Return Me.filtro2Field
            End Get
            Set
                Me.filtro2Field = value
            End Set
        End Property
        
        Public Property Filtro3() As String
            Get
                Return Me.filtro3Field
            End Get
            Set
                Me.filtro3Field = value
            End Set
        End Property
        
        Public Property Maquina() As String
            Get
                Return Me.maquinaField
            End Get
            Set
                Me.maquinaField = value
            End Set
        End Property
        
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property FechaReporte() As String
            Get
                Return Me.fechaReporteField
            End Get
            Set
                Me.fechaReporteField = value
            End Set
        End Property
        
        Public Property Tanque() As String
            Get
                Return Me.tanqueField
            End Get
            Set
                Me.tanqueField = value
            End Set
        End Property
        
        Public Property inttanque() As String
            Get
                Return Me.inttanqueField
            End Get
            Set
                Me.inttanqueField = value
            End Set
        End Property
        
        Public Property dbllitrosautorizados() As Double
            Get
                Return Me.dbllitrosautorizadosField
            End Get
            Set
                Me.dbllitrosautorizadosField = value
            End Set
        End Property
        
        Public Property unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        Public Property operador() As String
            Get
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = value
            End Set
        End Property
        
        Public Property ticket() As String
            Get
                Return Me.ticketField
            End Get
            Set
                Me.ticketField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Pistoleos_x_remision
        
        Private idField As Integer
        
        Private folioField As Integer
        
        Private operaodrField As String
        
        Private nombreclienteField As String
        
        Private pozoField As String
        
        Private litrosField As Double
        
        Private intoperadorField As String
        
        Private intclienteField As String
        
        Private intpozoField As String
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        Public Property operaodr() As String
            Get
                Return Me.operaodrField
            End Get
            Set
                Me.operaodrField = value
            End Set
        End Property
        
        Public Property nombrecliente() As String
            Get
                Return Me.nombreclienteField
            End Get
            Set
                Me.nombreclienteField = value
            End Set
        End Property
        
        Public Property pozo() As String
            Get
                Return Me.pozoField
            End Get
            Set
                Me.pozoField = value
            End Set
        End Property
        
        Public Property litros() As Double
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property intoperador() As String
            Get
                Return Me.intoperadorField
            End Get
            Set
                Me.intoperadorField = value
            End Set
        End Property
        
        Public Property intcliente() As String
            Get
                Return Me.intclienteField
            End Get
            Set
                Me.intclienteField = value
            End Set
        End Property
        
        Public Property intpozo() As String
            Get
                Return Me.intpozoField
            End Get
            Set
                Me.intpozoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Calendario
        
        Private remisionesField As Double
        
        Private porfacturarField As Double
        
        Private canceladasField As Double
        
        Private notas_remisionField As Double
        
        Private notas_consignacionField As Double
        
        Private mttoField As Double
        
        Public Property remisiones() As Double
            Get
                Return Me.remisionesField
            End Get
            Set
                Me.remisionesField = value
            End Set
        End Property
        
        Public Property porfacturar() As Double
            Get
                Return Me.porfacturarField
            End Get
            Set
                Me.porfacturarField = value
            End Set
        End Property
        
        Public Property canceladas() As Double
            Get
                Return Me.canceladasField
            End Get
            Set
                Me.canceladasField = value
            End Set
        End Property
        
        Public Property notas_remision() As Double
            Get
                Return Me.notas_remisionField
            End Get
            Set
                Me.notas_remisionField = value
            End Set
        End Property
        
        Public Property notas_consignacion() As Double
            Get
                Return Me.notas_consignacionField
            End Get
            Set
                Me.notas_consignacionField = value
            End Set
        End Property
        
        Public Property mtto() As Double
            Get
                Return Me.mttoField
            End Get
            Set
                Me.mttoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resumen
        
        Private intCalibracionesField As Integer
        
        Private intMantenimientoField As Integer
        
        Private intOtrosVehiculosField As Integer
        
        Private intMantenimientosAutoconsumosField As Integer
        
        Private intCalibracionesAutoconsumosField As Integer
        
        Private intComprasOtrosField As Integer
        
        Private intTrapasosEntradaField As Integer
        
        Private intDescargaCalibracionField As Integer
        
        Private intInventarioFisicoField As Integer
        
        Public Property intCalibraciones() As Integer
            Get
                Return Me.intCalibracionesField
            End Get
            Set
                Me.intCalibracionesField = value
            End Set
        End Property
        
        Public Property intMantenimiento() As Integer
            Get
                Return Me.intMantenimientoField
            End Get
            Set
                Me.intMantenimientoField = value
            End Set
        End Property
        
        Public Property intOtrosVehiculos() As Integer
            Get
                Return Me.intOtrosVehiculosField
            End Get
            Set
                Me.intOtrosVehiculosField = value
            End Set
        End Property
        
        Public Property intMantenimientosAutoconsumos() As Integer
            Get
                Return Me.intMantenimientosAutoconsumosField
            End Get
            Set
                Me.intMantenimientosAutoconsumosField = value
            End Set
        End Property
        
        Public Property intCalibracionesAutoconsumos() As Integer
            Get
                Return Me.intCalibracionesAutoconsumosField
            End Get
            Set
                Me.intCalibracionesAutoconsumosField = value
            End Set
        End Property
        
        Public Property intComprasOtros() As Integer
            Get
                Return Me.intComprasOtrosField
            End Get
            Set
                Me.intComprasOtrosField = value
            End Set
        End Property
        
        Public Property intTrapasosEntrada() As Integer
            Get
                Return Me.intTrapasosEntradaField
            End Get
            Set
                Me.intTrapasosEntradaField = value
            End Set
        End Property
        
        Public Property intDescargaCalibracion() As Integer
            Get
                Return Me.intDescargaCalibracionField
            End Get
            Set
                Me.intDescargaCalibracionField = value
            End Set
        End Property
        
        Public Property intInventarioFisico() As Integer
            Get
                Return Me.intInventarioFisicoField
            End Get
            Set
                Me.intInventarioFisicoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Rellenos
        
        Private intRellenoField As Integer
        
        Private strTipoField As String
        
        Private fechaField As Date
        
        Private horaField As String
        
        Private id_vehiculoField As Integer
        
        Private strnoeconomicoField As String
        
        Private litrosField As Double
        
        Private temperaturaField As Double
        
        Private inventarioField As Double
        
        Private sellosField As String
        
        Private intactivoField As Integer
        
        Public Property intRelleno() As Integer
            Get
                Return Me.intRellenoField
            End Get
            Set
                Me.intRellenoField = value
            End Set
        End Property
        
        Public Property strTipo() As String
            Get
                Return Me.strTipoField
            End Get
            Set
                Me.strTipoField = value
            End Set
        End Property
        
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property hora() As String
            Get
                Return Me.horaField
            End Get
            Set
                Me.horaField = value
            End Set
        End Property
        
        Public Property id_vehiculo() As Integer
            Get
                Return Me.id_vehiculoField
            End Get
            Set
                Me.id_vehiculoField = value
            End Set
        End Property
        
        Public Property strnoeconomico() As String
            Get
                Return Me.strnoeconomicoField
            End Get
            Set
                Me.strnoeconomicoField = value
            End Set
        End Property
        
        Public Property litros() As Double
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property temperatura() As Double
            Get
                Return Me.temperaturaField
            End Get
            Set
                Me.temperaturaField = value
            End Set
        End Property
        
        Public Property inventario() As Double
            Get
                Return Me.inventarioField
            End Get
            Set
                Me.inventarioField = value
            End Set
        End Property
        
        Public Property sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property
        
        Public Property intactivo() As Integer
            Get
                Return Me.intactivoField
            End Get
            Set
                Me.intactivoField = value
            End Set
        End Property
    End Class
    
End Namespace
