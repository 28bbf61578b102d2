' Manages the images attached to a voucher. A grid filled through ImagesTableAdapter lists the
' stored images for the voucher ID in TextBox_invoiceID and the type in TextBox_vtype, and
' selecting a row shows that row's thumbnail and full image. A new image is picked from disk,
' shown as PictureBox_main's BackgroundImage and reduced to a thumbnail by thumber. It is then
' written through Save_image_To_images, after which the grid is refilled. Load points the
' adapter's connection at ActiveDBConnection and opens it, and FormClosed closes it. Deleting,
' exporting and listing all documents need Talvovio_userid to be 0 or checkAdminofUser to return
' True.
Imports System.ComponentModel
Public Class Form_images
    ''' <summary>
    ''' Default size of PictureBox_main that zooming out returns to. Zoom out either halves the
    ''' width or snaps to these values, so it never leaves the box narrower than zoom_normal_width.
    ''' </summary>
    Public zoom_normal_height As Integer = 260
    Public zoom_normal_width As Integer = 530

    Private Sub Form_images_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the foreground Image is cleared here, because every picture this form displays is
        ' assigned to BackgroundImage.
        PictureBox_main.Image = Nothing

        PictureBox_main.Refresh()

        ' A connection's ConnectionString can only be changed while it is closed, so it is closed,
        ' retargeted and reopened. It then stays open until FormClosed closes it.
        ImagesTableAdapter.Connection.Close()
        ImagesTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        ImagesTableAdapter.Connection.Open()
        ' AndAlso keeps the text-to-number comparison from running on non-numeric text, where the
        ' conversion would throw. The add, refresh, text-change and activate handlers use the same
        ' guard.
        If IsNumeric(TextBox_invoiceID.Text) AndAlso TextBox_invoiceID.Text > 0 Then
            Button_add.Text = "+ Add new image to Voucher ID:" + TextBox_invoiceID.Text.ToString
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
            DataGridView1.Refresh()
        End If

        ' Only user 0 or an administrator may type another voucher ID; other users stay on the
        ' voucher already in the box.
        If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) = True Then
            TextBox_invoiceID.Enabled = True
        Else
            TextBox_invoiceID.Enabled = False
        End If
    End Sub


    Private Sub Form_images_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ImagesTableAdapter.Connection.Close()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button_add.Click
        If IsNumeric(TextBox_invoiceID.Text) AndAlso TextBox_invoiceID.Text > 0 Then
            ' The ID shown here is only a preview. Button_save calls LastIDForImage again and
            ' saves with that fresh value.
            TextBox_id.Text = LastIDForImage()
            PictureBox_main.Image = Nothing
            Button_browse.Visible = True
            ' Opens the file dialog at once, so a single click both prepares a new entry and picks
            ' its file.
            Button_browse_Click(sender, e)
        Else
            MessageBox.Show("Voucher ID should be a number more than 0 !")
        End If
    End Sub


    ''' <summary>
    ''' Reloads the grid for the current voucher and type on demand, with the same numeric guard as
    ''' Load.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If IsNumeric(TextBox_invoiceID.Text) AndAlso TextBox_invoiceID.Text > 0 Then
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
            DataGridView1.Refresh()
        Else
            MessageBox.Show("Voucher ID should be a number more than 0 !")
        End If

    End Sub


    Private Sub Button_save_Click(sender As Object, e As EventArgs) Handles Button_save.Click
        ' The title is checked before the image. The image test reads BackgroundImage because that
        ' is where Button_browse puts the picked file.
        If TextBox_title.Text.Trim.Length = 0 Then
            MsgBox("Please enter title of image!")
            TextBox_title.Focus()
        ElseIf IsNothing(PictureBox_main.BackgroundImage) Then
            MsgBox("Please select an Image")
            Button_browse.Focus()
        Else
            ' CountofRows is the number of grid rows currently listed for this voucher, passed
            ' with the new ID. The thumbnail passed is the one thumber last built from the main
            ' picture.
            Dim NewInt As Integer = LastIDForImage()
            Dim CountofRows As Integer = DataGridView1.Rows.Count
            Dim title_new As String = TextBox_title.Text.Trim
            Dim description_new As String = TextBox_description.Text.Trim

            Dim success As Boolean = Save_image_To_images(NewInt, CountofRows, PictureBox_main.BackgroundImage, TextBox_invoiceID.Text, title_new, description_new, PictureBox_thumb.BackgroundImage, CInt(TextBox_vtype.Text))

            ' After a successful save the grid is refilled and Button_save stays hidden until
            ' Button_browse loads another file. On failure, everything is left as it was.
            If success = True Then
                ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
                DataGridView1.Refresh()
                Button_save.Visible = False

                MsgBox("Image has been Added to voucher ID:" + TextBox_invoiceID.Text.ToString)
            End If

        End If

    End Sub

    Private Sub Button_browse_Click(sender As Object, e As EventArgs) Handles Button_browse.Click
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName IsNot Nothing Or OpenFileDialog1.FileName <> String.Empty Then
                Try
                    ' The old picture is detached before it is disposed, so the PictureBox never
                    ' paints a disposed image. Disposing also releases the file that
                    ' Image.FromFile keeps open.
                    Dim previousImage As Image = PictureBox_main.BackgroundImage
                    PictureBox_main.BackgroundImage = Nothing
                    If previousImage IsNot Nothing Then previousImage.Dispose()
                    PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom

                    ' Image.FromFile throws for unreadable or non-image files. The Catch then
                    ' blanks the picture and hides Button_save, so nothing half-loaded can be
                    ' saved.
                    Dim myImage As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox_main.BackgroundImage = myImage
                    Button_save.Visible = True
                    ' The title defaults to the voucher ID text and can be edited before saving.
                    ' thumber then builds the thumbnail that the save will store.
                    TextBox_title.Text = TextBox_invoiceID.Text.ToString
                    thumber()
                Catch ex As Exception
                    PictureBox_main.BackgroundImage = Nothing
                    Button_save.Visible = False
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        TextBox_description.Text = ""
        TextBox_id.Text = 0
        TextBox_title.Text = ""

        ' The row's keys are read on every click, before checking which column was hit. A DBNull
        ' title or description becomes an empty string.
        Dim sortno_id As Integer = DataGridView1.Rows(e.RowIndex).Cells(Sortno_Column.Index).Value
        Dim id As Integer = DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Index).Value
        Dim invoiceID As Integer = DataGridView1.Rows(e.RowIndex).Cells(VoucherID_Column.Index).Value
        Dim title_ As String = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Title_column.Index).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Title_column.Index).Value)
        Dim description_ As String = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Description_Column.Index).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Description_Column.Index).Value)

        ' A click in the select column loads the full stored image. If none comes back, only the
        ' picture is blanked and the text fields stay cleared.
        If e.ColumnIndex = Column_select.Index Then
            Dim imagen As Image = id_voucher_to_image(id, invoiceID, sortno_id)
            If IsNothing(imagen) Then
                PictureBox_main.BackgroundImage = Nothing
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            Else
                PictureBox_main.BackgroundImage = imagen
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom

                TextBox_description.Text = description_
                TextBox_id.Text = id
                TextBox_title.Text = title_
                thumber()
            End If
        End If


        ' Delete asks for confirmation with No as the default button, and only user 0 or an
        ' administrator is asked at all.
        If e.ColumnIndex = Column_delete.Index Then
            Dim k As DialogResult
            If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) = True Then
                k = MessageBox.Show("Are you sure to delete this image?!", "", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                If k = Windows.Forms.DialogResult.Yes Then
                    Delete_id_voucher_image(id, invoiceID, sortno_id)
                    ' Text "0" is the all-documents mode set by Button_allDocuments, so the grid
                    ' is refilled with every image instead of one voucher's.
                    If TextBox_invoiceID.Text = "0" Then
                        ImagesTableAdapter.Fill(DataSet_image.images)
                    Else
                        ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
                    End If
                    DataGridView1.Refresh()
                    Button_save.Visible = False
                End If
            Else
                MsgBox("Only Administrators can Delete documents !!")
            End If

        End If

    End Sub

    Private Sub TextBox_invoiceID_TextChanged(sender As Object, e As EventArgs) Handles TextBox_invoiceID.TextChanged
        ' Refills on each keystroke that leaves a positive number. Text that is 0, empty or
        ' non-numeric leaves the grid unchanged.
        If IsNumeric(TextBox_invoiceID.Text) AndAlso TextBox_invoiceID.Text > 0 Then
            Button_add.Text = "+ Add new image to Voucher ID:" + TextBox_invoiceID.Text.ToString
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
            DataGridView1.Refresh()
        End If
    End Sub

    Private Sub Button_ZoomOut_main_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button_ZoomIn_main_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button_ZoomIn_main_Click_1(sender As Object, e As EventArgs) Handles Button_ZoomIn_main.Click
        ' Each click grows the box by ten percent, and Int drops the fraction: 530x260 becomes
        ' 583x286.
        PictureBox_main.Width = Int(PictureBox_main.Width * (11 / 10))
        PictureBox_main.Height = Int(PictureBox_main.Height * (11 / 10))

        ' The AutoScrollPosition getter returns negative offsets while the setter takes positive
        ' ones, so subtracting the getter's value adds the current offset. The view then moves a
        ' further twentieth of the new size: 29 and 14 px for 583x286.
        Dim posX As Integer = Int(PictureBox_main.Width / 20)
        Dim posY As Integer = Int(PictureBox_main.Height / 20)
        Me.Panel1.AutoScrollPosition = New System.Drawing.Point((posX - Me.Panel1.AutoScrollPosition.X), (posY - Me.Panel1.AutoScrollPosition.Y))
    End Sub

    Private Sub Button_ZoomOut_main_Click_1(sender As Object, e As EventArgs) Handles Button_ZoomOut_main.Click
        ' Zoom out first puts the box back at the top-left of its container.
        PictureBox_main.Top = 0
        PictureBox_main.Left = 0

        ' With an image wider than normal, the size halves unless that would fall below
        ' zoom_normal_width, in which case it snaps to normal. For example, 1100x540 becomes
        ' 550x270, but 583x286 becomes 530x260. With no image, or a width already at or under
        ' normal, it resets to normal.
        If Not IsNothing(PictureBox_main.BackgroundImage) And PictureBox_main.Width > zoom_normal_width Then
            If Int(PictureBox_main.Width / 2) < zoom_normal_width Then
                PictureBox_main.Width = zoom_normal_width
                PictureBox_main.Height = zoom_normal_height
            Else
                PictureBox_main.Width = Int(PictureBox_main.Width / 2)
                PictureBox_main.Height = Int(PictureBox_main.Height / 2)
            End If
        Else
            PictureBox_main.Width = zoom_normal_width
            PictureBox_main.Height = zoom_normal_height

        End If
    End Sub

    Private Sub Panel1_MouseWheel(sender As Object, e As MouseEventArgs) Handles Panel1.MouseWheel
        ' Any wheel turn that is not upward, a zero delta included, zooms out.
        If e.Delta > 0 Then
            Button_ZoomIn_main_Click_1(sender, e)
        Else
            Button_ZoomOut_main_Click_1(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Point inside PictureBox_main where the mouse button went down. MouseMove measures drags from
    ''' it.
    ''' </summary>
    Private m_PanStartPoint As New Point

    Private Sub PictureBox_main_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_main.MouseDown

        m_PanStartPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub PictureBox_main_MouseHover(sender As Object, e As EventArgs) Handles PictureBox_main.MouseHover, Panel1.MouseHover
        PictureBox_main.Focus()
    End Sub

    Private Sub PictureBox_main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_main.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Example: pressing at x = 100 and moving to x = 90 gives DeltaX = 10. Adding that to
            ' the current offset scrolls the panel 10 px right, so the image follows the pointer
            ' left.
            Dim DeltaX As Integer = m_PanStartPoint.X - e.X
            Dim DeltaY As Integer = m_PanStartPoint.Y - e.Y
            Me.Panel1.AutoScrollPosition = New System.Drawing.Point((DeltaX - Me.Panel1.AutoScrollPosition.X), (DeltaY - Me.Panel1.AutoScrollPosition.Y))
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' RotateFlip turns the displayed bitmap in place, so Refresh is needed to repaint it and
        ' thumber must run again to rebuild the thumbnail. With no image loaded, BackgroundImage
        ' is Nothing and there is nothing to rotate.
        If IsNothing(PictureBox_main.BackgroundImage) Then Exit Sub
        PictureBox_main.BackgroundImage.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox_main.Refresh()
        thumber()
        Button_Update.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a 100 px wide thumbnail of the main image. x is the width in hundreds of pixels and h
    ''' is the height scaled by it. For example, 1600x1200 gives x = 16 and h = 75. CInt rounds, so
    ''' the aspect ratio is approximate: 250x200 gives x = 2, h = 100. Images 50 px wide or less
    ''' make x zero, so their height is scaled from the width directly.
    ''' </summary>
    Sub thumber()
        Dim h As Integer
        Dim x As Integer

        ' BackgroundImage must already be set. Every caller in this form calls thumber only after
        ' loading, selecting or rotating an image.
        x = CInt(PictureBox_main.BackgroundImage.Width / 100)

        If x = 0 Then
            h = CInt(PictureBox_main.BackgroundImage.Height * 100 / PictureBox_main.BackgroundImage.Width)
        Else
            h = CInt(PictureBox_main.BackgroundImage.Height / x)
        End If

        Dim pbtr As System.Drawing.Image.GetThumbnailImageAbort
        Dim prt As System.IntPtr

        Dim p1 As System.Drawing.Image
        p1 = PictureBox_main.BackgroundImage
        ' pbtr and prt are left at their defaults, so no abort callback is given. The thumbnail is
        ' always 100 px wide and h high.
        PictureBox_thumb.BackgroundImage = p1.GetThumbnailImage(100, h, pbtr, prt)
    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
    End Sub

    Private Sub DataGridView1_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
    End Sub

    Sub thumbview_rows()
        ' Everything is cleared first, so when reading the row fails the form is left blank
        ' instead of showing the previous row.
        PictureBox_main.BackgroundImage = Nothing
        PictureBox_main.Image = Nothing
        PictureBox_main.Refresh()
        TextBox_description.Text = ""
        TextBox_id.Text = 0
        TextBox_title.Text = ""

        Try
            ' CurrentRow is Nothing when the grid has no current row. The resulting exception ends
            ' up in the empty Catch.
            Dim RowIndex As Integer = DataGridView1.CurrentRow.Index
            If RowIndex > -1 Then
                Dim sortno_id As Integer = CInt(DataGridView1.Rows(RowIndex).Cells(Sortno_Column.Index).Value)
                Dim id As Integer = CInt(DataGridView1.Rows(RowIndex).Cells(Id_Column.Index).Value)
                Dim invoiceID As Integer = CInt(DataGridView1.Rows(RowIndex).Cells(VoucherID_Column.Index).Value)
                TextBox_description.Text = ""
                TextBox_id.Text = 0
                TextBox_title.Text = ""
                Dim title_ As String = IIf(IsDBNull(DataGridView1.Rows(RowIndex).Cells(Title_column.Index).Value), "", DataGridView1.Rows(RowIndex).Cells(Title_column.Index).Value)
                Dim description_ As String = IIf(IsDBNull(DataGridView1.Rows(RowIndex).Cells(Description_Column.Index).Value), "", DataGridView1.Rows(RowIndex).Cells(Description_Column.Index).Value)

                Dim thumbNail As Image = id_voucher_to_Thumbimage(id, invoiceID, sortno_id)
                Dim imagen As Image = id_voucher_to_image(id, invoiceID, sortno_id)
                ' A missing thumbnail sets TextBox_id to -1 and leaves the main picture empty. The
                ' full image is shown only when a thumbnail exists.
                If IsNothing(thumbNail) Then
                    PictureBox_thumb.BackgroundImage = Nothing
                    TextBox_id.Text = -1
                    Button_Update.Visible = False
                Else
                    PictureBox_thumb.BackgroundImage = thumbNail
                    TextBox_description.Text = description_
                    TextBox_id.Text = id
                    TextBox_title.Text = title_
                    PictureBox_main.BackgroundImage = imagen
                    PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom

                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Every selection change reloads the preview, so moving between rows with keys or mouse
        ' updates both pictures and the text fields.
        thumbview_rows()
    End Sub

    Private Sub TextBox_title_TextChanged(sender As Object, e As EventArgs) Handles TextBox_title.TextChanged
        ' Both branches hide Button_Update, so any edit to the title hides it.
        If TextBox_title.Text.Trim.Length > 0 Then
            Button_Update.Visible = False
        Else
            Button_Update.Visible = False
        End If


    End Sub

    Private Sub TextBox_description_TextChanged(sender As Object, e As EventArgs) Handles TextBox_description.TextChanged
        Button_Update.Visible = False
    End Sub

    Private Sub Button_Update_Click(sender As Object, e As EventArgs) Handles Button_Update.Click

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Dim lbl As New Label
        lbl.Name = "label01"
        lbl.Text = "Salam, khoobi"
        Panel1.Controls.Add(lbl)
        lbl.BringToFront()
        Panel1.Refresh()
    End Sub

    Private m_PanStartPoint1 As New Point

    Private Sub test(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label1.DragDrop

        m_PanStartPoint1 = New Point(e.X, e.Y)
        Label1.Top = m_PanStartPoint1.X
        Label1.Left = m_PanStartPoint1.Y

    End Sub

    Private Sub Label1_DragEnter(sender As Object, e As DragEventArgs) Handles Label1.DragEnter
    End Sub

    Private Sub Form_images_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs each time the form gains focus. Returning to it re-enables Button_add, sets the
        ' caption to the voucher and refills the grid.
        PictureBox_main.Image = Nothing

        PictureBox_main.Refresh()

        If IsNumeric(TextBox_invoiceID.Text) AndAlso TextBox_invoiceID.Text > 0 Then
            Button_add.Enabled = True
            Me.Text = "List of Images & Documents of Voucher ID:" + TextBox_invoiceID.Text.ToString
            Button_add.Text = "+ Add new image to Voucher ID:" + TextBox_invoiceID.Text.ToString
            ImagesTableAdapter.FillByVoucherID(DataSet_image.images, CInt(TextBox_invoiceID.Text), CInt(TextBox_vtype.Text))
            DataGridView1.Refresh()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button_SaveToDisk.Click
        ' Export is limited to user 0 or administrators, and it needs a displayed image.
        If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) = True Then
            Dim action As Integer = 0
            If IsNothing(PictureBox_main.BackgroundImage) Then
                MsgBox("No image selected to export !")
            Else
                Me.SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
                ' DefaultExt appends .jpg when the user types a name without an extension.
                SaveFileDialog1.DefaultExt = "jpg"
                If Me.SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim k As DialogResult

                ' Yes is the default button here, unlike the delete prompt.
                k = MessageBox.Show("Are you sure to save this image as :" + SaveFileDialog1.FileName, "", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                If k = Windows.Forms.DialogResult.Yes Then
                    ' Saves the displayed BackgroundImage as it is now, including any rotation
                    ' applied by Button1.
                    PictureBox_main.BackgroundImage.Save(SaveFileDialog1.FileName)
                    MessageBox.Show("This image has been saved as filename:" + SaveFileDialog1.FileName)
                End If
            End If
        Else
            MsgBox("Only Administrators allowed to export documents !!")
        End If

    End Sub

    Private Sub Button_allDocuments_Click(sender As Object, e As EventArgs) Handles Button_allDocuments.Click
        If Talvovio_userid = 0 Or checkAdminofUser(Talvovio_userid) = True Then
            ' Setting 0 fires TextChanged, which skips refilling for 0. The Fill below then lists
            ' every voucher's images, and the delete handler treats this "0" as all-documents
            ' mode.
            TextBox_invoiceID.Text = 0
            ImagesTableAdapter.Fill(DataSet_image.images)
            DataGridView1.Refresh()
        Else
            MsgBox("Only Administrators allowed to see list of all documents !!")
        End If

    End Sub

    Private Sub Button_sendByEmail_Click(sender As Object, e As EventArgs) Handles Button_sendByEmail.Click
        MsgBox("Send images by email be will activated in next versions")
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub
End Class
