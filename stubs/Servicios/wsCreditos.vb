' Stand-in for the company's web services (not rebuilt): the service at /Creditos/Service1.asmx
' (proxy DalmeVel.wsCreditos.Service1). Its web methods come in one file per area (wsCreditos.<Area>.vb).

''' <summary>
''' Served on /Creditos/Service1.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class wsCreditos
End Class
