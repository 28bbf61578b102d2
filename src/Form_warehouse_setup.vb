Imports System.Data.SqlClient

''' <summary>
''' The warehousing parameters (warehouse_para, one row with id 1): the storage rates per sqft, the
''' loading and off-loading wages of 20ft and 40ft containers and the size of the warehouse. A new
''' entry in Form_warehouse_input takes its daily rate and off-loading charge from them.
''' </summary>
Public Class Form_warehouse_setup

    ' Each parameter is edited in the text box named tx_ + column.
    Private ReadOnly paraColumns() As String = {"DailyRate", "monthlyRate", "off_loading_20ft_wage", "off_loading_40ft_wage",
                                                "loading_20ft_wage", "loading_40ft_wage", "warehouses_size"}

    ''' <summary>One column of the parameters row, or 0 when it is not set yet.</summary>
    Public Shared Function warehouse_para(ByVal _column As String) As Decimal
        Dim r As Object = Class_center.scalarOnDB(Class_center.ActiveDBConnection(), "select " & _column & " from warehouse_para where id = 1")
        If r Is Nothing OrElse IsDBNull(r) Then Return 0
        Return r
    End Function

    Private Sub Form_warehouse_setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each col As String In paraColumns
            Controls("tx_" & col).Text = CDbl(warehouse_para(col))
        Next
    End Sub

    Private Function paraParameters() As SqlParameter()
        Dim pars As New List(Of SqlParameter)
        For Each col As String In paraColumns
            pars.Add(New SqlParameter("@" & col, CDec(Val(Controls("tx_" & col).Text))))
        Next
        Return pars.ToArray
    End Function

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        Dim sets As New List(Of String)
        For Each col As String In paraColumns
            sets.Add(col & " = @" & col)
        Next
        ' The row is written the first time, then rewritten.
        If Class_center.execOnDB(Class_center.ActiveDBConnection(), "update warehouse_para set " & String.Join(", ", sets) & " where id = 1", paraParameters()) = 0 Then
            Class_center.execOnDB(Class_center.ActiveDBConnection(), "insert into warehouse_para (id, " & String.Join(", ", paraColumns) & ") values (1, @" _
                                  & String.Join(", @", paraColumns) & ")", paraParameters())
        End If
        MsgBox("Warehousing parameters have been saved")
        Me.Close()
    End Sub
End Class
