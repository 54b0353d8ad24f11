' Stand-in for the company's web services (not rebuilt): the service at /sdservices/wssd.asmx
' (proxy DalmeVel.wsSD.wsSD). Its web methods come in one file per area (wsSD.<Area>.vb).

''' <summary>
''' Served on /sdservices/wssd.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class wsSD
End Class
