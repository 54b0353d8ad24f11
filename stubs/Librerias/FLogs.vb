' Stand-in for the company's RG.Functions library: FLogs, the program's log file.
Imports System.IO

Namespace RG.Functions

    ''' <summary>
    ''' Escribe appends a line with the time, the level and the message to Logs.txt beside the
    ''' program.
    ''' </summary>
    Public NotInheritable Class FLogs

        Private Shared ReadOnly candado As New Object

        Private Sub New()
        End Sub

        Public Shared Sub Escribe(ByVal msg As String, ByVal nivel As Integer)
            Dim archivo As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs.txt")
            SyncLock candado
                File.AppendAllText(archivo, Format(Now, "yyyy-MM-dd HH:mm:ss") & vbTab & nivel & vbTab & msg & Environment.NewLine)
            End SyncLock
        End Sub

    End Class

End Namespace
