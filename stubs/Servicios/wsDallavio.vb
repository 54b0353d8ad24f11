' Stand-in for the company's web services (not rebuilt): the service at /DallavioSIE/Service1.asmx
' (proxy DalmeVel.wsDallavio.Service1). Its web methods come in one file per area (wsDallavio.<Area>.vb).

''' <summary>
''' Served on /DallavioSIE/Service1.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class wsDallavio
End Class
