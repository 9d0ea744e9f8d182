Public Class RWBill4IxviBexTests

    ' Hands the report its item rows as the shop program does, binding the item cells to their
    ' columns, and returns the lines it prints.
    Private Shared Function Print(ByVal report As XtraReport, ByVal ParamArray items As String()()) As String()
        Dim table As New DataTable()
        Dim cells As String() = {"cellSlNo", "cellProductCode", "cellProductName", "cellQty", "cellUnits", "cellRate"}
        For Each cell As String In cells
            table.Columns.Add(cell)
            report.FindControl(cell, False).DataBindings.Add("Text", table, cell)
        Next
        For Each item As String() In items
            table.Rows.Add(item)
        Next
        report.DataSource = table
        Using output As New MemoryStream()
            report.ExportToText(output)
            Return Encoding.UTF8.GetString(output.ToArray()).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        End Using
    End Function

    Private Shared ReadOnly Items As String()() = {
        New String() {"1", "P01", "Rice", "3", "KG", "12.5"},
        New String() {"2", "P02", "Salt", "", "PKT", "10"},
        New String() {"3", "P03", "Dal", "2", "KG", "10"}}

    ' Prints the items under a culture whose decimal separator is a comma.
    Private Shared Function PrintUnderCommaCulture() As String()
        Dim previous As System.Globalization.CultureInfo = System.Threading.Thread.CurrentThread.CurrentCulture
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("de-DE")
        Try
            Return Print(New RWBill4IxviBex(), Items)
        Finally
            System.Threading.Thread.CurrentThread.CurrentCulture = previous
        End Try
    End Function

    ' The footer's cell that follows the given caption.
    Private Shared Function FooterValue(ByVal lines As String(), ByVal caption As String) As String
        Dim footer As String() = lines.Single(Function(line) line.StartsWith("Total Items :")).Split(vbTab(0))
        Return footer(Array.IndexOf(footer, caption) + 1)
    End Function

    <Fact>
    Public Sub CreatingTheReportLaysOutItsBandsAndLoadsTheTerms()
        Dim report As New RWBill4IxviBex()
        Assert.Equal(7, report.Bands.Count)
        Dim terms As String = CType(report.FindControl("XrRTFTerms", False), XRRichText).SerializableRtfString
        Assert.StartsWith("{\rtf1", terms)
        Assert.Contains("Terms and conditions", terms)
    End Sub

    <Fact>
    Public Sub ItemRowsPrintAmountAsQtyTimesRateAndBlankWhenZero()
        Dim lines As String() = Print(New RWBill4IxviBex(), Items)
        Assert.Contains(String.Join(vbTab, "1", "P01", "Rice", "3", "KG", "12.5", "37.50"), lines)
        Assert.Contains(String.Join(vbTab, "2", "P02", "Salt", "", "PKT", "10", ""), lines)
        Assert.Contains(String.Join(vbTab, "3", "P03", "Dal", "2", "KG", "10", "20.00"), lines)
        Assert.Contains(String.Join(vbTab, "2", "P02", "Salt", "", "PKT", "10", ""), PrintUnderCommaCulture())
    End Sub

    <Fact>
    Public Sub FooterTotalQtySumsThePrintedQuantities()
        Assert.Equal("5.00", FooterValue(Print(New RWBill4IxviBex(), Items), "Total Qty :    "))
    End Sub

    <Fact>
    Public Sub FooterTotalAmountSumsThePrintedAmounts()
        Assert.Equal("57.50", FooterValue(Print(New RWBill4IxviBex(), Items), "Total Amount :"))
        Assert.Equal("57,50", FooterValue(PrintUnderCommaCulture(), "Total Amount :"))
    End Sub

    <Fact>
    Public Sub HeaderAndFooterTextsPrintBesideTheCaptionsTermsAndSignatory()
        Dim report As New RWBill4IxviBex()
        Dim texts As New Dictionary(Of String, String) From {
            {"cellStoreBrandName", "Main Store"}, {"CellStoreAddress", "1 Market Road"},
            {"cellCustomerName", "Branch Two"}, {"cellCusAddress", "9 Hill Street"},
            {"CellDCNo", "TI-0042"}, {"CellDate", "15/12/2026"}, {"HeaderMsg", "TRANSFER INVOICE"},
            {"lblRemarks", "Fragile"}, {"lblStatus", "Sent"},
            {"lblForStoreBrand", "For Main Store"}}
        For Each text As KeyValuePair(Of String, String) In texts
            report.FindControl(text.Key, False).Text = text.Value
        Next
        report.FindControl("celltotItems", False).Text = "1"
        Dim lines As String() = Print(report, Items(0))
        Assert.Equal("1", FooterValue(lines, "Total Items :"))
        For Each expected As String In texts.Values.Concat({"TI Number :", "TI Date :",
                "Terms and conditions: placeholder for the store's own terms.", "Authorised Signatory"})
            Assert.Contains(expected, lines)
        Next
    End Sub

End Class
