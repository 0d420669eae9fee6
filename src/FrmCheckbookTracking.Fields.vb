' Declares the designer half of the main cheque-tracking form: the constructor, disposal of the
' component container, and WithEvents fields for the toolbar, report menu items, grid columns,
' binding sources and table adapters. The handlers in the other half of the class attach to these
' fields through Handles clauses. The file also holds form-level state shared by those handlers:
' the default column widths that the SizeChanged handler stretches, and the SearchReady flag that
' keeps checkbook selections from running a lookup query until the form has been shown.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Threading
Imports Priteno.Tools
Imports System.Management
Imports MySql.Data.MySqlClient
Imports CloudToolkit
Imports Priteno.AccessRights
Imports CloudToolkit.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCheckbookTracking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent builds and wires every control, so any code added to the constructor
    ''' after it can rely on the fields below being set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class dispose the window even if releasing the
        ' component container throws.
        Try
            ' Components are released only on explicit disposal; when disposing is False, only the
            ' base class cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what allows the Handles clauses in the other half of the class to bind to
    ''' these menu items and buttons.
    ''' </summary>
    Friend WithEvents ÀProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMDTools As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MicrosoftOfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftOfficeWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftOfficeExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftOfficeAccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftOfficePowerPointToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftOfficeOutLookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlocnoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InviteDeCommandeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPUInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdCheckBook As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TxtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÉtatDesChèquesNonRapprochésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÉtatDesChèquesÉchéancierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridDateControl1 As CheckbookTracking.GridDateControl
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmbCheckBook As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Supplies the list for CmbCheckBook; Load filters it on the company code before the adapter
    ''' on the next line fills V_CHECKBOOK_LIB.
    ''' </summary>
    Friend WithEvents VCHECKBOOKLIBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_CHECKBOOK_LIBTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.V_CHECKBOOK_LIBTableAdapter
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    ''' <summary>
    ''' Load filters this source on the company name chosen at login before TblSocieteTableAdapter
    ''' fills TblSociete.
    ''' </summary>
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents CmbStatut As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LblTotal As System.Windows.Forms.Label
    Friend WithEvents LblNbrChecks As System.Windows.Forms.Label
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PicChecks As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The handlers address this grid's columns by collection index: 4 and 5 are widened on resize
    ''' and the values in cell 6 are summed for the total label.
    ''' </summary>
    Friend WithEvents TblCheckDataGridView As CheckbookTracking.CustomDataGridView
    Friend WithEvents CmdQuickCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents libbanc As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its drop-down items are filled in Load from TblStatut, the same list that CmbStatut receives
    ''' after its "Totalité" entry.
    ''' </summary>
    Friend WithEvents statut As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents scomment As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents CmbDate As ToolStripComboBox
    Friend WithEvents CmbBanque As ToolStripComboBox

    Dim Monnaie As Byte 'Format Monetaire
    Dim Py As Byte 'Paya au transfert
    Dim DCI As Byte 'Date Encaissement Differee
    Dim StrDec As String = Nothing 'Chaine decimal
    ''' <summary>
    ''' Stays False through Load and becomes True at the end of the Shown handler.
    ''' </summary>
    Dim SearchReady As Boolean = False
    ''' <summary>
    ''' Default widths of grid columns 4 and 5, used when the grid is exactly DGWidth wide. With the
    ''' defaults, a grid 1200 pixels wide gives each column 100 more: 280 and 230.
    ''' </summary>
    Dim WidthBen As Integer = 180
    Dim WidthComment As Integer = 130
    ''' <summary>
    ''' Width threshold above which the resize handler hands the extra space to the two columns.
    ''' </summary>
    Dim DGWidth As Integer = 1000
    Public strStatut As String = Nothing
    Dim Blink_State As Integer
    Dim Blink_Count As Integer
End Class
