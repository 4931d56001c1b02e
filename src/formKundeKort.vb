' Declares the designer-managed members of a Windows Forms form that shows rows of the
' KundeUgePlan table from the typed dataset dsKundeKort. It holds a binding source, a generated
' table adapter for that table, and a data grid view with its columns. It also holds private state
' fields: a calendar date range, the current rows of three tables in the same dataset, and a
' filter string. The declarations carry no logic and need no call order of their own.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Runtime.InteropServices
Imports System.Net.Http
Imports System.Net.Http.Headers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class formKundeKort
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Binding source that sits between the dataset table and the grid, so the grid shows its
    ''' position and list.
    ''' </summary>
    Friend WithEvents KundeUgePlanBindingSource As BindingSource
    ''' <summary>
    ''' Generated table adapter typed for the KundeUgePlan table; WithEvents lets Handles clauses
    ''' bind to its events, and assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents KundeUgePlanTableAdapter As dsKundeKortTableAdapters.KundeUgePlanTableAdapter
    ''' <summary>
    ''' Grid whose columns are declared below; as a WithEvents field, its events can be handled by
    ''' method declarations with Handles clauses.
    ''' </summary>
    Friend WithEvents KundeUgePlanDataGridView As DataGridView
    ''' <summary>
    ''' Columns mix generated numbered names with descriptive ones such as PrisKode and Status.
    ''' Renaming any of them changes the field name that code uses to refer to that column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents PrisKode As DataGridViewTextBoxColumn
    Friend WithEvents Aktiv1 As DataGridViewTextBoxColumn
    Friend WithEvents MasterTure As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents MasterSlutDato As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Among these grid columns, this is the only check box column; all the others are text box
    ''' columns.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As DataGridViewTextBoxColumn
    Friend WithEvents Ugedag As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents Dato As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents Vogn As DataGridViewTextBoxColumn
    Friend WithEvents ChaufforNavn As DataGridViewTextBoxColumn
    Friend WithEvents VagtTekst As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn

        ''' <summary>
        ''' Calendar range bounds; as DateTime fields they hold DateTime.MinValue until assigned, so
        ''' a range read before assignment starts and ends at that value.
        ''' </summary>
        Private KalenderStartDato As DateTime
        Private KalenderSlutDato As DateTime
        ''' <summary>
        ''' Current rows from three tables of the dsKundeKort dataset; each is Nothing until a row
        ''' is assigned, so member access before that raises a NullReferenceException.
        ''' </summary>
        Private Kunde As dsKundeKort.KunderRow
        Private Pass As dsKundeKort.KundeUgePlanRow
        Private Transport As dsKundeKort.PlanlagtTransportRow
        Private p, t As Long
        ''' <summary>
        ''' Filter text is Nothing until assigned.
        ''' </summary>
        Private Filter As String
End Class
