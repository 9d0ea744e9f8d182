' Prints a transfer invoice with the report, as the shop program does: each argument is one item,
' "code;name;qty;units;rate".
Module PrintBill

    Sub Main(ByVal args As String())
        Dim report As New RWBill4IxviBex()
        Dim items As New DataTable()
        Dim columns As String() = {"cellSlNo", "cellProductCode", "cellProductName", "cellQty", "cellUnits", "cellRate"}
        For Each column As String In columns
            items.Columns.Add(column)
            report.FindControl(column, False).DataBindings.Add("Text", items, column)
        Next
        For Each item As String In args
            items.Rows.Add(New Object() {items.Rows.Count + 1}.Concat(item.Split(";"c)).ToArray())
        Next
        report.DataSource = items

        Dim texts As New Dictionary(Of String, String) From {
            {"HeaderMsg", "TRANSFER INVOICE"}, {"cellStoreBrandName", "Main Store"},
            {"CellStoreAddress", "1 Market Road"}, {"cellCustomerName", "Branch Two"},
            {"cellCusAddress", "9 Hill Street"}, {"CellDCNo", "TI-0042"}, {"CellDate", Today.ToString("dd/MM/yyyy")},
            {"celltotItems", CStr(items.Rows.Count)}, {"lblRemarks", "Remarks: handle with care"},
            {"lblStatus", "Status: sent"}, {"lblForStoreBrand", "For Main Store"}}
        For Each text As KeyValuePair(Of String, String) In texts
            report.FindControl(text.Key, False).Text = text.Value
        Next

        Using output As IO.Stream = Console.OpenStandardOutput()
            report.ExportToText(output)
        End Using
    End Sub

End Module
