''' <summary>
''' Each change to TextBox1 runs the text through Class_barcode.StringToBarcode and shows the result
''' in Label1 and TextBox2, while TextBox5 gets the raw text wrapped in asterisks. The load handler
''' runs the same steps so the controls match the initial text.
''' </summary>
Public Class Form_barcode_test

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Me.Label1.Text = Class_barcode.StringToBarcode(TextBox1.Text)
        Me.TextBox2.Text = Class_barcode.StringToBarcode(TextBox1.Text)
        Me.TextBox5.Text = "*" & TextBox1.Text & "*"
        Me.Label1.Refresh()
    End Sub

    Private Sub Form_barcode_test_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Label1.Text = Class_barcode.StringToBarcode(TextBox1.Text)
        Me.TextBox2.Text = Class_barcode.StringToBarcode(TextBox1.Text)
        Me.TextBox5.Text = "*" & TextBox1.Text & "*"
        Me.Label1.Refresh()
    End Sub
End Class
