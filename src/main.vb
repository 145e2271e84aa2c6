Imports System.Configuration
Imports System.Net
Imports System.Windows.Forms

Public Class main

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The top ten symbols are the TopTenSymbols setting in App.config, listed in that order.
        For Each symbol In ConfigurationManager.AppSettings("TopTenSymbols").Split(","c)
            dgvStocks.Rows.Add(symbol)
        Next
        RefreshQuotes()
    End Sub

    Private Sub tmrQuotes_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrQuotes.Tick
        RefreshQuotes()
    End Sub

    ' The quote service answers a line "SYMBOL,price" for each symbol asked, in the order asked.
    Friend Sub RefreshQuotes()
        Dim quotes As String
        Try
            quotes = New WebClient().DownloadString(ConfigurationManager.AppSettings("QuoteService") & ConfigurationManager.AppSettings("TopTenSymbols"))
        Catch ex As WebException
            lblStatus.Text = "The quote service can't be reached; the last prices stay. " & ex.Message
            Exit Sub
        End Try
        Dim lines = quotes.Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        For Each row As DataGridViewRow In dgvStocks.Rows
            row.Cells(colPrice.Index).Value = lines(row.Index).Split(","c)(1)
            CheckAlerts(row)
        Next
        lblStatus.Text = "Prices as of " & Now
    End Sub

    ' A high alert at or above the Alert High level, a low alert at or below the Alert Low level; an empty level sets none.
    Private Sub CheckAlerts(ByVal row As DataGridViewRow)
        Dim price = row.Cells(colPrice.Index).Value
        row.Cells(colAlert.Index).Value = ""
        If Not IsNumeric(price) Then Exit Sub
        If IsNumeric(row.Cells(colHigh.Index).Value) AndAlso CDbl(price) >= CDbl(row.Cells(colHigh.Index).Value) Then row.Cells(colAlert.Index).Value = "HIGH"
        If IsNumeric(row.Cells(colLow.Index).Value) AndAlso CDbl(price) <= CDbl(row.Cells(colLow.Index).Value) Then row.Cells(colAlert.Index).Value = "LOW"
    End Sub

    Private Sub dgvStocks_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles dgvStocks.CellValidating
        ' An alert level that is not a number is refused and not kept.
        If e.ColumnIndex >= colHigh.Index AndAlso e.FormattedValue <> "" AndAlso Not IsNumeric(e.FormattedValue) Then
            lblStatus.Text = """" & e.FormattedValue & """ is not a number: type a price, or leave the level empty."
            e.Cancel = True
        End If
    End Sub

    Private Sub main_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        First.Close() ' First, the application's main form, stays hidden: closing it ends the program
    End Sub
End Class
