Imports zalreVan

' Tests of the program's start, the amount speller, the two-decimal format and the order file.
<Collection("UI")>
Public Class StartTests

    <Fact>
    Public Sub StartOpensMainMenuWithItems()
        Dim items As New List(Of String)
        Dim onIdle As EventHandler =
            Sub(s, e)
                Dim menu = Application.OpenForms.OfType(Of FormMainMenu)().FirstOrDefault()
                If menu Is Nothing OrElse Not menu.Visible OrElse items.Count > 0 Then Return
                For Each item As ToolStripItem In menu.MenuStrip1.Items
                    items.Add(item.Name)
                Next
                items.Add(menu.ToolStripStatusLabel_Network.Name)
                menu.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            Call New Global.zalreVan.My.MyApplication().Run(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.Equal(0, Application.OpenForms.Count)
        For Each name In {"设置ToolStripMenuItem", "订单ToolStripMenuItem", "客户ToolStripMenuItem", "更新ToolStripMenuItem", "图片下单ToolStripMenuItem", "图片墙下单ToolStripMenuItem", "ToolStripStatusLabel_Network"}
            Assert.Contains(name, items)
        Next
    End Sub

    <Theory>
    <InlineData("25.50", "Dwadzieścia Pięć Złotych i Pięćdziesiąt groszy")>
    <InlineData("1000000", "Jeden Milion Złotych")>
    <InlineData("5000", "Pięć Tysięcy Złotych")>
    Public Sub CurrencySpellSpellsAmounts(amount As String, expected As String)
        Dim spelled = CurrencySpell.Convert(Decimal.Parse(amount, Globalization.CultureInfo.InvariantCulture), CurrencySpell.CurrencyType.Dollar)
        Assert.Equal(expected, spelled.Trim())
    End Sub

    <Fact>
    Public Sub PriceFormatGivesTwoDecimalsAndRefusesText()
        Assert.Equal("12.50", FormatNumber_SaleGarritecBits("12.5"))
        Assert.Equal("12.50", FormatNumber_SaleGarritecBits(FormatNumber_SaleGarritecBits("12.5")))
        Assert.Equal("3.00", FormatNumber_SaleDiamelBits(3.0R))
        Assert.ThrowsAny(Of Exception)(Function() FormatNumber_SaleGarritecBits("abc"))
        Assert.ThrowsAny(Of Exception)(Function() FormatNumber_SaleGarritecBits(""))
    End Sub

    <Fact>
    Public Sub SavePWritesOneLineAnItem()
        PidI = {"8410001", "8410002", "unused"}
        PidC = {2D, 3D, 9D}
        PidPrice = {1.5D, 4D, 9D}
        PidCount = 2
        Dim path = IO.Path.GetTempFileName()
        Save_P(path)
        Assert.Equal({"8410001" & vbTab & "2" & vbTab & "1.5", "8410002" & vbTab & "3" & vbTab & "4"}, IO.File.ReadAllLines(path))
        IO.File.Delete(path)
    End Sub
End Class
