' Defines a Windows Forms form that keeps its state in fields: ArrayLists, counters, several
' DataSets, a DataView, a Bitmap and many controls declared WithEvents. The constructor runs
' InitializeComponent, and Dispose releases the components container before passing disposal to
' the base Form.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class frmDBFedit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the five ArrayLists here starts empty and is untyped, so items read back from them
    ''' come out as Object and need casting.
    ''' </summary>
    Private struName As New ArrayList
    Private struAdrs As New ArrayList
    Private struType As New ArrayList
    Private struSize As New ArrayList
    Private struDesi As New ArrayList
    Private nmbField As Integer
    Private RecCount As Integer
    Private dsTb As New DataSet
    Public Pds As New DataSet
    Public TbName As String
    Public FileTextBimehWor As String
    ''' <summary>
    ''' Public and set to a comma at creation, so a caller can replace the separator after
    ''' constructing the form.
    ''' </summary>
    Public sepCHAR As String = ","
    ''' <summary>
    ''' WithEvents lets methods of this class attach to the control's events through Handles
    ''' clauses, and they stay attached when the field is given a new control.
    ''' </summary>
    Friend WithEvents MyCombobox3 As Namvar.Ctrl.MyCombobox
    Friend WithEvents MyCombobox1 As Namvar.Ctrl.MyCombobox
    Public FileTextBimehKar As String
    Public dt As DataTable
    Public ds As New DataSet
    Public ds1 As New DataSet
    Dim ps As String
    Dim pd As String
    Dim TBFileName As String
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Public DField_dskar As New ArrayList
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BtnSaveDOSDBFFile As System.Windows.Forms.Button
    Friend WithEvents DS_DBFDSKAR1 As DS_DBFDSKAR
    Public RowNo As Integer
    Private dv As New DataView
    Friend WithEvents txt_torrolor As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_dskKar As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents btn_ins As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents txt_Search As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents MyCombobox2 As Namvar.Ctrl.MyCombobox
    Friend WithEvents Chk_BainReshteh As Namvar.Ctrl.MyCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_tedad As System.Windows.Forms.Label
    Friend WithEvents BtnCHap As System.Windows.Forms.Button
    Friend WithEvents BtnAboutMe As System.Windows.Forms.Button
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents btn_filename As System.Windows.Forms.Button
    Friend WithEvents BtnCSV As System.Windows.Forms.Button
    Friend WithEvents btnExcel As System.Windows.Forms.Button
    Friend WithEvents Btn_mohasebh As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents btn_run_Update As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Dim bitmap1 As Bitmap
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CustomGrid1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Holds the components that Dispose must release; it is Nothing when none were created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Until InitializeComponent returns, the WithEvents control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed objects such as the
        ' container must not be touched then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the Form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
