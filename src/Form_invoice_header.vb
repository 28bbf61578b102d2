' Declares the fields of a designer-generated Windows Forms form: its text boxes, labels, buttons,
' combo boxes, a check box, tab pages, group boxes, dialogs, a picture box, a progress bar and a
' background worker. Each control field is Friend WithEvents, so other members of this partial
' class can handle its events with Handles clauses. The last three fields are plain private values
' not bound to any control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_invoice_header
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves its Handles-bound
    ''' handlers to that object.
    ''' </summary>
    Friend WithEvents tx_sc_8 As System.Windows.Forms.TextBox
    Friend WithEvents tx_sc_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_focus_barcode_sales As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_printer_default_paper_size As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage_file As System.Windows.Forms.TabPage
    Friend WithEvents Button_Save_autobackup As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox_autobackup_path As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_printer_7cm As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_printer_A4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_printer_A5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_sales_VAT_Amount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_wait As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' A BackgroundWorker runs its DoWork handler on a thread-pool thread, so that handler must not
    ''' touch these controls directly; ProgressChanged and RunWorkerCompleted are the events meant
    ''' for UI updates.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabPage_watermark As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents PictureBox_watermark As System.Windows.Forms.PictureBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Tx_ar_warehous_inFooter As System.Windows.Forms.RichTextBox
    Friend WithEvents Tx_warehous_inFooter As System.Windows.Forms.RichTextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Dim in a class body declares a private field, so these start as 0, 0 and False until
    ''' assigned.
    ''' </summary>
    Dim startx As Integer
    Dim starty As Integer
    Dim dragging As Boolean
End Class
