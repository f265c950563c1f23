' Declares the fields behind a Windows Forms window: the text boxes, check boxes, grids, panels,
' buttons and printing components on the form, plus the OleDb objects, Boolean flags and culture
' objects that the class's methods share. Every control field is declared WithEvents, so a handler
' elsewhere in the class can attach to its events with a Handles clause, and each is left Nothing
' until the form's initialization creates it. The database objects are one shared set for the
' whole form instance, so one operation's command, reader or transaction is still there when the
' next operation starts. The two CultureInfo fields provide English-US and Thai formatting and
' parsing for the same values.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend rather than Private lets any code in the same assembly read or change these controls
    ''' directly, so their names and types form part of the form's visible surface; renaming one
    ''' also breaks any Handles clause that refers to it.
    ''' </summary>
    Friend WithEvents Trun_id As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tuser As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Taddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tcus As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ttel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tmodel As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tbrand_name As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tpro_name As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tsn As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Tcolor As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tarai As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Tother As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Tmoney_rate As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tlost As System.Windows.Forms.TextBox
    Friend WithEvents Tmanage_name As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These check boxes are independent Boolean inputs, unlike radio buttons, so any combination,
    ''' including none or all of them, can be checked at once, and each has to be read separately.
    ''' </summary>
    Friend WithEvents Ckb As System.Windows.Forms.CheckBox
    Friend WithEvents Cadap As System.Windows.Forms.CheckBox
    Friend WithEvents Csp As System.Windows.Forms.CheckBox
    Friend WithEvents Cusb As System.Windows.Forms.CheckBox
    Friend WithEvents Cac As System.Windows.Forms.CheckBox
    Friend WithEvents Ccd As System.Windows.Forms.CheckBox
    Friend WithEvents Cbox As System.Windows.Forms.CheckBox
    Friend WithEvents Cmouse As System.Windows.Forms.CheckBox
    Friend WithEvents Cbag As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox only groups its child controls visually; disabling or hiding it also disables or
    ''' hides every control placed inside it.
    ''' </summary>
    Friend WithEvents Gclaim As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Tassure As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Tcost As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Tmoney As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Tcost_cus As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TCbrand2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TCbrand1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaskedTextBox restricts typing to its Mask pattern; with the default TextMaskFormat its Text
    ''' includes the mask's literal characters but not prompt characters, so a partly filled box
    ''' returns a shorter string that may fail to parse.
    ''' </summary>
    Friend WithEvents TCreceive2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TCreceive1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TCsend2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TCsend1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Bcus As System.Windows.Forms.Button
    Friend WithEvents Bpro As System.Windows.Forms.Button
    Friend WithEvents Bmanage As System.Windows.Forms.Button
    Friend WithEvents Lqty As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Lmoney As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls such
    ''' as the status labels directly, but a slow handler delays the form's input processing.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Three PrintDocument, PrintPreviewDialog and PrintDialog sets are declared; a preview or
    ''' dialog works on whichever PrintDocument is assigned to its Document property, and that
    ''' document's PrintPage event draws each page until HasMorePages is left False.
    ''' </summary>
    Friend WithEvents PrnDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnDlg2 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnPreview2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDoc2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnDlgBill As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnPreviewBill As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDocBill As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Child controls of a Panel show or hide with it, so toggling the panel's Visible property
    ''' switches this whole sub-screen on or off at once.
    ''' </summary>
    Friend WithEvents Pbill As System.Windows.Forms.Panel
    ''' <summary>
    ''' The five column fields below belong to this grid; code can address cells through these
    ''' column objects or their names, so removing or reordering a column in the designer changes
    ''' which value each index returns.
    ''' </summary>
    Friend WithEvents dgvbill As System.Windows.Forms.DataGridView
    Friend WithEvents no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents priceunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pricesum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Baddrow As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Bprn_bill As System.Windows.Forms.Button
    Friend WithEvents TThaiBaht As System.Windows.Forms.TextBox
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This context menu's two items are separate ToolStripMenuItem fields, each with its own Click
    ''' event, and the menu appears only on controls whose ContextMenuStrip property points to it.
    ''' </summary>
    Friend WithEvents CMS_del As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_del_bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bclose_Pbill As System.Windows.Forms.Button
    Friend WithEvents CMS_del_bill_all As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Psearch As System.Windows.Forms.Panel
    Friend WithEvents Pnodata As System.Windows.Forms.Panel
    Friend WithEvents Lnodata As System.Windows.Forms.Label
    Friend WithEvents BnodataOK As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Trefix3 As System.Windows.Forms.TextBox
    Friend WithEvents Trefix2 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Trefix1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Tshow_fix3 As System.Windows.Forms.TextBox
    Friend WithEvents Tshow_fix2 As System.Windows.Forms.TextBox
    Friend WithEvents Tshow_fix1 As System.Windows.Forms.TextBox
    Friend WithEvents Bremark_cancel As System.Windows.Forms.Button
    Friend WithEvents Bremark_save As System.Windows.Forms.Button
    Friend WithEvents Bremark_edit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Bshow_remark As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Tregive3 As System.Windows.Forms.TextBox
    Friend WithEvents Tregive2 As System.Windows.Forms.TextBox
    Friend WithEvents Tregive1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Tshow_give1 As System.Windows.Forms.TextBox
    Friend WithEvents Tshow_give3 As System.Windows.Forms.TextBox
    Friend WithEvents Tshow_give2 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Each status text appears in pairs of ToolStripStatusLabel fields inside the StatusStrip
    ''' below; a label shows whatever Text is assigned to it, and nothing here updates them
    ''' automatically.
    ''' </summary>
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Pclaim_pro As System.Windows.Forms.Panel
    Friend WithEvents TaddCpro_id As System.Windows.Forms.TextBox
    Friend WithEvents TaddCpro_name As System.Windows.Forms.TextBox
    Friend WithEvents BcancelCpro As System.Windows.Forms.Button
    Friend WithEvents BsaveCpro As System.Windows.Forms.Button
    Friend WithEvents BeditCpro As System.Windows.Forms.Button
    Friend WithEvents BdelCpro As System.Windows.Forms.Button
    Friend WithEvents BaddCpro As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TexitCpro As System.Windows.Forms.Button
    Friend WithEvents TsearchCpro As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These DataGridViews show whatever DataSource or rows are given to them; when bound to a
    ''' DataTable, edits in the grid go into that table and are not written to the database by the
    ''' grid itself.
    ''' </summary>
    Friend WithEvents dgvCpro As System.Windows.Forms.DataGridView
    Friend WithEvents TCpro_name1 As System.Windows.Forms.TextBox
    Friend WithEvents TCpro_name2 As System.Windows.Forms.TextBox
    Friend WithEvents TCadd_name2 As System.Windows.Forms.TextBox
    Friend WithEvents TCadd_name1 As System.Windows.Forms.TextBox
    Friend WithEvents Pclaim_add As System.Windows.Forms.Panel
    Friend WithEvents TaddCadd_id As System.Windows.Forms.TextBox
    Friend WithEvents TaddCadd_name As System.Windows.Forms.TextBox
    Friend WithEvents BcancelCadd As System.Windows.Forms.Button
    Friend WithEvents BsaveCadd As System.Windows.Forms.Button
    Friend WithEvents BeditCadd As System.Windows.Forms.Button
    Friend WithEvents BdelCadd As System.Windows.Forms.Button
    Friend WithEvents BaddCadd As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TexitCadd As System.Windows.Forms.Button
    Friend WithEvents TsearchCadd As System.Windows.Forms.TextBox
    Friend WithEvents dgvCadd As System.Windows.Forms.DataGridView
    Friend WithEvents BclearCadd2 As System.Windows.Forms.Button
    Friend WithEvents BclearCadd1 As System.Windows.Forms.Button
    Friend WithEvents Cfix_manual_NO As System.Windows.Forms.CheckBox
    Friend WithEvents Btakepicture As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox holds an Image reference; replacing it does not dispose the previous image, so
    ''' any image loaded into it keeps its resources until it is disposed.
    ''' </summary>
    Friend WithEvents PicCapture As System.Windows.Forms.PictureBox
    Friend WithEvents Cnodate As System.Windows.Forms.CheckBox
    Friend WithEvents Bfix_print As System.Windows.Forms.Button
    ''' <summary>
    ''' An ImageList stores images by index or key at a single ImageSize, so images added with other
    ''' dimensions are scaled to that size.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    ''' <summary>
    ''' Created unopened with an empty connection string; ConnectionString must be set and Open
    ''' called before any command runs on it, and because it is a single field shared by the form,
    ''' opening it while it is already open throws InvalidOperationException.
    ''' </summary>
    Dim Conn As New OleDbConnection
    ''' <summary>
    ''' One command object is reused for every query, so its CommandText, Connection, Transaction
    ''' and Parameters carry over between uses and must be reset each time.
    ''' </summary>
    Dim Cmd As New OleDbCommand
    ''' <summary>
    ''' Declared without New, these stay Nothing until assigned, so using one before it is created
    ''' throws NullReferenceException.
    ''' </summary>
    Dim da As OleDbDataAdapter
    Dim ds As DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' While a transaction is active on Conn, OleDb requires every command executed on that
    ''' connection to have this object in its Transaction property, otherwise execution throws; it
    ''' must be committed or rolled back before another BeginTransaction.
    ''' </summary>
    Dim Tr As OleDbTransaction
    ''' <summary>
    ''' An open OleDbDataReader keeps the connection busy, so it must be closed before Cmd or the
    ''' adapter runs another statement on Conn.
    ''' </summary>
    Dim Dr As OleDbDataReader

    ''' <summary>
    ''' Boolean fields start False in Visual Basic, so each flag reads False until code sets it.
    ''' </summary>
    Dim Flag As Boolean
    Dim Flag_grp_pro As Boolean
    Dim Flag_data_man As Boolean
    Dim Flag_brand As Boolean
    Dim flag_money_pro As Boolean
    Dim flag_money_date As Boolean
    Dim Flag_claim_pro As Boolean
    Dim Flag_claim_address As Boolean

    ''' <summary>
    ''' Both cultures are created once per form instance; en-US formats dates with the Gregorian
    ''' calendar and '.' as the decimal separator.
    ''' </summary>
    Dim dten As New System.Globalization.CultureInfo("en-US")
    ''' <summary>
    ''' th-TH uses the Thai Buddhist calendar by default, so the year is 543 higher than the
    ''' Gregorian one: year Y shows as Y+543 here and Y under dten, and parsing a Thai-format year
    ''' with dten gives a date 543 years late.
    ''' </summary>
    Dim dtth As New System.Globalization.CultureInfo("th-TH")
End Class
