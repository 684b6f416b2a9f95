' The service's operations through the client class, against the stand-in on its shipped data.
<Collection("service")>
Public Class ClientTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test opens its own client from the
    ''' endpoint configuration named WSHttpBinding_IIBSData, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly client As New ServiceReference1.TELLERIODataClient("WSHttpBinding_IIBSData")

    Public Sub Dispose() Implements IDisposable.Dispose
        client.Close()
    End Sub

    <Fact>
    Public Sub StocksByCodePatternCarryPricesWithTax()
        ' The pattern is matched against "ACADP--AC->DC" with case ignored: "acadp--" takes
        ' "ACADP--", % takes "AC-", ">d" takes ">D" and _ takes the last "C". Assert.Single also
        ' fails if a second code matches.
        Dim card = Assert.Single(client.GetStocks("acadp--%>d_"))
        Assert.Equal("ACADP--AC->DC", card.StockCode)
        Assert.Equal("AC", card.CategoryCode)
        ' The taxed prices are the base prices times one factor: 23.8 / 20 = 1.19, and 14 × 1.19 =
        ' 16.66. The third argument compares to six decimal places.
        Assert.Equal(20.0, card.SP1, 6)
        Assert.Equal(23.8, card.SP1TI, 6)
        Assert.Equal(14.0, card.SP6, 6)
        Assert.Equal(16.66, card.SP6TI, 6)
    End Sub

    <Fact>
    Public Sub StocksByDescriptionPattern()
        ' Assert.Equal on sequences also checks order, so the codes must come back in this order.
        Assert.Equal({"ACADP--AC->DC", "ACADP-USB-C"}, client.GetStocksByDescription("%ADAPTER%").Select(Function(c) c.StockCode))
    End Sub

    <Fact>
    Public Sub GroupsAndColours()
        Assert.Equal({"ADP", "HDMI", "UPS"}, client.GetGroups().Select(Function(g) g.SGCODE))
        Assert.Equal({"BLK", "WHT"}, client.GetColours().Select(Function(c) c.CCODE))
    End Sub

    <Fact>
    Public Sub StocksOfACategoryAndOfAGroup()
        Assert.Equal({"ACADP--AC->DC", "ACADP-USB-C"}, client.GetStocksByCategory("AC").Select(Function(s) s.STKCODE))
        Assert.Equal({"CBHDMI-2M"}, client.GetStocksByGroup("HDMI").Select(Function(s) s.STKCODE))
    End Sub

    <Fact>
    Public Sub FullPhotoDecodesToTheStoredSize()
        Using stream As New IO.MemoryStream(client.GetStockPhoto("ACADP--AC->DC")), photo = Image.FromStream(stream)
            Assert.Equal(New Size(240, 180), photo.Size)
        End Using
    End Sub

    <Fact>
    Public Sub NoMatchGivesEmptyAndNoPhotoGivesNothing()
        Assert.Empty(client.GetStocks("NOSUCH%"))
        ' A stock with no photo gives Nothing, not an empty array.
        Assert.Null(client.GetStockPhoto("CBHDMI-2M"))
    End Sub

End Class
