' Refills the point-of-sale combo box each time the form is activated, and offers routines that
' fill a currency combo box with the base currency preselected and that translate label captions
' into the active language. Class_center supplies the lists, the base currency and the
' translations. When nothing is selected, the POS selection is copied by position from
' Form_invoice_header's POS combo box, which assumes both lists share one order.
Partial Public Class Form_sales
    Inherits System.Windows.Forms.Form

    Private Sub Form_sales_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        combo_pos_arange()

    End Sub

    Sub combo_pos_arange()

        Dim pos_arr As List(Of String) = Class_center.listofPOS()


        ' Clearing the items also resets SelectedIndex to -1, so the check below always passes and
        ' the invoice header's index is always copied.
        Me.ComboBox_posList.Items.Clear()
        For i As Integer = 0 To pos_arr.Count - 1

            Me.ComboBox_posList.Items.Add(pos_arr(i))

        Next
        If Me.ComboBox_posList.SelectedIndex = -1 Then
            Me.ComboBox_posList.SelectedIndex = My.Forms.Form_invoice_header.ComboBox_posList.SelectedIndex
        End If

    End Sub

    Sub combo_currency_arange()
        Me.ComboBox1.Items.Clear()
        Dim curr_arr As List(Of String) = Class_center.listofCurrencies()
        Dim base_currency As String = Class_center.BaseCurrencySymbol()
        ' Defaults to 0, so the first currency is selected when the base symbol is missing; with
        ' duplicate symbols, the last match wins.
        Dim _baseindex As Integer = 0
        For i As Integer = 0 To curr_arr.Count - 1
            Me.ComboBox1.Items.Add(curr_arr(i))
            If curr_arr(i) = base_currency Then
                _baseindex = i
            End If
        Next
        Me.ComboBox1.SelectedIndex = _baseindex
    End Sub

    Sub translater()
        ' Each label's current caption is passed in as the text to translate, so a second call
        ' translates already-translated captions.
        Dim id As Integer = Class_center.ActiveLang()
        Me.Label1.Text = Class_center.Translate(Me.Label1.Text, id)
        Me.Label_date.Text = Class_center.Translate(Me.Label_date.Text, id)
        Me.Label10.Text = Class_center.Translate(Me.Label10.Text, id)
        Me.Label11.Text = Class_center.Translate(Me.Label11.Text, id)
        Me.Label12.Text = Class_center.Translate(Me.Label12.Text, id)
        Me.Label13.Text = Class_center.Translate(Me.Label13.Text, id)
        Me.Label14.Text = Class_center.Translate(Me.Label14.Text, id)
        Me.Label15.Text = Class_center.Translate(Me.Label15.Text, id)
        Me.Label16.Text = Class_center.Translate(Me.Label16.Text, id)
        Me.Label17.Text = Class_center.Translate(Me.Label17.Text, id)
        Me.Label18.Text = Class_center.Translate(Me.Label18.Text, id)
        Me.Label19.Text = Class_center.Translate(Me.Label19.Text, id)
        Me.Label20.Text = Class_center.Translate(Me.Label20.Text, id)
        Me.Label21.Text = Class_center.Translate(Me.Label21.Text, id)
        Me.Label22.Text = Class_center.Translate(Me.Label22.Text, id)
        Me.Label23.Text = Class_center.Translate(Me.Label23.Text, id)
        Me.Label24.Text = Class_center.Translate(Me.Label24.Text, id)
        Me.Label25.Text = Class_center.Translate(Me.Label25.Text, id)
        Me.Label26.Text = Class_center.Translate(Me.Label26.Text, id)
        Me.Label27.Text = Class_center.Translate(Me.Label27.Text, id)
        Me.Label28.Text = Class_center.Translate(Me.Label28.Text, id)
        Me.Label29.Text = Class_center.Translate(Me.Label29.Text, id)
        Me.Label30.Text = Class_center.Translate(Me.Label30.Text, id)
    End Sub

End Class
