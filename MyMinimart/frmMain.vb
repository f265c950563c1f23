' Declares part of the main form: its menu items, buttons, checkboxes, labels, date picker, grid
' columns and three-part print sets, plus OleDb connection, command, adapter, dataset, table and
' transaction fields that any method of the class can share. The constructor builds the controls,
' and Dispose releases the component container before the base form cleans up.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.Path

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TS_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_BillVat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cref As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each print feature pairs a PrintDocument with its own preview dialog and print dialog,
    ''' grouped by a shared name suffix.
    ''' </summary>
    Friend WithEvents PrnDoc3_1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreview3_1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDlg3_1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnDoc_full As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreview_full As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDlg_full As System.Windows.Forms.PrintDialog
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dtp11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Cnodate As System.Windows.Forms.CheckBox
    Friend WithEvents lblqty As System.Windows.Forms.Label
    Friend WithEvents TS_bestsale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BPrn_Vat_And_Send As System.Windows.Forms.Button
    Friend WithEvents BPrn_Vat_And_Bill As System.Windows.Forms.Button
    Friend WithEvents PrnDoc_Vat_And_Bill As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreview_Vat_And_Bill As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDlg_Vat_And_Bill As System.Windows.Forms.PrintDialog
    Friend WithEvents TS_Vat_And_Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_Vat_And_Send As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cfullpage As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Grid columns are held as fields, so code can refer to a column by these names instead of by
    ''' index.
    ''' </summary>
    Friend WithEvents no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents priceunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pricesum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pro_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price_cost_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TS_pro_out2 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Conn and Cmd are created with the form and last as long as it does, so its methods share one
    ''' connection and command.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' A command only joins this transaction if its Transaction property is set to Tr.
    ''' </summary>
    Dim Tr As OleDbTransaction
    Dim Flaggroup As Boolean = False
    Dim Flagdgvsale As Boolean = False
    ''' <summary>
    ''' These fixed cultures let dates be formatted or parsed in US or Thai style whatever the
    ''' machine's regional setting is; the Thai culture uses the Buddhist calendar, so its year is
    ''' 543 higher.
    ''' </summary>
    Dim dten As New System.Globalization.CultureInfo("en-US")
    Dim dtth As New System.Globalization.CultureInfo("th-TH")

    ''' <summary>
    ''' InitializeComponent must run before any code uses the controls, since it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, and it is only disposed when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
