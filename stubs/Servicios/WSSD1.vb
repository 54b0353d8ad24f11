' Stand-in for the company's web services (not rebuilt): the service at /wsSD/ServiceDesk.asmx
' (proxy DalmeVel.WSSD1.Service1). Its web methods come in one file per area (WSSD1.<Area>.vb).

''' <summary>
''' Served on /wsSD/ServiceDesk.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class WSSD1
End Class
