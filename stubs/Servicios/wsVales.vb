' Stand-in for the company's web services (not rebuilt): the service at /wsValesV2/wsValesV2.asmx
' (proxy DalmeVel.wsVales.wsValesV2, XML namespace http://www.vendor.example/wsValesV2). Its web
' methods come in one file per area (wsVales.<Area>.vb).

''' <summary>
''' Served on /wsValesV2/wsValesV2.asmx. One Public Function per web method that the program calls,
''' with the proxy's name, parameter names and types; each area of the program adds its methods in
''' its own file.
''' </summary>
Partial Public Class wsVales
End Class
