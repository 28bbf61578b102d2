Imports System.Drawing.Printing

''' <summary>
''' The queue of price labels: the price codes not printed yet (pricecodes.printed = 0), each with
''' its number of labels (Qtyprint), as the purchase and the beginning inventory put them there.
''' A label carries the item, its sales price and the price code as a Code 128 barcode in the form
''' the sales invoice reads when scanned ("_i" price code "_p" item id).
''' </summary>
Public Class Form_labels_priceCodes

    Private labels As New List(Of String())
    Private nextLabel As Integer = 0

    ''' <summary>
    ''' Each opening shows the queue as it is now (the form is opened modeless from the main window
    ''' and as a dialog after a purchase). The connection string can only be changed while the
    ''' connection is closed.
    ''' </summary>
    Private Sub Form_labels_priceCodes_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.PricecodesTableAdapter.Connection.Close()
        Me.PricecodesTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.PricecodesTableAdapter.Connection.Open()
        loadQueue()
        Me.PricecodesTableAdapter.Connection.Close()
    End Sub

    Sub loadQueue()
        Me.PricecodesTableAdapter.FillByNotPrinted(Me.DataSet_pricecodes.pricecodes)
        ' Mono raises no DataBindingComplete for a refill, so the item names are filled in here as well.
        DataGridView1_DataBindingComplete(DataGridView1, Nothing)
    End Sub

    ''' <summary>The Item column is not bound; it is filled with the item names once the rows are in.</summary>
    Private Sub DataGridView1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim itemid As Object = DataGridView1.Rows(i).Cells(_Column_itemid.Name).Value
            If Not IsDBNull(itemid) AndAlso Not IsNothing(itemid) Then
                DataGridView1.Rows(i).Cells(_Column_item.Name).Value = Class_center.ItemID_to_name(itemid)
            End If
        Next
    End Sub

    Private Sub Button_refresh_Click(sender As Object, e As EventArgs) Handles Button_refresh.Click
        loadQueue()
    End Sub

    Private Sub Button_preview_Click(sender As Object, e As EventArgs) Handles Button_preview.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>Once printed, every label of the queue is recorded as printed and the list empties.</summary>
    Private Sub Button_print_Click(sender As Object, e As EventArgs) Handles Button_print.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("No label is waiting to be printed")
            Exit Sub
        End If
        If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PrintDocument1.Print()
        Class_barcode.SaveAllprintedLabel()
        loadQueue()
    End Sub

    ''' <summary>One entry per label: each price code repeated as many times as its Labels cell says.</summary>
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        Dim currency As String = Class_center.BaseCurrencySymbol()
        DataGridView1.EndEdit()
        labels.Clear()
        nextLabel = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim r As DataGridViewRow = DataGridView1.Rows(i)
            Dim n As Integer = CInt(Val(r.Cells(_Column_Qtyprint.Name).Value.ToString))
            Dim code As String = "_i" & r.Cells(_Column_id.Name).Value.ToString & "_p" & r.Cells(_Column_itemid.Name).Value.ToString
            Dim price As String = r.Cells(_Column_salesPrice.Name).Value.ToString & " " & currency
            For k As Integer = 1 To n
                labels.Add(New String() {r.Cells(_Column_item.Name).Value & "", price, code})
            Next
        Next
    End Sub

    ''' <summary>Labels of 2 x 1 inches, side by side and row under row across the page.</summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim w As Integer = 200
        Dim h As Integer = 100
        Dim perRow As Integer = Math.Max(1, e.MarginBounds.Width \ w)
        Dim rows As Integer = Math.Max(1, e.MarginBounds.Height \ h)
        Dim textFont As New Font("Arial", 7)
        Dim barFont As New Font("Code 128", 24)
        Dim p As Integer = 0
        While nextLabel < labels.Count And p < perRow * rows
            Dim x As Integer = e.MarginBounds.Left + (p Mod perRow) * w
            Dim y As Integer = e.MarginBounds.Top + (p \ perRow) * h
            Dim l() As String = labels(nextLabel)
            e.Graphics.DrawString(l(0), textFont, Brushes.Black, New RectangleF(x + 4, y + 2, w - 8, 14))
            e.Graphics.DrawString(Class_barcode.StringToBarcode(l(2)), barFont, Brushes.Black, x + 4, y + 16)
            e.Graphics.DrawString(l(2) & "   " & l(1), textFont, Brushes.Black, x + 4, y + h - 20)
            nextLabel += 1
            p += 1
        End While
        e.HasMorePages = nextLabel < labels.Count
        textFont.Dispose()
        barFont.Dispose()
    End Sub
End Class
