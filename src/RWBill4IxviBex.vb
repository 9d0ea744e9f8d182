' Keeps running quantity and amount totals while a DevExpress report prints, then writes them into
' the total cells. Each row's quantity is added after it prints, and each row's computed amount is
' added before it prints, so the totals depend on detail rows printing before the total cells.
Imports DevExpress.XtraPrinting
Imports Fennoren.ShopaidInterfaces
Imports System.Drawing.Printing

Public Class RWBill4IxviBex
    Private TQty As Double = 0
    Private Amount As Double = 0

    Private Sub cellQty_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles cellQty.AfterPrint
        Try
            ' Val reads non-numeric or blank text as 0, so such rows add nothing.
            TQty += Val(cellQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cellTotalQty_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotalQty.BeforePrint
        Try
            Me.cellTotalQty.Text = Format(TQty, "FIXED")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAmount.BeforePrint
        Try
            ' The amount is quantity times rate, so 2 and 3.5 give "7.00"; a zero product leaves
            ' the cell blank.
            cellAmount.Text = IIf(Format(Val(cellQty.Text) * Val(cellRate.Text), "FIXED") = Format(0, "FIXED"), "", Format(Val(cellQty.Text) * Val(cellRate.Text), "FIXED"))
            ' A blank cell is skipped, so zero amounts are never parsed back.
            If cellAmount.Text <> "" Then Amount += CDbl(cellAmount.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CellTotalAmount.BeforePrint
        Try
            Me.CellTotalAmount.Text = Format(Amount, "FIXED")
        Catch ex As Exception

        End Try
    End Sub
End Class
