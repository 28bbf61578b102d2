''' <summary>
''' Lets a user enter a new goods item or service and save it through Class_center. Showing the
''' form, clicking New and every successful save or update all end in Bt_New_Click. That handler
''' fills the autocomplete lists once through preparQuicklist, clears the inputs and puts the value
''' from Class_center.LastIDforItems in TX_itemID. Save and update check the same fields in the same
''' order, disable their button to block a second submit, then call Class_center. The photo lives
''' only as PictureBox_main.BackgroundImage, and both save paths pass that image on directly.
''' </summary>
Public Class Form_goods_new

 
    Private Sub TX_Name_TextChanged(sender As Object, e As EventArgs)
       
    End Sub
   

    ''' <summary>
    ''' Fills the autocomplete sources of five text boxes from five Class_center lists, showing
    ''' GroupBox1 with a progress bar and a percentage label while it runs. Only an empty TX_Name
    ''' source starts the load, so after the first call this returns at once; the other four boxes
    ''' are not checked and are filled in the same pass. The bar steps through 1, 20, 40, 60 and 80
    ''' between lists, and GroupBox1 is hidden at the end.
    ''' </summary>
    Sub preparQuicklist()
        If Me.TX_Name.AutoCompleteCustomSource.Count = 0 Then
            ProgressBar1.Value = 1
            ProgressBar1.Refresh()
            GroupBox1.Visible = True
            GroupBox1.Refresh()

            Dim allMessages As New List(Of String)
            allMessages.Clear()
            allMessages = Class_center.listofProductsNames()
            Dim percent As Integer = 0
            Dim count As Integer = allMessages.Count
            For i As Integer = 0 To allMessages.Count - 1
                Try
                    ' VB's / gives a Double that is rounded into the Integer, so with 3 names i =
                    ' 1 gives 33.33 and shows 33%. The label stops at (count-1)*100/count, for
                    ' example 75% for 4 names, so it never shows 100%. An empty list skips the
                    ' loop, so count is never zero here.
                    percent = (i * 100) / count
                Catch ex As Exception
                End Try
                Label11.Text = "Please wait, Preparing Quick list, " & percent.ToString & "%"
                ' Refresh repaints the label at once, because the loop runs on the UI thread and
                ' would otherwise show nothing until it ends.
                Label11.Refresh()
                Me.TX_Name.AutoCompleteCustomSource.Add(allMessages(i))
            Next

            ' Each later block repeats this pattern for one more list and one more text box,
            ' pointing allMessages at the next list.
            ProgressBar1.Value = 20
            ProgressBar1.Refresh()
            allMessages.Clear()
            allMessages = Class_center.listofProductsBrands()
            percent = 0
            count = allMessages.Count
            For i As Integer = 0 To allMessages.Count - 1
                Try
                    percent = (i * 100) / count
                Catch ex As Exception
                End Try
                Label11.Text = "Please wait, Preparing Quick list, " & percent.ToString & "%"
                Label11.Refresh()
                Me.TX_Brand.AutoCompleteCustomSource.Add(allMessages(i))
            Next
            ProgressBar1.Value = 40
            ProgressBar1.Refresh()
            allMessages.Clear()
            allMessages = Class_center.listofProductsmodels()
            percent = 0
            count = allMessages.Count
            For i As Integer = 0 To allMessages.Count - 1
                Try
                    percent = (i * 100) / count
                Catch ex As Exception
                End Try
                Label11.Text = "Please wait, Preparing Quick list, " & percent.ToString & "%"
                Label11.Refresh()
                Me.TX_Model.AutoCompleteCustomSource.Add(allMessages(i))
            Next
            ProgressBar1.Value = 60
            ProgressBar1.Refresh()
            allMessages.Clear()
            allMessages = Class_center.listofProductsColors()
            percent = 0
            count = allMessages.Count
            For i As Integer = 0 To allMessages.Count - 1
                Try
                    percent = (i * 100) / count
                Catch ex As Exception
                End Try
                Label11.Text = "Please wait, Preparing Quick list, " & percent.ToString & "%"
                Label11.Refresh()
                Me.TX_Color.AutoCompleteCustomSource.Add(allMessages(i))
            Next
            ProgressBar1.Value = 80
            ProgressBar1.Refresh()
            allMessages.Clear()
            allMessages = Class_center.listofProductsCountry()
            percent = 0
            count = allMessages.Count
            For i As Integer = 0 To allMessages.Count - 1
                Try
                    percent = (i * 100) / count
                Catch ex As Exception
                End Try
                Label11.Text = "Please wait, Preparing Quick list, " & percent.ToString & "%"
                Label11.Refresh()
                Me.TX_Country.AutoCompleteCustomSource.Add(allMessages(i))
            Next
            GroupBox1.Visible = False
            GroupBox1.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to a blank new entry. It loads the quick lists if needed, clears the inputs,
    ''' zeroes both prices, drops the photo, hides update and enables save. The ID shown comes from
    ''' Class_center.LastIDforItems, and BT_Save later checks it against 0.
    ''' </summary>
    Private Sub Bt_New_Click(sender As Object, e As EventArgs) Handles Bt_New.Click
        preparQuicklist()
        TextBox_comments.Text = ""
        Bt_update.Visible = False
        
        BT_Save.Visible = True
        BT_Save.Enabled = True
        TX_itemID.Text = Class_center.LastIDforItems()
        Tx_TRA.Text = ""
        TX_imei.Text = ""
        TX_Name.Text = ""
        TX_Model.Text = ""
        TX_Barcode1.Text = ""
        TX_Brand.Text = ""
        TX_Color.Text = ""
        TX_Country.Text = ""
        TX_ItemCode.Text = ""
        TX_PartNo.Text = ""
        tx_SalesPrice.Text = 0
        Tx_PurchasePrice.Text = 0
         TX_ItemCode.Text = ""
        CheckBox_service.Checked = False
        PictureBox_main.BackgroundImage = Nothing

       
        ' The tab control is moved to the Base tab at a fixed position, and focus ends on TX_Name
        ' so typing can start at once.
        TabControl1.SelectedTab = Tab_Base
        TabControl1.Top = 65
        TabControl1.Left = 8
        TabControl1.Visible = True
        TabControl1.Focus()
        TX_Name.Focus()

    End Sub

    Private Sub BT_SelectPhoto_Click_1(sender As Object, e As EventArgs) Handles BT_SelectPhoto.Click
        Dim R As System.Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog
        If R = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName IsNot Nothing Or OpenFileDialog1.FileName <> String.Empty Then
                Try
                    PictureBox_main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom

                    Dim oldImage As System.Drawing.Image = PictureBox_main.BackgroundImage
                    ' Reading the bytes into a MemoryStream leaves the file unlocked after
                    ' loading. The stream is kept open because an image from FromStream needs its
                    ' stream for its lifetime.
                    PictureBox_main.BackgroundImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                    ' The previous image is disposed only after the new one is assigned, so the
                    ' picture box never holds a disposed image. If loading throws, the old image
                    ' stays.
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                Catch ex As Exception
                    ' Read or decode failures, such as a file that is not an image, end here and
                    ' show the exception message.
                    MsgBox(ex.Message)
                End Try

            End If


        End If
    End Sub

    Private Sub BT_Remove_Photo_Click_1(sender As Object, e As EventArgs) Handles BT_Remove_Photo.Click
        Dim oldImage As System.Drawing.Image = PictureBox_main.BackgroundImage
        PictureBox_main.BackgroundImage = Nothing
        ' Detach first, then dispose, for the same reason as in BT_SelectPhoto.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub BT_Save_Click(sender As Object, e As EventArgs) Handles BT_Save.Click

        ' Checks run in order and stop at the first failure. Goods need a nonzero ID, a name and a
        ' model; services skip this branch and need only an ID and a name, checked in the last
        ' branch. TX_itemID.Text is compared to 0 as a number, so a non-numeric ID raises a
        ' conversion error here rather than a message.
        If ((Me.TX_itemID.Text = 0) Or (TX_Name.Text.Trim.Length = 0) Or (TX_Model.Text.Trim.Length = 0)) And CheckBox_service.Checked = False Then
            MessageBox.Show("Please enter name and model of item", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Tx_PurchasePrice.Text) Then
            MessageBox.Show("Please control Purchase price !")
            Tx_PurchasePrice.Focus()
            Exit Sub
        ElseIf Not IsNumeric(tx_SalesPrice.Text) Then
            MessageBox.Show("Please control Sales price !")
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf Me.tx_SalesPrice.Text = 0 And CheckBox_fixedprice.Checked Then
            MessageBox.Show("Fixed priced item should has a sales price" & vbCrLf & "Fixed priced items are editable by Admi users only", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf (Me.TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0) And CheckBox_service.Checked Then
            MessageBox.Show("Please enter Name of Service", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        End If

        ' Both sides of And are evaluated, so the lookup runs even for an empty barcode. Only a
        ' non-blank barcode that already exists is rejected, so several items may have no barcode.
        If Class_center.ItemBarcode_exists(TX_Barcode1.Text.Trim) And TX_Barcode1.Text.Trim.Length > 0 Then
            MessageBox.Show("Barcode:" & TX_Barcode1.Text & " has been entered before")
            TX_Barcode1.SelectAll()
            TX_Barcode1.Focus()
            Exit Sub
        End If

        ' Disabling the button before the call blocks a second click while saving. Bt_New_Click
        ' enables it again on success, while a False result leaves it disabled.
        BT_Save.Enabled = False
        BT_Save.Refresh()

        ' The fixed-price box is passed as 1 or 0 and the service box as a Boolean.
        ' Tx_PurchasePrice.Text is passed in two argument positions.
        If Class_center.SaveNewItems(TX_itemID.Text, TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, _
                        TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text, IIf(CheckBox_fixedprice.Checked, 1, 0), _
                        TextBox_comments.Text.Trim, CheckBox_service.Checked, Tx_PurchasePrice.Text, tx_SalesPrice.Text, Tx_PurchasePrice.Text) Then


            Dim IC As New ImageConverter

            ' The saved values are added to the autocomplete lists so they appear without a
            ' reload. Any failure here is swallowed so the success message still shows.
            Try
                Me.TX_Name.AutoCompleteCustomSource.Add(TX_Name.Text.Trim)
                Me.TX_Brand.AutoCompleteCustomSource.Add(TX_Brand.Text.Trim)
                Me.TX_Model.AutoCompleteCustomSource.Add(TX_Model.Text.Trim)
                Me.TX_Color.AutoCompleteCustomSource.Add(TX_Color.Text.Trim)
                Me.TX_Country.AutoCompleteCustomSource.Add(TX_Country.Text.Trim)
            Catch ex As Exception
            End Try

            MessageBox.Show("New item / service: " & TX_Name.Text & "  has been added", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            ' Reusing the New handler clears the form and fetches a fresh ID. preparQuicklist does
            ' nothing now because TX_Name's list is already filled.
            Bt_New_Click(sender, e)

        End If


    End Sub

    ''' <summary>
    ''' Saves changes to the item whose ID is in TX_itemID, with the same price checks as BT_Save
    ''' but no duplicate-barcode test.
    ''' </summary>
    Private Sub Bt_update_Click(sender As Object, e As EventArgs) Handles Bt_update.Click
        ' As in save, goods need a name and a model, and services need a name only.
        If Me.TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0 Or (TX_Model.Text.Trim.Length = 0 And CheckBox_service.Checked = False) Then
            MessageBox.Show(IIf(CheckBox_service.Checked, "Please enter Name of Service", "Please enter name and model of item"), "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            TX_Name.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Tx_PurchasePrice.Text) Then
            MessageBox.Show("Please control Purchase price !")
            Tx_PurchasePrice.Focus()
            Exit Sub
        ElseIf Not IsNumeric(tx_SalesPrice.Text) Then
            MessageBox.Show("Please control Sales price !")
            tx_SalesPrice.Focus()
            Exit Sub
        ElseIf Me.tx_SalesPrice.Text = 0 And CheckBox_fixedprice.Checked Then
            MessageBox.Show("Fixed priced item should has a sales price" & vbCrLf & "Fixed priced items are editable by Admi users only", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            tx_SalesPrice.Focus()
            Exit Sub

        End If
        ' As with save, the button stays disabled unless the update succeeds, and Bt_New_Click
        ' then hides it again.
        Bt_update.Enabled = False
        Bt_update.Refresh()


        ' The second argument is the literal 1; the remaining arguments follow the same order as
        ' in SaveNewItems.
        If Class_center.UpdateItemsbyID(Me.TX_itemID.Text, 1, Me.TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, _
        TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text, IIf(CheckBox_fixedprice.Checked, 1, 0), _
        TextBox_comments.Text.Trim, CheckBox_service.Checked, Tx_PurchasePrice.Text, tx_SalesPrice.Text, Tx_PurchasePrice.Text) Then


            Dim IC As New ImageConverter
            ' Class_center.Delete_AllSerialNoofItemID is called with the same ID only after the
            ' update returns True, so it is skipped when the update fails.
            Class_center.Delete_AllSerialNoofItemID(Me.TX_itemID.Text)
            MessageBox.Show("Saved", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            Bt_New_Click(sender, e)
        End If


    End Sub

    ''' <summary>
    ''' Refresh paints the form before Bt_New_Click starts the possibly long autocomplete load, so
    ''' the progress group appears on a visible form.
    ''' </summary>
    Private Sub Form_goods_new_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Refresh()
        Bt_New_Click(sender, e)
    End Sub
   
End Class
