' Stand-in for the company's RG.Reports library: Papel, the paper size and margins (cm) a report is printed on.
Namespace RG.Reports

    ''' <summary>
    ''' The stand-in viewer prints nothing, so the measures are taken and not used.
    ''' </summary>
    Public Class Papel

        Public Sub New(ByVal Alto As Double, ByVal Ancho As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double)
        End Sub

    End Class

End Namespace
