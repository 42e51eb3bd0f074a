Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Gives the print format of this program whose class has the name asked for.
''' </summary>
Public Class POFormatFactory

    Public Shared Function PlugFormat(ByVal FormatName As String) As IPOPrint
        Return Activator.CreateInstance(GetType(POFormatFactory).Assembly.GetType(GetType(POFormatFactory).Namespace & "." & FormatName))
    End Function

End Class
