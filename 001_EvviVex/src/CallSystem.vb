' Declares the designer-generated fields of a Windows Forms form: menu items, a label, a picture
' box, two buttons, a group box, a forms timer, a typed table adapter with a binding source, and a
' set of text-box grid columns. It then declares the private state fields the form keeps. All
' controls are declared WithEvents, so any handler with a Handles clause attaches to whichever
' instance is currently assigned to that field.
Imports ADODB
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets code in the same assembly reach these controls. Assigning a new instance to a
    ''' WithEvents field moves Handles-bound handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents CloseCallToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBusy As PictureBox
    ''' <summary>
    ''' Typed adapter generated for the monCust table. The binding source below is the usual link
    ''' between such typed data and bound controls.
    ''' </summary>
    Friend WithEvents MonCustTableAdapter As DataTableAdapters.monCustTableAdapter
    Friend WithEvents MonCust_BindingSource As BindingSource
    Friend WithEvents FilterContextMenuStrip As ContextMenuStrip
    Friend WithEvents CallTypesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OtherFiltersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FilterSCIDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FilterSCIDSevToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FilterSevToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ResetFilterToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GroupGAPulse As GroupBox
    Friend WithEvents ButtonGA As Button
    Friend WithEvents ButtonApprovePulse As Button
    Friend WithEvents PrintEvalInformationToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can touch
    ''' controls directly. It cannot fire while that thread is busy.
    ''' </summary>
    Friend WithEvents idleTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Declaration order here does not set the grid's display order. The column collection and
    ''' DisplayIndex decide that.
    ''' </summary>
    Friend WithEvents PROBNUMDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PRODUCTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents category As DataGridViewTextBoxColumn
    Friend WithEvents prodCat As DataGridViewTextBoxColumn
    Friend WithEvents DevQTr2 As DataGridViewTextBoxColumn
    Friend WithEvents PRBSEVDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents docs As DataGridViewTextBoxColumn
    Friend WithEvents newcall As DataGridViewTextBoxColumn
    Friend WithEvents idleTime As DataGridViewTextBoxColumn
    Friend WithEvents fupind As DataGridViewTextBoxColumn
    Friend WithEvents SCIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents devQTR As DataGridViewTextBoxColumn
    Friend WithEvents ABSTRACTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CUSNMEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CUSCONDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents caltyp As DataGridViewTextBoxColumn
    Friend WithEvents QUEUEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastUpdate As DataGridViewTextBoxColumn
    Friend WithEvents LstUpdt As DataGridViewTextBoxColumn
    Friend WithEvents CHDOPN As DataGridViewTextBoxColumn
    Friend WithEvents CALSTS As DataGridViewTextBoxColumn
    Friend WithEvents coder As DataGridViewTextBoxColumn
    Friend WithEvents tester As DataGridViewTextBoxColumn
    Friend WithEvents Updated As DataGridViewTextBoxColumn
    Friend WithEvents TargetDate As DataGridViewTextBoxColumn
    Friend WithEvents DueDate As DataGridViewTextBoxColumn
    Friend WithEvents ptflist As DataGridViewTextBoxColumn
    Friend WithEvents MsgBoardText As DataGridViewTextBoxColumn
    Friend WithEvents DocText As DataGridViewTextBoxColumn
    Friend WithEvents openedBy As DataGridViewTextBoxColumn
    Friend WithEvents CUSNUM As DataGridViewTextBoxColumn
    Friend WithEvents devyear As DataGridViewTextBoxColumn
    Friend WithEvents finalTester As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Typed row of the QUEUES table, giving strongly typed access to its columns.
    ''' </summary>
    Private Qdr As Data.QUEUESRow
    Private queue As String
    Private queuechng As Boolean
    Private sprnme As String
    Private prbnbr As Integer

    Private firstrun As Boolean
    Private qindex As Integer
    Private closing As Boolean
    Private qn As String
    Private completed As Boolean
    Private sRlsDoc As String
    Private scrollvpos As Integer
    Private scrollhpos As Integer
    Private problist As String
    ''' <summary>
    ''' Separate from prbnbr above: the leading underscore makes it a distinct identifier even
    ''' though Visual Basic names ignore case.
    ''' </summary>
    Private _prbnbr As Integer

End Class
