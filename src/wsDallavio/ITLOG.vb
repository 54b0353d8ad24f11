' Holds one transaction row in which every value is a String, including counts, quantities and the
' transaction date. Nothing is parsed, converted or validated on the way in or out, and whatever
' text arrives is kept byte for byte. The properties are independent, so the class computes
' nothing from the litre values and does not tie the driver or vehicle fields together. Callers
' doing arithmetic, date handling or sorting must convert the text first.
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
    Partial Public Class ITLOG
        
        ''' <summary>
        ''' Because every field is a String, an absent element leaves Nothing and an empty element
        ''' leaves an empty string. There is no 0 default here.
        ''' </summary>
        Private iD_REGISTROField As String
        
        Private nOMBRE_SITIOField As String
        
        Private nUMERO_BOMBAField As String
        
        Private fECHA_TRANSACCIONField As String
        
        Private dATO_ENTRADA1Field As String
        
        Private iD_CONDUCTORField As String
        
        Private iD_CONDUCTOR1Field As String
        
        Private nUMERO_VEHICULOField As String
        
        Private vEHICULO_REGISTRADOField As String
        
        Private lITROS_SURTIDOSField As String
        
        Private iD_REMISIONField As String
        
        Private lITROS_REMISIONField As String
        
        Private dIFERENCIA_LITROSField As String
        
        ''' <summary>
        ''' Property names are uppercase while the fields start lowercase. The XML elements carry
        ''' the uppercase names, and matching is case-sensitive.
        ''' </summary>
        Public Property ID_REGISTRO() As String
            Get
                Return Me.iD_REGISTROField
            End Get
            Set
                Me.iD_REGISTROField = value
            End Set
        End Property
        
        Public Property NOMBRE_SITIO() As String
            Get
                Return Me.nOMBRE_SITIOField
            End Get
            Set
                Me.nOMBRE_SITIOField = value
            End Set
        End Property
        
        Public Property NUMERO_BOMBA() As String
            Get
                Return Me.nUMERO_BOMBAField
            End Get
            Set
                Me.nUMERO_BOMBAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so the sender's format is kept as is. Sorting these values as text compares
        ''' character by character and does not follow time order unless the format is fixed-width.
        ''' </summary>
        Public Property FECHA_TRANSACCION() As String
            Get
                Return Me.fECHA_TRANSACCIONField
            End Get
            Set
                Me.fECHA_TRANSACCIONField = value
            End Set
        End Property
        
        Public Property DATO_ENTRADA1() As String
            Get
                Return Me.dATO_ENTRADA1Field
            End Get
            Set
                Me.dATO_ENTRADA1Field = value
            End Set
        End Property
        
        Public Property ID_CONDUCTOR() As String
            Get
                Return Me.iD_CONDUCTORField
            End Get
            Set
                Me.iD_CONDUCTORField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID_CONDUCTOR and ID_CONDUCTOR1 are two separate strings. No code here compares them or
        ''' requires either one to be present.
        ''' </summary>
        Public Property ID_CONDUCTOR1() As String
            Get
                Return Me.iD_CONDUCTOR1Field
            End Get
            Set
                Me.iD_CONDUCTOR1Field = value
            End Set
        End Property
        
        Public Property NUMERO_VEHICULO() As String
            Get
                Return Me.nUMERO_VEHICULOField
            End Get
            Set
                Me.nUMERO_VEHICULOField = value
            End Set
        End Property
        
        Public Property VEHICULO_REGISTRADO() As String
            Get
                Return Me.vEHICULO_REGISTRADOField
            End Get
            Set
                Me.vEHICULO_REGISTRADOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, not a number, so it must be converted before arithmetic. Compared as strings,
        ''' "100" sorts before "20", because the first characters decide.
        ''' </summary>
        Public Property LITROS_SURTIDOS() As String
            Get
                Return Me.lITROS_SURTIDOSField
            End Get
            Set
                Me.lITROS_SURTIDOSField = value
            End Set
        End Property
        
        Public Property ID_REMISION() As String
            Get
                Return Me.iD_REMISIONField
            End Get
            Set
                Me.iD_REMISIONField = value
            End Set
        End Property
        
        Public Property LITROS_REMISION() As String
            Get
                Return Me.lITROS_REMISIONField
            End Get
            Set
                Me.lITROS_REMISIONField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No code here relates this value to LITROS_SURTIDOS or LITROS_REMISION. It holds whatever
        ''' text is set and can disagree with them.
        ''' </summary>
        Public Property DIFERENCIA_LITROS() As String
            Get
                Return Me.dIFERENCIA_LITROSField
            End Get
            Set
                Me.dIFERENCIA_LITROSField = value
            End Set
        End Property
    End Class
End Namespace
