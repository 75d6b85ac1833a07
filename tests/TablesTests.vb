''' <summary>
''' Checks through reflection that all 517 static non-public Byte() properties of res_LuchotChay
''' return non-empty data, under both the default culture and he-IL, and that one table read by name
''' has a header row and 355 day rows starting 2019-09-30.
''' </summary>
Public Class TablesTests
    Private Shared Sub AssertEveryTableComesBack()
        Dim tables = GetType(res_LuchotChay).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Byte()))
        Assert.Equal(517, tables.Count())
        For Each table In tables
            Assert.NotEmpty(CType(table.GetValue(Nothing), Byte()))
        Next
    End Sub

    <Fact>
    Public Sub EveryPropertyAndNameGivesItsTable()
        AssertEveryTableComesBack()
        Dim table = CType(res_LuchotChay.ResourceManager.GetObject("ירושלים_Israel_5780_Sunrise"), Byte())
        Dim rows = Text.Encoding.UTF8.GetString(table).Split(vbLf, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("date,sunrise", rows(0))
        Assert.Equal(355, rows.Length - 1)
        Assert.StartsWith("2019-09-30,", rows(1))
    End Sub

    <Fact>
    Public Sub TablesComeBackUnderAnotherCulture()
        res_LuchotChay.Culture = New CultureInfo("he-IL")
        Try
            AssertEveryTableComesBack()
        Finally
            ' Resetting the shared Culture to Nothing in Finally keeps he-IL from leaking into
            ' other tests, even when an assertion fails.
            res_LuchotChay.Culture = Nothing
        End Try
    End Sub
End Class
