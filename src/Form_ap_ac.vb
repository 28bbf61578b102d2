Public Class Form_ap_ac
    ' Set while the fill fails, so the error is shown once and not again on each re-activation.
    Private fillFailed As Boolean

    'When form comes active
    Private Sub Form_ap_ac_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Fill data to Datagrid
        ClientsTableAdapter.ClearBeforeFill = True
        Try
            Me.ClientsTableAdapter.Fill(Me.DataSet_Clients_new.clients)
        Catch ex As Exception
            If Not fillFailed Then MessageBox.Show(ex.Message)
            fillFailed = True
            Exit Sub
        End Try
        fillFailed = False

        'Calculate balance
        balanceCal()
        DataGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' Overwrites each grid row's balance from its AccountID, after every fill.
    ''' </summary>
    Public Sub balanceCal()
        Dim rowNumber As Integer = 0
        Dim accountID_Value As Integer = 0
        Dim name_Value As String = ""
        Dim balance01_Value As Decimal

        rowNumber = DataGridView1.Rows.Count 'Get number of rows
        balance01_Value = 0
        For currentRow As Integer = 0 To rowNumber - 1
            'Get AccountID for specific row from dataGridView (DataSet)
            accountID_Value = CInt(DataGridView1.Rows(currentRow).Cells(AccountID_Column.Index).Value)

            'Get balance01
            balance01_Value = Class_vouchers.AccountinID2Balance(accountID_Value)

            'Show balance in dataGridView
            DataGridView1.Rows(currentRow).Cells(Balance01_Column.Index).Value = balance01_Value
        Next
    End Sub

    Private Sub Form_ap_ac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Close first, since a connection string cannot change while open. Load runs before the
        ' first Activated, so every fill uses this database.
        Me.ClientsTableAdapter.Connection.Close()
        Me.ClientsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.ClientsTableAdapter.Connection.Open()
    End Sub

    Private Sub Form_ap_ac_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.ClientsTableAdapter.Connection.Close()
    End Sub

End Class
