''' <summary>
''' Tests the main form's stock grid. The ten rows follow the TopTenSymbols setting, and prices come
''' from a listener that Serve opens on the services' port. A failed refresh keeps the last prices,
''' alerts fire at the level boundaries, a level that is not a number is refused while editing, and
''' closing main closes First.
''' </summary>
Public Class MainTests
    Inherits FormTest

    ' What the quote service answers for the TopTenSymbols setting: prices 10, 11, ... in order.
    Private Shared ReadOnly symbols As String() = ConfigurationManager.AppSettings("TopTenSymbols").Split(","c)
    ''' <summary>
    ''' Row i is priced 10 + i, so the first symbol answers 10 and the third 12, matching the lines
    ''' RefreshQuotes splits on line feeds.
    ''' </summary>
    Private Shared ReadOnly quotes As String = String.Join(vbLf, symbols.Select(Function(symbol, i) symbol & "," & (10 + i)))

    <Fact>
    Public Sub ListsTheTenStocksWithTheServedPricesAndKeepsThemWithNoService()
        Dim main = My.Forms.main
        ' The listener is disposed once Show has returned, so only the Load refresh reaches a
        ' service.
        Using Serve(quotes)
            main.Show()
        End Using
        Assert.Equal(10, main.dgvStocks.Rows.Count)
        For Each row As DataGridViewRow In main.dgvStocks.Rows
            Assert.Equal(symbols(row.Index), row.Cells(main.colSymbol.Index).Value)
            Assert.Equal(CStr(10 + row.Index), row.Cells(main.colPrice.Index).Value)
        Next
        ' With no listener now, the WebException path runs and the prices stay as they were.
        main.RefreshQuotes()
        Assert.StartsWith("The quote service can't be reached", main.lblStatus.Text)
        Assert.Equal("10", main.dgvStocks.Rows(0).Cells(main.colPrice.Index).Value)
    End Sub

    <Fact>
    Public Sub AlertsHighAtOrAboveTheHighLevelAndLowAtOrBelowTheLowLevel()
        Dim main = My.Forms.main
        main.Show()
        Dim rows = main.dgvStocks.Rows
        ' HIGH, because the comparison is >= and 10 >= 10.
        rows(0).Cells(main.colHigh.Index).Value = "10" ' price 10
        rows(1).Cells(main.colLow.Index).Value = "11" ' price 11
        ' Price 12 lies between the two levels, so this row gets no alert.
        rows(2).Cells(main.colHigh.Index).Value = "12.5" ' price 12
        rows(2).Cells(main.colLow.Index).Value = "11.5"
        Using Serve(quotes)
            main.RefreshQuotes()
        End Using
        ' The fourth row has no levels.
        Assert.Equal("HIGH,LOW,,", String.Join(",", rows.Cast(Of DataGridViewRow)().Take(4).Select(Function(row) row.Cells(main.colAlert.Index).Value)))
    End Sub

    <Fact>
    Public Sub RefusesALevelThatIsNotANumber()
        Dim grid = My.Forms.main.dgvStocks
        My.Forms.main.Show()
        grid.CurrentCell = grid.Rows(0).Cells(My.Forms.main.colHigh.Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "high"
        Assert.False(grid.EndEdit())
        Assert.Contains("not a number", My.Forms.main.lblStatus.Text)
        Assert.Null(grid.Rows(0).Cells(My.Forms.main.colHigh.Index).Value)
    End Sub

    <Fact>
    Public Sub ClosingMainClosesFirst()
        Dim first = My.Forms.First
        first.Show()
        My.Forms.main.Show()
        My.Forms.main.Close()
        Assert.True(first.IsDisposed)
    End Sub
End Class
