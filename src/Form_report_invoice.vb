' Declares part of a WinForms invoice report form: the designer-generated color, warehousing and
' item-image controls, an image grid with a typed dataset, binding sources and table adapter, and
' fields holding invoice and payment values. The Shared page index and stream list belong to the
' class, while the other values are per form instance. A Win32 import lets the form change the
' Windows default printer.
Option Explicit On
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.IO
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_report_invoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox_header_color As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox_rows_color As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_header_forecolor As System.Windows.Forms.TextBox
    Friend WithEvents Button_savecolor As System.Windows.Forms.Button
    Friend WithEvents GroupBox_colors As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_warehousing As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSetimageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_image As talvovio.DataSet_image
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As talvovio.DataSet_imageTableAdapters.imagesTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongdescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TumbimageDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ShowDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ImageDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlbumidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OriginalImageDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents WidthDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeightDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VtypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tx_transport As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_item_Image As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Being Shared, this index and the stream list below are one pair for the whole class, so two
    ''' forms of this type running reports at the same moment would read and overwrite the same
    ''' paging state.
    ''' </summary>
    Public Shared m_currentPageIndex As Integer
    ''' <summary>
    ''' A Shared reference field starts as Nothing, so code that reads it before anything assigns a
    ''' list gets Nothing rather than an empty list.
    ''' </summary>
    Public Shared m_streams As IList(Of Stream)

    Public _invimage As Image

    ''' <summary>
    ''' Decimal fields start at 0, so any payment amount that is never set counts as zero.
    ''' </summary>
    Public _ATMAmount As Decimal
    Public _cashAmount As Decimal
    Public _ChequeAmount As Decimal
    Public _invoiceno As String

    ''' <summary>
    ''' This field and _cashAmount are separate storage, so setting one leaves the other unchanged;
    ''' the same holds for the ATM and cheque pairs.
    ''' </summary>
    Public cash_amount As Decimal

    Public atm_amount As Decimal
    Public cheque_amount As Decimal
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Public _CurrencyID As Integer

    Private __reportTitle As String

    Public _invtype As Integer
    ''' <summary>
    ''' Starts as False until some code sets it.
    ''' </summary>
    Public HasAnyImei As Boolean

    ''' <summary>
    ''' With Auto on Windows the wide-character SetDefaultPrinter export is called. It changes the
    ''' user's default printer for every application, not only this form, and returns False when the
    ''' change fails.
    ''' </summary>
    Public Declare Auto Function SetDefaultPrinter Lib "winspool.drv" (ByVal pszPrinter As String) As Boolean
End Class
