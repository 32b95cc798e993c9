Imports Xunit

Public Class VBClassTests
    <Fact>
    Public Sub AddValuesReturnsTheSum()
        Dim calc As New ComLibrary.VBClass()
        Assert.Equal(5, calc.AddValues(2, 3))
        ' Mixed signs, traced: -7 + 3 gives -4.
        Assert.Equal(-4, calc.AddValues(-7, 3))
    End Sub

    <Fact>
    Public Sub AddValuesThrowsOnOverflow()
        ' Integer.MaxValue plus 1 exceeds the Integer range, so AddValues must throw
        ' OverflowException.
        Assert.Throws(Of OverflowException)(Function() New ComLibrary.VBClass().AddValues(Integer.MaxValue, 1))
    End Sub
End Class
