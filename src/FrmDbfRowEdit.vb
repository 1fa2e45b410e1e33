' Builds a Windows Forms dialog whose buttons, labels and text boxes are held as WithEvents
' fields, so Handles clauses can attach to their events whenever a field is assigned. The
' constructor calls InitializeComponent, which must run before any control field is used. Dispose
' then releases the component container before the base form cleans up.
Imports System.Convert
Partial Public Class FrmDbfRowEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so any code holding the form can set or read it directly.
    ''' </summary>
    Public code_persenely As String
    Friend WithEvents Chk_NamyeshField As Namvar.Ctrl.MyCheckBox
    ''' <summary>
    ''' A class-level Dim is Private; the array stays Nothing until assigned, so indexing it earlier
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim STATEfIELD() As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_DSW_ID As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txt_DSW_YY As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_MM As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_LISTNO As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_FNAME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_LNAME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_DNAME As Namvar.Ctrl.MyToolTipFormatText
    Friend WithEvents txt_DSW_IDNO As Namvar.Ctrl.MyToolTipFormatText

    ''' <summary>
    ''' Until InitializeComponent runs, every control field here is Nothing.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may be Nothing, so it is checked first. When disposing is False
        ' the call comes from the finalizer, and managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, releasing the window handle and the child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
