' Keeps the ten text boxes tx_sc_0 to tx_sc_9 on the invoice header form free of duplicate values,
' lets the user choose a folder for automatic data backups, and loads or removes a watermark
' image. The TextChanged handlers for tx_sc_3 through tx_sc_9 call TEST_REPEATED_ScODES. That
' function acts only once all ten boxes hold text, and it clears any box whose text matches
' another box. Choosing the backup folder takes two steps: Button15 fills TextBox_autobackup_path
' and enables Button_Save_autobackup, which then passes the path to Class_center and disables
' itself if the save succeeds. The watermark handlers swap PictureBox_watermark's background image
' and dispose the image they replace.
Option Explicit On
Imports iGreen_Package
Imports System.IO
Imports System.Math
Imports iGreen_Package.QRCodes
Partial Public Class Form_invoice_header
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tests each box against the other nine and clears the box under test when it finds a match,
    ''' showing a message that names the value. Boxes are tested in a fixed order, so when two boxes
    ''' are equal, the one tested first is cleared and the later one keeps its text. For example,
    ''' with tx_sc_2 = "A" and tx_sc_5 = "A", the tx_sc_2 block matches tx_sc_5 and empties tx_sc_2;
    ''' the tx_sc_5 block then finds no match because tx_sc_2 is now empty.
    ''' </summary>
    Public Function TEST_REPEATED_ScODES() As Boolean
        ' No comparison runs until all ten boxes are non-blank after trimming. VB's And evaluates
        ' all ten conditions rather than stopping early. After a box is cleared, later calls stop
        ' here until the user fills that box again.
        If (tx_sc_0.Text.Trim.Length > 0 And tx_sc_1.Text.Trim.Length > 0 And
        tx_sc_2.Text.Trim.Length > 0 And tx_sc_3.Text.Trim.Length > 0 And
        tx_sc_4.Text.Trim.Length > 0 And tx_sc_5.Text.Trim.Length > 0 And
        tx_sc_6.Text.Trim.Length > 0 And tx_sc_7.Text.Trim.Length > 0 And
        tx_sc_8.Text.Trim.Length > 0 And tx_sc_9.Text.Trim.Length > 0) Then
            Dim repeated As Boolean = False
            ' Only tx_sc_1 is trimmed in place. The other boxes are compared by their raw Text, so
            ' "A " and "A" count as different values.
            tx_sc_1.Text = tx_sc_1.Text.Trim
            If tx_sc_1.Text.Trim.Length > 0 Then
                ' The ElseIf chain stops at the first match. It does not matter which box matched,
                ' because only the box under test is cleared.
                If tx_sc_1.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_1.Text & " has been used before!, Please select another character")
                    tx_sc_1.Text = ""
                End If
            End If
            ' The flag must be reset between blocks. Without the reset, a True left over from one
            ' box would clear the next box even if that box matched nothing.
            repeated = False
            '----------------------------------------------------------tx_sc_1---------
            If tx_sc_1.Text.Trim.Length > 0 Then
                If tx_sc_1.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_1.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_1.Text & " has been used before!, Please select another character")
                    tx_sc_1.Text = ""
                End If
            End If
            repeated = False
            '-------------------------------------------------------------------------
            If tx_sc_2.Text.Trim.Length > 0 Then
                If tx_sc_2.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_2.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_2.Text & " has been used before!, Please select another character")
                    tx_sc_2.Text = ""
                End If
            End If
            repeated = False
            '------------------------------------------------------------------------------
            If tx_sc_3.Text.Trim.Length > 0 Then
                If tx_sc_3.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_3.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_3.Text & " has been used before!, Please select another character")
                    ' Emptying tx_sc_3 raises its TextChanged, so this function runs again from
                    ' inside itself. That nested call stops at the all-filled guard because
                    ' tx_sc_3 is now blank, and control then comes back here to continue with
                    ' tx_sc_4.
                    tx_sc_3.Text = ""
                End If
            End If
            repeated = False
            '------------------------------------------------------------------------------

            If tx_sc_4.Text.Trim.Length > 0 Then
                ' This chain checks tx_sc_3 before tx_sc_2, unlike the earlier blocks, but it
                ' still covers all nine other boxes. Only the order of the tests differs, not the
                ' result.
                If tx_sc_4.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_4.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_4.Text & " has been used before!, Please select another character")
                    tx_sc_4.Text = ""
                End If
            End If
            repeated = False
            '-------------------------------------------------------------------
            If tx_sc_5.Text.Trim.Length > 0 Then
                If tx_sc_5.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_5.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_5.Text & " has been used before!, Please select another character")
                    tx_sc_5.Text = ""
                End If
            End If
            repeated = False
            '-------------------------------------------------------------------
            If tx_sc_6.Text.Trim.Length > 0 Then
                If tx_sc_6.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_6.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_6.Text & " has been used before!, Please select another character")
                    tx_sc_6.Text = ""
                End If
            End If
            repeated = False
            '-------------------------------------------------------------------
            If tx_sc_7.Text.Trim.Length > 0 Then
                If tx_sc_7.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_7.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_7.Text & " has been used before!, Please select another character")
                    tx_sc_7.Text = ""
                End If
            End If
            repeated = False
            '----------------------------------------------------------
            If tx_sc_8.Text.Trim.Length > 0 Then
                If tx_sc_8.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_2.Text Then
                    repeated = True
                ElseIf tx_sc_8.Text = tx_sc_9.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_8.Text & " has been used before!, Please select another character")
                    tx_sc_8.Text = ""
                End If
            End If
            repeated = False
            '------------------------------------------------------------------------------------------------------
            If tx_sc_9.Text.Trim.Length > 0 Then
                ' tx_sc_9 is tested last, so it is cleared only when it matches a box that every
                ' earlier block left in place.
                If tx_sc_9.Text = tx_sc_0.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_1.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_3.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_4.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_5.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_6.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_7.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_8.Text Then
                    repeated = True
                ElseIf tx_sc_9.Text = tx_sc_2.Text Then
                    repeated = True
                End If
                If repeated Then
                    MsgBox("Character: " & tx_sc_9.Text & " has been used before!, Please select another character")
                    tx_sc_9.Text = ""
                End If
            End If
        End If
        ' The function returns False on every path, so callers cannot learn from it whether any
        ' box was cleared.
        Return False
    End Function

    ''' <summary>
    ''' Every edit to tx_sc_3 re-runs the whole ten-box check. The handlers for tx_sc_4 through
    ''' tx_sc_9 below are wired the same way.
    ''' </summary>
    Private Sub tx_sc_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_3.TextChanged
        TEST_REPEATED_ScODES()
    End Sub


    Private Sub tx_sc_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_4.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_5.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_6.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_7.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Pre-fills the dialog with a file name; only the folder part of the user's choice is used
        ' afterwards.
        SaveFileDialog2.FileName = "iGreen_Backup.igreen"
        ' The dialog result is not checked. The Directory.Exists test below decides whether the
        ' path box and save button change.
        SaveFileDialog2.ShowDialog()
        If Directory.Exists(Path.GetDirectoryName(SaveFileDialog2.FileName)) Then
            ' Stores the folder, not the full file path, and enables saving only once a folder has
            ' been picked.
            TextBox_autobackup_path.Text = Path.GetDirectoryName(SaveFileDialog2.FileName)
            Button_Save_autobackup.Enabled = True
        End If
    End Sub

    Private Sub Button_Save_autobackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_autobackup.Click
        ' Re-checks the folder from the dialog's last pick, but the value actually saved is the
        ' trimmed text box content. The two agree unless someone changes the text box between the
        ' pick and the save.
        If Directory.Exists(Path.GetDirectoryName(SaveFileDialog2.FileName)) Then
            ' Class_center.Save_AutoBCUPPath_To_ActiveProfile returns a Boolean, which selects
            ' either the confirmation message or the error message.
            If Class_center.Save_AutoBCUPPath_To_ActiveProfile(TextBox_autobackup_path.Text.Trim) Then
                ' Disabled after a successful save, so saving again needs another folder pick
                ' through Button15.
                Button_Save_autobackup.Enabled = False
                MessageBox.Show("Automatic folder for data backup has been set to:" & TextBox_autobackup_path.Text.Trim, "Automatic path for backups pf data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("An error to save Automatic folder for data backup !!", "ERROR !!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub


    Private Sub tx_sc_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_8.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub tx_sc_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tx_sc_9.TextChanged
        TEST_REPEATED_ScODES()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then        ' Test result.
            ' Because the two tests are joined with Or, the image is loaded when either test
            ' holds.
            If OpenFileDialog1.FileName IsNot Nothing Or OpenFileDialog1.FileName <> String.Empty Then
                Try
                    PictureBox_watermark.BackgroundImageLayout = ImageLayout.Zoom
                    ' The current image is kept aside so it is disposed only after the new one has
                    ' loaded. If Image.FromFile throws, the Catch runs before the dispose line,
                    ' and the old watermark stays displayed and undisposed.
                    Dim oldImage As Image = PictureBox_watermark.BackgroundImage
                    ' Image.FromFile keeps the source file open for as long as the image object
                    ' lives. Disposing the replaced image releases its file.
                    PictureBox_watermark.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    ' The hint label is hidden once an image is showing.
                    Label34.Visible = False
                Catch ex As System.Exception
                    ' Any failure to load, such as a file that is not a readable image, is shown
                    ' in a message box rather than escaping the handler.
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The image is detached from the PictureBox before it is disposed, so the control never
        ' holds a disposed image.
        Dim oldImage As Image = PictureBox_watermark.BackgroundImage
        PictureBox_watermark.BackgroundImage = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' The handler body is empty; the Handles clause only wires the event, and nothing happens when
    ''' it fires.
    ''' </summary>
    Private Sub Form_invoice_header_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles Me.GiveFeedback

    End Sub



    ''' <summary>
    ''' Empty like the one above; mouse capture changes on the form trigger no action.
    ''' </summary>
    Private Sub Form_invoice_header_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseCaptureChanged

    End Sub
End Class
