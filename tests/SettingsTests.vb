Imports Xunit

Public Class SettingsTests

    <Fact>
    Public Sub ClientesConnectionStringIsTheDefault()
        ' Exact string match, so any edit to the provider, path or options of this setting fails
        ' the test.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\Debug\Clientes.mdb;Persist Security Info=True", My.Settings.ClientesConnectionString)
    End Sub

    <Fact>
    Public Sub NorthwindConnectionStringIsTheDefault()
        ' Same check for the second setting, whose expected text differs only in the database file
        ' name.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\Debug\Northwind.mdb;Persist Security Info=True", My.Settings.NorthwindConnectionString)
    End Sub
End Class
