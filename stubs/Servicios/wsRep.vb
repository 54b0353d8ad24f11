' Stand-in for the company's web services (not rebuilt): the service at /wsSIOReport/Service1.asmx
' (proxy DalmeVel.wsRep.Service1). Its web methods come in one file per area (wsRep.<Area>.vb).

''' <summary>
''' Served on /wsSIOReport/Service1.asmx. One Public Function per web method that the program calls, with the proxy's
''' name, parameter names and types; each area of the program adds its methods in its own file.
''' </summary>
Partial Public Class wsRep
End Class
