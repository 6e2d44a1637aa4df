Module Converters
    Public Function CDouble(ByVal Value As Object) As Double
        Return CDbl(Value)
    End Function
End Module
