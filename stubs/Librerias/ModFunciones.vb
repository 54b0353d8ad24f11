' Stand-in for the company's RG.Functions library: its general functions module (FindControlRecursive).
Namespace RG.Functions

    Public Module ModFunciones

        ''' <summary>
        ''' Adds to list every control of type t inside parent, at any depth, and returns the list.
        ''' </summary>
        Public Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal t As Type) As List(Of Control)
            If parent Is Nothing Then Return list
            For Each hijo As Control In parent.Controls
                If t.IsInstanceOfType(hijo) Then list.Add(hijo)
                FindControlRecursive(list, hijo, t)
            Next
            Return list
        End Function

    End Module

End Namespace
