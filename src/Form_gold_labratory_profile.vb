' Loads the laboratory's active profile into the form's text boxes and writes the edited values
' back. Load and save both loop over the two column arrays, reaching each text box by its tx_ +
' column name. Load fills DataSet_Gold_profile with the active profile. Bt_save then checks
' whether that dataset has a row: with none it inserts a new profile, otherwise it updates the
' existing one. So Load must run before a save.
Imports System.Data.SqlClient

''' <summary>
''' The profile of the gold laboratory (the active row of Gold_Labratory_Profile): name, manager,
''' contacts, test prices and the texts printed on the sample packets. The first save writes the
''' active profile; later saves rewrite it.
''' </summary>
Public Class Form_gold_labratory_profile

    ' The text columns of the profile; each is edited in the text box named tx_ + column.
    Private ReadOnly textColumns() As String = {"labratoryName", "manager", "GoldUnionNo", "Phone1", "Phone2", "Email", "Address", "City",
                                                "Country", "EcoNo", "TaxNo", "Text1Pakat", "Text2Pakat", "Text3Pakat", "footer"}
    ' The price columns, numeric(18, 2).
    Private ReadOnly priceColumns() As String = {"GoldTestPrice", "SilverTestPrice", "PlatiniumTestPrice", "JewelryTestPrice", "UnkowenPrice"}

    Private Sub Form_gold_labratory_profile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Gold_Labratory_ProfileTableAdapter.Connection.Close()
        Gold_Labratory_ProfileTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Gold_Labratory_ProfileTableAdapter.FillActiveProfile(DataSet_Gold_profile.Gold_Labratory_Profile)

        ' Each box is cleared first, so it stays empty when there is no active row or the column
        ' is null.
        For Each col As String In textColumns.Concat(priceColumns)
            Controls("tx_" & col).Text = ""
            If DataSet_Gold_profile.Gold_Labratory_Profile.Rows.Count > 0 Then
                Dim v As Object = DataSet_Gold_profile.Gold_Labratory_Profile.Rows(0)(col)
                If Not IsDBNull(v) Then Controls("tx_" & col).Text = v.ToString
            End If
        Next
    End Sub

    Private Sub Bt_save_Click(sender As Object, e As EventArgs) Handles Bt_save.Click
        If DataSet_Gold_profile.Gold_Labratory_Profile.Rows.Count = 0 Then
            ' No profile row was loaded, so a new one is inserted. The prices pass through Val, so
            ' empty or non-numeric text becomes 0.
            Gold_Labratory_ProfileTableAdapter.Insert(1, True, tx_labratoryName.Text.Trim, Nothing, Val(tx_GoldTestPrice.Text), Val(tx_SilverTestPrice.Text),
                                                      Val(tx_PlatiniumTestPrice.Text), Val(tx_JewelryTestPrice.Text), Val(tx_UnkowenPrice.Text),
                                                      tx_Text1Pakat.Text.Trim, tx_Text2Pakat.Text.Trim, tx_Text3Pakat.Text.Trim, tx_Phone1.Text.Trim,
                                                      tx_Phone2.Text.Trim, tx_Email.Text.Trim, tx_EcoNo.Text.Trim, tx_TaxNo.Text.Trim, tx_Address.Text.Trim,
                                                      tx_City.Text.Trim, tx_Country.Text.Trim, tx_GoldUnionNo.Text.Trim, Nothing, Nothing,
                                                      tx_manager.Text.Trim, tx_footer.Text.Trim)
        Else
            Dim sets As New List(Of String)
            Dim pars As New List(Of SqlParameter)
            ' The SET list and its parameters come from the same arrays, so they always match. For
            ' example, the first two columns give "labratoryName = @labratoryName, manager =
            ' @manager".
            For Each col As String In textColumns
                sets.Add(col & " = @" & col)
                pars.Add(New SqlParameter("@" & col, Controls("tx_" & col).Text.Trim))
            Next
            For Each col As String In priceColumns
                sets.Add(col & " = @" & col)
                ' Val reads only the leading number, so "12.5 g" is saved as 12.5 and empty text
                ' as 0.
                pars.Add(New SqlParameter("@" & col, CDec(Val(Controls("tx_" & col).Text))))
            Next
            ' Every row with active = 1 receives the same values.
            Class_center.execOnDB(Class_center.ActiveDBConnection(), "update Gold_Labratory_Profile set " & String.Join(", ", sets) & " where active = 1", pars.ToArray)
        End If
        MsgBox("Laboratory profile has been saved")
        Me.Close()
    End Sub
End Class
