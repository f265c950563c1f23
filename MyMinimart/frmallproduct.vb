' Holds the designer half of the product form: control fields, the constructor and disposal, plus
' data-access and culture fields shared by the form's other code. The constructor calls
' InitializeComponent. Dispose releases the components container before the base form cleans up.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmallproduct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields start as Nothing, and the constructor runs InitializeComponent before the
    ''' form can be used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call (disposing True) and only
        ' when it exists; the base Dispose runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses stay attached to whatever object each
    ''' field currently holds.
    ''' </summary>
    Friend WithEvents Pshowgroup As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bttnexit_grp As System.Windows.Forms.Button
    Friend WithEvents Tsearchgrp As System.Windows.Forms.TextBox
    Friend WithEvents dgvgrppro As System.Windows.Forms.DataGridView
    Friend WithEvents pproduct As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CautoNO As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Bpro_copy As System.Windows.Forms.Button
    Friend WithEvents lbladd_ago1 As System.Windows.Forms.Label
    Friend WithEvents lbladd_ago3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbladd_ago2 As System.Windows.Forms.Label
    Friend WithEvents Rgrp As System.Windows.Forms.RadioButton
    Friend WithEvents Rcode As System.Windows.Forms.RadioButton
    Friend WithEvents Ccomp As System.Windows.Forms.ComboBox
    Friend WithEvents Rqty_src As System.Windows.Forms.RadioButton
    Friend WithEvents Tqty_src As System.Windows.Forms.TextBox
    Friend WithEvents Bprint_Product As System.Windows.Forms.Button

    ''' <summary>
    ''' Conn, Cmd and ds are created once per form instance and reused by its methods, while da, dt,
    ''' Tr and Dr stay Nothing until assigned.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader
    Dim Flagpro As Boolean = False
    Dim Flag_stock As Boolean = False
    Dim Flaggroup As Boolean = False
    ''' <summary>
    ''' th-TH defaults to the Thai Buddhist calendar, so a date formatted with it shows a year 543
    ''' greater than with en-US.
    ''' </summary>
    Dim dten As New Globalization.CultureInfo("en-US")
    Dim dtth As New Globalization.CultureInfo("th-TH")

End Class
