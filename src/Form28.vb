' Declares the designer half of a Windows Forms form, along with the form-level state it keeps.
' The constructor builds the controls, and Dispose releases the component container. Fields hold
' the grids, panels, radio buttons, buttons and labels. Two binding-source and typed-table-adapter
' pairs serve the ogretmenler and analiz tables. Plain fields carry a colour, flags, strings and
' fixed-size arrays.
Imports System.Data.OleDb
Imports System.IO.Stream
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form28
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any setup that touches the controls belongs after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        guncelle = False ' Mono's grids clear their selection while disposed; the students must not reload then
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only when disposing is True, so a finalizer-driven call
            ' leaves managed objects alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Pairs with OgretmenlerTableAdapter, which works against the ogretmenler table of the typed
    ''' dataset.
    ''' </summary>
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As Windows.Forms.Panel
    Friend WithEvents RadioButton3 As Windows.Forms.RadioButton
    Friend WithEvents Label4 As Windows.Forms.Label
    ''' <summary>
    ''' Pairs with AnalizTableAdapter for the analiz table of the same typed dataset.
    ''' </summary>
    Friend WithEvents AnalizBindingSource As Windows.Forms.BindingSource
    Friend WithEvents AnalizTableAdapter As veriler_belnodorDataSetTableAdapters.analizTableAdapter
    Friend WithEvents AnalizDataGridView As Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn65 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4 As Windows.Forms.DataGridView
    Friend WithEvents Column8 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button11 As Windows.Forms.Button
    Friend WithEvents Button1 As Windows.Forms.Button

    ''' <summary>
    ''' FromArgb with three arguments gives an opaque colour: alpha 255, red 237, green 28, blue 36.
    ''' </summary>
    Dim kirmizi As Drawing.Color = Color.FromArgb(237, 28, 36)
    ''' <summary>
    ''' Starts False as a Boolean field, and Dispose forces it back to False.
    ''' </summary>
    Dim guncelle As Boolean
    Dim secilidersinkodu As String
    Dim kaynak As String
    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 81 strings, indices 0 through 80, all
    ''' Nothing until assigned.
    ''' </summary>
    Dim Hedef_Derslik(80) As String
    ''' <summary>
    ''' Starts False until code sets it.
    ''' </summary>
    Dim surukleme As Boolean
    ''' <summary>
    ''' Only Hedef_Gun and Hedef_Saat are arrays of 81 Integers each; Hedef_Miktar is a single
    ''' Integer despite sharing the Dim.
    ''' </summary>
    Dim Hedef_Gun(80), Hedef_Saat(80), Hedef_Miktar As Integer
    ''' <summary>
    ''' Holds 8 strings, indices 0 to 7.
    ''' </summary>
    Dim Gun_Adlari(7) As String
End Class
