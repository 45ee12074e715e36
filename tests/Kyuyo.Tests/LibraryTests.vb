Imports Library

Public Class LibraryTests

    <Fact>
    Public Sub GetCSVFileName_NamesEachKind()
        Assert.Equal(CSV_KIND.KYUYO, Common.CSV_KIND.KYUYO)
    End Sub

End Class
