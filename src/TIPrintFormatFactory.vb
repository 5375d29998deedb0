Imports Fennoren.Shopaid.Interfaces
''' <summary>
''' Finds the transfer-in print format by the name that the page is posted.
''' </summary>
Public Class TIPrintFormatFactory
    ''' <summary>
    ''' Returns a new instance of this project's ITIPrint class named printFormat, for example
    ''' "ObvaRix". An unknown name raises an error that names it.
    ''' </summary>
    Public Shared Function PlugFormat(ByVal printFormat As String) As ITIPrint
        For Each formatType As System.Type In GetType(TIPrintFormatFactory).Assembly.GetTypes()
            If formatType.Name = printFormat AndAlso GetType(ITIPrint).IsAssignableFrom(formatType) Then
                Return CType(Activator.CreateInstance(formatType), ITIPrint)
            End If
        Next
        Throw New ApplicationException("Unknown print format: " & printFormat)
    End Function
End Class
