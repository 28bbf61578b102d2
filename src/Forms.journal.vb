''' <summary>
''' Lets a user enter, post, browse and delete journal vouchers through two grids bound to a typed
''' dataset. DataGridView1 edits the detail lines of one voucher, and DataGridView2 lists posted
''' journal headers. Loading points both table adapters at the connection string from Class_center,
''' and closing the form closes them. Bt_new_Click prepares a blank voucher with a first line, and
''' cell and row events keep the debit and credit totals current through columncalculator.
''' BT_post_Click writes the header and then one detail record per grid row through Class_vouchers,
''' and picking a listed header reloads its lines for editing.
''' </summary>
Public Class Form_journal

    Private Sub Form_journal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each connection is closed before its connection string is replaced, so the new string
        ' can be applied, and is then reopened for the Fill calls that follow.
        Me.Voucher_hdrTableAdapter.Connection.Close()
        Me.Voucher_hdrTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Voucher_hdrTableAdapter.Connection.Open()
        Me.Voucher_dtlsTableAdapter.Connection.Close()
        Me.Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.Voucher_dtlsTableAdapter.Connection.Open()
    End Sub

    Private Sub Form_journal_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Voucher_hdrTableAdapter.Connection.Close()
        Me.Voucher_dtlsTableAdapter.Connection.Close()
    End Sub

    Private Sub Bt_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_new.Click
        ' The system id is read back from this textbox with CInt when loading lines and when
        ' posting, so it must hold a valid integer.
        tx_voucher_system_id.Text = Class_center.LastIDforJournalEntry()
        Dim listofCurrencies_ As List(Of String)
        listofCurrencies_ = Class_center.listofCurrencies()
        Dim sym As String
        sym = Class_center.BaseCurrencySymbol()
        Dim indx As Integer = 0

        ComboBox1.Items.Clear()
        ' Fills the currency box and remembers the index of the base-currency symbol; if the
        ' symbol is not in the list, indx stays 0 and the first currency is selected. With
        ' currencies A, B and C and base B, index 1 is selected.
        For i As Integer = 0 To listofCurrencies_.Count - 1
            ComboBox1.Items.Add(listofCurrencies_(i))
            If listofCurrencies_(i) = sym Then
                indx = i
            End If
        Next
        ComboBox1.SelectedIndex = indx
        ' Sends a Tab key press so focus moves off the current control.
        SendKeys.Send("{TAB}")
        ' Reloads the detail table filtered by the new id, so the grid shows only that voucher's
        ' lines before addrow appends one.
        Me.Voucher_dtlsTableAdapter.FillByVoucherID(Me.DataSet_journal.voucher_dtls, CInt(tx_voucher_system_id.Text))
        ' The reference is GJ- plus the next journal number, so 15 gives GJ-15.
        tx_voucherID.Text = "GJ-" & Class_center.LastIDforJournalEntyNo().ToString
        addrow()
        tx_voucherID.Focus()
    End Sub
    ''' <summary>
    ''' Appends an empty detail line, renumbers every row, commits the new line and puts the cursor
    ''' in its account cell so entry starts there.
    ''' </summary>
    Public Sub addrow()
        Dim i As Integer = 0
        If DataGridView1.Rows.Count > 0 Then
            i = DataGridView1.Rows.Count - 1
        End If
        VoucherdtlsBindingSource.AddNew()
        VoucherdtlsBindingSource.MoveLast()
        Dim last As Integer
        ' Sort numbers are rewritten for all rows in grid order, so with three rows they become 1,
        ' 2, 3 and stay contiguous after additions.
        For j As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(j).Cells(_Column_sortNo.Index).Value = j + 1
        Next j
        ' Mono's grid shows a new line twice when it is committed with list events on, so it is committed quietly.
        VoucherdtlsBindingSource.RaiseListChangedEvents = False
        VoucherdtlsBindingSource.EndEdit()
        VoucherdtlsBindingSource.RaiseListChangedEvents = True
        last = DataGridView1.Rows.Count - 1
        DataGridView1.CurrentCell = DataGridView1.Rows(last).Cells(_Column_AccountID.Index)
    End Sub
    ''' <summary>
    ''' Sums the debit and credit columns over all grid rows, treating DBNull cells as zero, and
    ''' shows the two totals. Rows with debit 100 and credit null, and debit null and credit 100,
    ''' give a debit total of 100 and a credit total of 100.
    ''' </summary>
    Public Sub columncalculator()
        Dim bal As Decimal = 0
        Dim tr_out As Decimal = 0
        Dim tr_tmp As Decimal = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If IsDBNull(DataGridView1.Rows(i).Cells(_Column_Debit.Index).Value) Then
                tr_tmp = 0
            Else
                tr_tmp = DataGridView1.Rows(i).Cells(_Column_Debit.Index).Value
            End If
            bal = bal + tr_tmp
            If IsDBNull(DataGridView1.Rows(i).Cells(_Column_Credit.Index).Value) Then
                tr_tmp = 0
            Else
                tr_tmp = DataGridView1.Rows(i).Cells(_Column_Credit.Index).Value
            End If
            tr_out = tr_out + tr_tmp
        Next i
        Tx_Credit_total.Text = Decimal.Parse(tr_out)
        Tx_Debit_total.Text = Decimal.Parse(bal)
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        columncalculator()
    End Sub
    Private Sub DataGridView1_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Mono leaves the cell while the table is being cleared, when its rows have no line behind them.
        If DataGridView1.Rows(e.RowIndex).DataBoundItem Is Nothing Then Exit Sub
        If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value) Then
            DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0
        End If
        ' The account picker opens only when leaving the account column while the id is 0
        ' (including a null id just set to 0) or the name is blank.
        If e.ColumnIndex = _Column_AccountID.Index And _
    (DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0 Or DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value.ToString.Trim.Length = 0) Then
            ' The dialog reports a choice through this checkbox, so it is checked before showing
            ' and read afterwards; when still checked, the chosen id and name are copied into the
            ' row.
            Form_list_accounts.CheckBox_selected.Checked = True
            Form_list_accounts.ShowDialog()
            If Form_list_accounts.CheckBox_selected.Checked = True Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = Form_list_accounts.TextBox_accountID.Text
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = Form_list_accounts.TextBox_AccountName.Text
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            End If
        End If
        ' Totals are recalculated whether or not the picker was shown.
        columncalculator()
    End Sub

    ''' <summary>
    ''' Public wrapper so the totals can be recomputed from outside the form.
    ''' </summary>
    Public Sub totals()
        columncalculator()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AddRow.Click
        addrow()
    End Sub

    ''' <summary>
    ''' The header is inserted first, and only when that returns True is each grid row written as a
    ''' detail record; a new voucher is started either way.
    ''' </summary>
    Private Sub BT_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_post.Click

        ' The next journal number is fetched again at post time and passed with the header.
        Dim JV_ID As Integer = Class_center.LastIDforJournalEntyNo()
        If Class_vouchers.insertvouchersHeader(CInt(tx_voucher_system_id.Text), CInt(tx_voucher_system_id.Text), tx_voucherID.Text, False, DateTimePicker1.Value, Now, 1, _
                       tx_comments.Text, 70, 0, 1, 1, "", 0, 0, 0, 0, JV_ID, 0, 0, 0, 0) Then
            Dim held_row As Integer = 0
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                held_row = i
                ' Null credit, debit and description cells are replaced with 0 or empty text in
                ' the grid itself before being read into typed variables.
                If IsDBNull(DataGridView1.Rows(held_row).Cells(_Column_Credit.Name).Value) Then DataGridView1.Rows(held_row).Cells(_Column_Credit.Name).Value = 0
                If IsDBNull(DataGridView1.Rows(held_row).Cells(_Column_Debit.Name).Value) Then DataGridView1.Rows(held_row).Cells(_Column_Debit.Name).Value = 0
                If IsDBNull(DataGridView1.Rows(held_row).Cells(_Column_description.Name).Value) Then DataGridView1.Rows(held_row).Cells(_Column_description.Name).Value = ""
                Dim sortno As Integer = DataGridView1.Rows(held_row).Cells(_Column_sortNo.Name).Value
                Dim AccountID As Integer = DataGridView1.Rows(held_row).Cells(_Column_AccountID.Name).Value
                Dim AccountName As String = DataGridView1.Rows(held_row).Cells(_Column_AccountName.Name).Value
                Dim description As String = DataGridView1.Rows(held_row).Cells(_Column_description.Name).Value
                Dim Debit As Decimal = DataGridView1.Rows(held_row).Cells(_Column_Debit.Name).Value
                Dim Credit As Decimal = DataGridView1.Rows(held_row).Cells(_Column_Credit.Name).Value
                Dim sym As String = ComboBox1.SelectedItem
                Dim rfd As Integer = 0
                ' The currency id is looked up from the combo box text and is the same for every
                ' line of the voucher.
                Dim curr_id As Integer = Class_center.CurrencySymbol2id(ComboBox1.Text)
                ' A row with a positive debit is stored as a debit line; any other row is stored
                ' with its credit amount, so debit 0 and credit 250 takes the second branch with
                ' 250.
                If (Debit > 0) Then
                    Class_vouchers.insertvouchersdetails(CInt(tx_voucher_system_id.Text), sortno, AccountID, AccountName, description, Debit, 0, 0, curr_id, 1, "", CInt(tx_voucher_system_id.Text), DateTimePicker1.Value, 1, "", 70, Debit, 0)
                Else
                    Class_vouchers.insertvouchersdetails(CInt(tx_voucher_system_id.Text), sortno, AccountID, AccountName, description, 0, Credit, 0, curr_id, 1, "", CInt(tx_voucher_system_id.Text), DateTimePicker1.Value, 1, "", 70, Debit, Credit)
                End If

            Next i
        End If
        ' Bt_new_Click is given e as sender too; it uses neither argument.
        Bt_new_Click(e, e)
    End Sub
    ''' <summary>
    ''' Loads all journal headers into the list grid and shows the list panel near the top-left
    ''' corner of the form.
    ''' </summary>
    Private Sub Button_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_list.Click
        Me.Voucher_hdrTableAdapter.FillByJournal(Me.DataSet_journal.voucher_hdr)
        DataGridView2.Refresh()
        GroupBox_list.Left = 25
        GroupBox_list.Top = 25
        GroupBox_list.Visible = True
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' The row check skips clicks on the column header; a selected header's number, reference
        ' and date are loaded into the editor, and its lines and totals are reloaded.
        If e.ColumnIndex = _column_Select.Index AndAlso e.RowIndex >= 0 Then
            tx_voucher_system_id.Text = DataGridView2.Rows(e.RowIndex).Cells(_column_hdr_journalNo.Name).Value
            tx_voucherID.Text = DataGridView2.Rows(e.RowIndex).Cells(_column_hdr_RefID.Name).Value
            DateTimePicker1.Value = DataGridView2.Rows(e.RowIndex).Cells(_column_hdr_date.Name).Value
            Me.Voucher_dtlsTableAdapter.FillByVoucherID(Me.DataSet_journal.voucher_dtls, CInt(tx_voucher_system_id.Text))
            DataGridView1.Refresh()
            columncalculator()
            tx_voucherID.Focus()
            GroupBox_list.Visible = False
        End If
        ' Deleting asks for confirmation with No as the default, deletes by journal number,
        ' refreshes the list and, when no headers remain, hides the list and starts a new voucher.
        If e.ColumnIndex = _Column_delete_hdr.Index Then
            Dim invoice_no As Integer = DataGridView2.Rows(e.RowIndex).Cells(_column_hdr_journalNo.Name).Value
            If MessageBox.Show("Are you sure to delete journal no: " & invoice_no.ToString, "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                If Class_vouchers.Delete_vouchers(invoice_no) Then
                    MsgBox("deleted")
                    Me.Voucher_hdrTableAdapter.FillByJournal(Me.DataSet_journal.voucher_hdr)
                    DataGridView2.Refresh()
                    If Me.DataSet_journal.voucher_hdr.Rows.Count = 0 Then
                        GroupBox_list.Visible = False
                        MsgBox("No posted journal exists!")
                        Bt_new_Click(e, e)
                    End If
                End If
            Else
            End If
        End If
    End Sub

    Private Sub DataGridView1_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        columncalculator()
    End Sub
    ''' <summary>
    ''' Ending an edit runs the same account check and total refresh as leaving the cell.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        DataGridView1_CellLeave(sender, e)
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' The last row index is taken before any key handling, so a row added below does not
        ' change the comparisons.
        Dim lastr As Integer = DataGridView1.Rows.Count - 1
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' Enter in the credit column of the last row adds a line; in the credit column of an
            ' earlier row it jumps to the next row's account cell.
            If DataGridView1.CurrentCell.ColumnIndex = _Column_Credit.Index And DataGridView1.CurrentRow.Index = lastr Then
                addrow()
            ElseIf DataGridView1.CurrentCell.ColumnIndex = _Column_Credit.Index And DataGridView1.CurrentRow.Index < lastr Then
                DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.CurrentRow.Index + 1).Cells(_Column_AccountID.Index)
            Else
                ' In other columns Enter sends Tab to move right, and on rows above the last it
                ' also sends Up so focus stays on the same row.
                SendKeys.Send("{TAB}")
                If DataGridView1.CurrentRow.Index = lastr Then
                Else
                    SendKeys.Send("{UP}")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starting to edit one amount column sets the other to 0 in that row, so each line carries
    ''' either a debit or a credit, matching how posting picks one of them.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.ColumnIndex = _Column_Credit.Index Then
            DataGridView1.Rows(e.RowIndex).Cells(_Column_Debit.Index).Value = 0
        End If
        If e.ColumnIndex = _Column_Debit.Index Then
            DataGridView1.Rows(e.RowIndex).Cells(_Column_Credit.Index).Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Hides the journal list without loading anything.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click in the delete column asks for confirmation with No as the default and removes
        ' the current row from the binding source; sort numbers are not renumbered here but on the
        ' next addrow.
        If e.ColumnIndex = Column_delete.Index Then
            If MessageBox.Show(sender, "Delete This row?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                VoucherdtlsBindingSource.RemoveAt(Me.DataGridView1.CurrentRow.Index)
                DataGridView1.Refresh()
            End If
        End If
    End Sub

End Class
