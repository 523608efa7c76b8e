' Declares the state of a Windows Forms print-preview form: a constructor that builds the
' controls, a Dispose override that releases the component container, and the labels, buttons,
' printing components and data objects that the form's other members work with. The labels carry
' the captions and computed values, and PrintDocument1, PrintPreviewDialog1 and PrintDialog1
' produce the output. The Arredo, Merce and DatiProg suffixes each group a SQL string, a DataSet,
' an OleDbDataAdapter and a BindingSource. The strings and adapters start as Nothing and must be
' assigned before any fill, while the DataSets and BindingSources exist from construction.
Imports System.Data.OleDb

Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnteprimaStampaArredoMerci
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches the form, because every Friend
    ''' WithEvents control field below stays Nothing until it is assigned there, and reading a
    ''' label's Text earlier would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class is disposed even if releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is released only on an explicit
            ' Dispose. It is also skipped when no component needed a container and components
            ' stayed Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Must always run, because it is the base Form that releases the window handle and the
            ' child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page until the handler sets HasMorePages to False.
    ''' The two dialogs only choose a printer or show the pages, and the actual drawing is done by
    ''' whatever handles that event.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt10 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblLegno As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cmdStampaDettaglio As System.Windows.Forms.Button

    ''' <summary>
    ''' Public and not initialised, so each query text is Nothing until a caller assigns it. It must
    ''' be set before an adapter built on it is used to fill a DataSet.
    ''' </summary>
    Public sqlArredo As String
    Public sqlMerce As String
    Public sqlDatiProg As String

    ''' <summary>
    ''' Created by field initialisers, which run before the constructor body, so these DataSets are
    ''' never Nothing. Filling the same table again without clearing it adds the rows a second time
    ''' unless a primary key lets them merge.
    ''' </summary>
    Public dtsArredo As New DataSet
    Public dtsMerce As New DataSet
    Public dtsDatiProg As New DataSet

    ''' <summary>
    ''' Unlike the DataSets, the adapters are not instantiated. Each stays Nothing until it is
    ''' created, normally from the matching SQL string, and calling Fill on it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Public dtpArredo As OleDbDataAdapter
    Public dtpMerce As OleDbDataAdapter
    Public dtpDatiProg As OleDbDataAdapter

    ''' <summary>
    ''' Each BindingSource starts empty and exposes no rows until its DataSource, and usually its
    ''' DataMember, points at a table. Its Position and Current then track one row that bound
    ''' controls follow.
    ''' </summary>
    Public bdsArredo As New BindingSource
    Public bdsMerce As New BindingSource
    Public bdsDatiProg As New BindingSource

    Public i As Integer
    ''' <summary>
    ''' An Integer field starts at 0 and keeps its value for as long as the form instance lives. Any
    ''' count kept in it across print runs carries over unless it is reset before each run.
    ''' </summary>
    Public pagina As Integer

End Class
