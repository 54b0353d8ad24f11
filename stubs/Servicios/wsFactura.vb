' Stand-in for the company's web services (not rebuilt): the service at /FacturacionServices/wsFacturacion.asmx
' (proxy DalmeVel.wsFactura.wsFactura). Its web methods come in one file per area (wsFactura.<Area>.vb).

''' <summary>
''' Served on /FacturacionServices/wsFacturacion.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class wsFactura
End Class
