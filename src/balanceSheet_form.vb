''' <summary>
''' Balance sheet screen: five grids, each filled from its own copy of the accounts dataset through
''' one shared table adapter.
''' </summary>
Public Class balanceSheet_form

    Private Sub Form_balanceSheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Data base connection

        Me.AccountsTableAdapter.Connection.Close()
        ' The connection is closed first so its string can be replaced; every later fill then
        ' reads from the active database.
        Me.AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ' Left open for calculate, which runs from Shown after Load has finished.
        Me.AccountsTableAdapter.Connection.Open()

    End Sub
    ''' <summary>
    ''' Refills all five grids and recomputes their totals. It relies on Load having pointed the
    ''' adapter's connection at the active database.
    ''' </summary>
    Public Sub calculate()

        ' ClearBeforeFill is set on the adapter, so each fill replaces the table rows and a second
        ' call to calculate does not duplicate them. The fills must come before the loops, which
        ' walk the grid rows bound to these tables.
        Me.AccountsTableAdapter.FillByAssetsAccounts(Me.DataSet_accounts_Assets.accounts)
        Me.AccountsTableAdapter.FillByCapitalAccounts(Me.DataSet_accounts_Capital.accounts)
        Me.AccountsTableAdapter.FillByLiabilitiesAccounts(Me.DataSet_accounts_liabilities.accounts)
        Me.AccountsTableAdapter.FillByIncomeAccounts(Me.DataSet_accounts_Income.accounts)
        Me.AccountsTableAdapter.FillByExpenseAccounts(Me.DataSet_accounts_Expenses.accounts)

        Dim balanceDB As Decimal = 0
        Dim idDB As Integer = 0

        ' initialize the textbox to 0 before calculating
        TextBox_balance_Capital.Text = 0
        ' Totals build up inside the Text, so these boxes are set back to 0 before the loops or
        ' earlier sums would carry into the new total.
        TextBox_balance_Assets.Text = 0
        TextBox_balance_Liabilities.Text = 0
        TextBox_balance_Income.Text = 0
        TextBox_balance_Expense.Text = 0

        ' Calculating Assets
        For i = 0 To Me.DataGridView_assets.Rows.Count() - 1
            ' take the account ID and then calculate the balance
            idDB = Me.DataGridView_assets.Rows(i).Cells(_column_ID_Assets.Index).Value

            ' if id is greater than 100, then add it to the summaryof the state
            If (idDB > 100) Then

                ' Only ids above 100 are ordinary accounts with a balance; ids of 100 and below
                ' are category header rows and never reach this lookup.
                balanceDB = Class_center.AccountBalance_Balancesheet(idDB)
                'write balance to the datagrid + increment the total balance  
                Me.DataGridView_assets.Rows(i).Cells(_column_Balance_Assets.Index).Value = balanceDB
                ' VB's + with a String and a Double turns the text into a number and adds, so the
                ' Text itself holds the running total; e.g. "0" + 150.25 gives 150.25, then +
                ' 49.75 gives 200. Text that is not a number throws here.
                TextBox_balance_Assets.Text = TextBox_balance_Assets.Text + Convert.ToDouble(balanceDB)

            Else
                ' Header rows get DBNull so no number shows and nothing is added to the category
                ' total.
                Me.DataGridView_assets.Rows(i).Cells(_column_Balance_Assets.Index).Value = DBNull.Value
                ' painting the header of the category states
                Me.DataGridView_assets.Rows(i).Cells(_column_Balance_Assets.Index).Style.ForeColor = Color.GreenYellow
                ' Fore and back colour are equal, so anything left in the balance cell cannot be
                ' seen.
                Me.DataGridView_assets.Rows(i).Cells(_column_Balance_Assets.Index).Style.BackColor = Color.GreenYellow

                Me.DataGridView_assets.Rows(i).Cells(_column_ID_Assets.Index).Style.ForeColor = Color.White
                Me.DataGridView_assets.Rows(i).Cells(_column_ID_Assets.Index).Style.BackColor = Color.GreenYellow

                Me.DataGridView_assets.Rows(i).Cells(_column_Accname_Assets.Index).Style.ForeColor = Color.White
                Me.DataGridView_assets.Rows(i).Cells(_column_Accname_Assets.Index).Style.BackColor = Color.GreenYellow
            End If

        Next

        ' Calculating Liabilities
        For i = 0 To Me.DataGridView_Liabilities.Rows.Count() - 1
            ' take the account ID and then calculate the balance
            idDB = Me.DataGridView_Liabilities.Rows(i).Cells(_column_ID_liabilities.Index).Value

            ' if id is greater than 100, then add it to the summaryof the state
            If (idDB > 100) Then

                balanceDB = Class_center.AccountBalance_Balancesheet(idDB)
                ' write balance to datagrid
                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Balance_liabilities.Index).Value = balanceDB
                TextBox_balance_Liabilities.Text = TextBox_balance_Liabilities.Text + Convert.ToDouble(balanceDB)

            Else

                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Balance_liabilities.Index).Value = DBNull.Value
                ' painting the header of the category states
                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Balance_liabilities.Index).Style.ForeColor = Color.Green
                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Balance_liabilities.Index).Style.BackColor = Color.Green

                Me.DataGridView_Liabilities.Rows(i).Cells(_column_ID_liabilities.Index).Style.ForeColor = Color.White
                Me.DataGridView_Liabilities.Rows(i).Cells(_column_ID_liabilities.Index).Style.BackColor = Color.Green

                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Accname_Liabilities.Index).Style.ForeColor = Color.White
                Me.DataGridView_Liabilities.Rows(i).Cells(_column_Accname_Liabilities.Index).Style.BackColor = Color.Green

            End If
        Next

        ' Calculating Equity
        For i = 0 To Me.DataGridView_Equity.Rows.Count() - 1
            ' take the account ID and then calculate the balance
            idDB = Me.DataGridView_Equity.Rows(i).Cells(_column_ID_Capital.Index).Value

            ' if id is greater than 100, then add it to the summaryof the state
            If (idDB > 100) Then

                balanceDB = Class_center.AccountBalance_Balancesheet(idDB)
                Me.DataGridView_Equity.Rows(i).Cells(_column_Balance_Capital.Index).Value = balanceDB
                TextBox_balance_Capital.Text = TextBox_balance_Capital.Text + Convert.ToDouble(balanceDB)
            Else

                Me.DataGridView_Equity.Rows(i).Cells(_column_Balance_Capital.Index).Value = DBNull.Value
                ' painting the header of the category states
                Me.DataGridView_Equity.Rows(i).Cells(_column_Balance_Capital.Index).Style.ForeColor = Color.Green
                Me.DataGridView_Equity.Rows(i).Cells(_column_Balance_Capital.Index).Style.BackColor = Color.Green

                Me.DataGridView_Equity.Rows(i).Cells(_column_ID_Capital.Index).Style.ForeColor = Color.White
                Me.DataGridView_Equity.Rows(i).Cells(_column_ID_Capital.Index).Style.BackColor = Color.Green

                Me.DataGridView_Equity.Rows(i).Cells(_column_Accname_Capital.Index).Style.ForeColor = Color.White
                Me.DataGridView_Equity.Rows(i).Cells(_column_Accname_Capital.Index).Style.BackColor = Color.Green

            End If
        Next
        '
        ' Calculating Income
        For i = 0 To Me.DataGridView_Income.Rows.Count() - 1
            ' take the account ID and then calculate the balance
            idDB = Me.DataGridView_Income.Rows(i).Cells(_column_ID_Income.Index).Value

            ' if id is greater than 100, then add it to the summaryof the state
            If (idDB > 100) Then

                balanceDB = Class_center.AccountBalance_Balancesheet(idDB)

                ' write value to the datagrid
                Me.DataGridView_Income.Rows(i).Cells(_column_Balance_Income.Index).Value = balanceDB

                'increment the total balance of my categorie
                TextBox_balance_Income.Text = TextBox_balance_Income.Text + Convert.ToDouble(balanceDB)

            Else

                Me.DataGridView_Income.Rows(i).Cells(_column_Balance_Income.Index).Value = DBNull.Value

                ' painting the header of the category states
                Me.DataGridView_Income.Rows(i).Cells(_column_Balance_Income.Index).Style.ForeColor = Color.Green
                Me.DataGridView_Income.Rows(i).Cells(_column_Balance_Income.Index).Style.BackColor = Color.Green

                Me.DataGridView_Income.Rows(i).Cells(_column_ID_Income.Index).Style.ForeColor = Color.White
                Me.DataGridView_Income.Rows(i).Cells(_column_ID_Income.Index).Style.BackColor = Color.Green

                Me.DataGridView_Income.Rows(i).Cells(_column_Accname_Income.Index).Style.ForeColor = Color.White
                Me.DataGridView_Income.Rows(i).Cells(_column_Accname_Income.Index).Style.BackColor = Color.Green

            End If
        Next
        '
        ' Calculating Expense
        For i = 0 To Me.DataGridView_Expense.Rows.Count() - 1
            ' take the account ID and then calculate the balance
            idDB = Me.DataGridView_Expense.Rows(i).Cells(_column_ID_Expense.Index).Value

            ' if id is greater than 100, then add it to the summary of the state
            If (idDB > 100) Then
                balanceDB = Class_center.AccountBalance_Balancesheet(idDB)

                ' write datagrid
                Me.DataGridView_Expense.Rows(i).Cells(_column_Balance_Expense.Index).Value = balanceDB

                'increment the total balance of my categorie
                TextBox_balance_Expense.Text = TextBox_balance_Expense.Text + Convert.ToDouble(balanceDB)
            Else
                Me.DataGridView_Expense.Rows(i).Cells(_column_Balance_Expense.Index).Value = DBNull.Value
                ' painting the header of the category states
                Me.DataGridView_Expense.Rows(i).Cells(_column_Balance_Expense.Index).Style.ForeColor = Color.Green
                Me.DataGridView_Expense.Rows(i).Cells(_column_Balance_Expense.Index).Style.BackColor = Color.Green

                Me.DataGridView_Expense.Rows(i).Cells(_column_ID_Expense.Index).Style.ForeColor = Color.White
                Me.DataGridView_Expense.Rows(i).Cells(_column_ID_Expense.Index).Style.BackColor = Color.Green

                Me.DataGridView_Expense.Rows(i).Cells(_column_Accname_Expense.Index).Style.ForeColor = Color.White
                Me.DataGridView_Expense.Rows(i).Cells(_column_Accname_Expense.Index).Style.BackColor = Color.Green

            End If
        Next

    End Sub
    Private Sub balanceSheet_form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires after Load, so the connection is already set and open here.
        calculate()
    End Sub
    Private Sub balanceSheet_form_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.AccountsTableAdapter.Connection.Close()
    End Sub
End Class
