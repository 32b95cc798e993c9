' Stands in for a COM client: there is no COM here, so it creates the class
' directly and calls it late-bound, as a dispatch call does.
Module Program
    Sub Main(args As String())
        Dim calc As Object = New ComLibrary.VBClass()
        Try
            Console.WriteLine(calc.AddValues(CInt(args(0)), CInt(args(1))))
        Catch ex As OverflowException
            Console.WriteLine(ex.Message)
        End Try
    End Sub
End Module
