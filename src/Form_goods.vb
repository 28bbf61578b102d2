' Declares the fields of a Windows Forms window for working with goods records. It holds a data
' grid, a typed dataset with table adapters and binding sources for items, images and assemblies,
' entry text boxes on tab pages, picture boxes with zoom buttons, and a file dialog. Every control
' field is declared WithEvents, so event handlers can attach with Handles clauses. Two plain
' fields keep state across events: a pan start point and a top offset for the floating picture
' box.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_goods
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The grid's image and button columns, declared further down, are typed here as individual
    ''' fields so that code can compare a clicked column against them.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The typed dataset holds the item, image and assembly tables that the three table adapters
    ''' below fill and the binding sources expose.
    ''' </summary>
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    ''' <summary>
    ''' Because this binding source sits between the items table and the controls, position and
    ''' edits go through it rather than through the table directly.
    ''' </summary>
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The table adapter moves rows between the items table of DataSet_items and the database, and
    ''' it is used separately from the image and assembly adapters.
    ''' </summary>
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    ''' <summary>
    ''' Is the dialog through which a user picks a file from disk, and it is paired with the select
    ''' and remove photo buttons.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Binds rows of the images table, kept apart from item rows so that a picture can be loaded
    ''' independently of the item's text fields.
    ''' </summary>
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As talvovio.DataSet_itemsTableAdapters.imagesTableAdapter
    ''' <summary>
    ''' Binds the assemblies table, and its adapter on the next line fills and saves that table
    ''' within the same typed dataset.
    ''' </summary>
    Friend WithEvents AssembliesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssembliesTableAdapter As talvovio.DataSet_itemsTableAdapters.assembliesTableAdapter
    Friend WithEvents BT_Save As System.Windows.Forms.Button
    Friend WithEvents Bt_printList As System.Windows.Forms.Button
    Friend WithEvents Bt_New As System.Windows.Forms.Button
    Friend WithEvents Bt_update As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage_Serials As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TX_imei As System.Windows.Forms.TextBox
    Friend WithEvents Tx_serialNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Tab_Base As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_item As System.Windows.Forms.GroupBox
    Friend WithEvents TX_Color As System.Windows.Forms.TextBox
    Friend WithEvents TX_Brand As System.Windows.Forms.TextBox
    Friend WithEvents TX_Country As System.Windows.Forms.TextBox
    Friend WithEvents TX_PartNo As System.Windows.Forms.TextBox
    Friend WithEvents TX_Barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents TX_ItemCode As System.Windows.Forms.TextBox
    Friend WithEvents TX_Model As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_service As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The zoom in and zoom out buttons for PictureBox_main are declared apart from the picture box
    ''' itself, which sits inside Panel1.
    ''' </summary>
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    ''' <summary>
    ''' The panel contains PictureBox_main, so the picture box can grow larger than the visible area
    ''' when zoomed.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents BT_SelectPhoto As System.Windows.Forms.Button
    Friend WithEvents BT_Remove_Photo As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_comments As System.Windows.Forms.TextBox
    Friend WithEvents Tx_TRA As System.Windows.Forms.TextBox
    Friend WithEvents TX_itemID As System.Windows.Forms.TextBox
    Friend WithEvents TX_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_fixedprice As System.Windows.Forms.CheckBox
    Friend WithEvents Button_random As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox_iteminInvoices As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Is a second picture box, distinct from PictureBox_main, whose vertical position relates to
    ''' picturebox_float_top.
    ''' </summary>
    Friend WithEvents PictureBox_float As System.Windows.Forms.PictureBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox_loaded As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    ''' <summary>
    ''' Is a second binding source for items, separate from ItemsBindingSource, so two controls can
    ''' hold independent current positions over the same data.
    ''' </summary>
    Friend WithEvents ItemsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox_loadedlist As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Column_Edit and Column_delete are image columns and Column_select is a button column, so
    ''' clicks on them arrive as grid cell events and are not edits.
    ''' </summary>
    Friend WithEvents Column_Edit As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewButtonColumn
    ''' <summary>
    ''' The text columns from here down to Userid_Column show item fields such as identifiers,
    ''' brand, model, codes and last prices.
    ''' </summary>
    Friend WithEvents IdData_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents country_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents barcode1_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents partno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serialID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imageID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastSalesPrice_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastPurchasePrice_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Userid_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewImageColumn

    ''' <summary>
    ''' Declared with Dim, so it is private to the form, and it starts as Point (0,0) until an event
    ''' assigns it.
    ''' </summary>
    Dim m_PanStartPoint As Point
    ''' <summary>
    ''' Is public, so any code holding the form can read or set it, and it defaults to 0 until
    ''' assigned.
    ''' </summary>
    Public picturebox_float_top As Integer
End Class
