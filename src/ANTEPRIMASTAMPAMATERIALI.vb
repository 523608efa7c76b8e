' Defines the print-preview window that shows a material's fire-risk class working for review and
' printing. It holds the labels and buttons that present the working, a PrintDocument with its
' three dialogs, and the database objects that feed the window. The labels carry no logic here.
' The constructor only runs InitializeComponent, and Dispose releases the components container
' before handing off to the base Form. The public SQL strings, OleDb adapters, DataSets and
' BindingSources are shared state that callers or other members set and read; the adapters start
' as Nothing, so one must be assigned before any Fill.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnteprimaStampaMateriali
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt7 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt6 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt5 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt4 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt3 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt1 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt2 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both query strings are public and start as Nothing. They have no effect until passed to an
    ''' OleDbDataAdapter or command, so a caller must set them before the matching data is loaded.
    ''' </summary>
    Public sqlMateriale As String
    Public sqlDatiProg As String
    '-----------------------------------------
    Public dtsMateriale As New DataSet
    Public dtsDatiProg As New DataSet
    ''' <summary>
    ''' The adapters are declared without New, so they hold Nothing until assigned. Calling Fill on
    ''' one before that raises a NullReferenceException, and the adapter's connection and command
    ''' have to come from whoever assigns it.
    ''' </summary>
    Public dtpMateriale As OleDbDataAdapter
    Public dtpDatiProg As OleDbDataAdapter
    '-----------------------------------------
    Public bdsMateriale As New BindingSource
    Public bdsDatiProg As New BindingSource
    Public i As Integer
    ''' <summary>
    ''' pagina is public, starts at 0 and lives as long as the form. A value left in it by one print
    ''' or preview carries into the next unless something resets it.
    ''' </summary>
    Public pagina As Integer

    ''' <summary>
    ''' Nothing in the constructor loads data, sets the SQL strings or assigns the adapters. The
    ''' caller has to do that after New returns and before the form needs the data.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' Form still releases its window handle and child controls.
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is touched only on an explicit Dispose. components can
            ' also be Nothing, which the second test guards against.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call gets the same flag, so Form applies the same explicit-versus-finalizer
            ' rule to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
