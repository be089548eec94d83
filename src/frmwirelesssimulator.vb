' Declares the controls and per-instance state of a Windows Forms window made of two main areas. A
' wireless panel holds labels, a text box, a data grid, twelve text-box grid columns and two link
' labels. A monitoring panel holds a table layout, a navigation panel, labels, five text boxes and
' a picture box. Every control field is declared WithEvents, so handlers in other parts of this
' partial class can bind to its events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this panel's events, and assigning a different Panel
    ''' to the field moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents panelwireless As System.Windows.Forms.Panel
    Friend WithEvents lblwirelessglobalassignment As System.Windows.Forms.Label
    Friend WithEvents lblwirelessgn As System.Windows.Forms.Label
    Friend WithEvents lblwirelessan As System.Windows.Forms.Label
    Friend WithEvents txtwirelesstimers As System.Windows.Forms.TextBox
    Friend WithEvents lblwirelessentries As System.Windows.Forms.Label
    Friend WithEvents dgwirelssallaps As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These seven numbered columns and the five Column fields below give twelve text columns in
    ''' all.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblwirelessnumofaps As System.Windows.Forms.Label
    Friend WithEvents lblwirelessclearfilter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblwirelesschangefilter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblwirelesscurfilter As System.Windows.Forms.Label
    Friend WithEvents lblwirelessallaps As System.Windows.Forms.Label
    Friend WithEvents panelmonitormain As System.Windows.Forms.Panel
    Friend WithEvents tblcontent As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panelnav4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblcontrollersummary As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents piccontroller As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level makes this a private field, and it starts False for each form instance.
    ''' </summary>
    Dim expandFlag As Boolean

    ''' <summary>
    ''' Also starts False and is kept separately from expandFlag, so each flag can be set without
    ''' changing the other.
    ''' </summary>
    Dim expandManualFlag As Boolean

    ''' <summary>
    ''' Starts as Nothing, so any code that reads it before it is assigned must allow for a null
    ''' string.
    ''' </summary>
    Private strwlanmode As String

    ''' <summary>
    ''' Follows the same starting rule as strwlanmode: Nothing until assigned, with one copy per
    ''' form instance.
    ''' </summary>
    Private strradiustext As String

    ''' <summary>
    ''' SIZE_RESTORED, SIZE_MINIMIZED and SIZE_MAXIMIZED are the Win32 wParam codes sent with
    ''' WM_SIZE to say whether the window was restored, minimized or maximized.
    ''' </summary>
    Private Const SIZE_RESTORED As Integer = 0

    ''' <summary>
    ''' WM_SIZE is the Win32 message a window receives after its size changes, and a WndProc
    ''' override can compare Message.Msg against it.
    ''' </summary>
    Private Const WM_SIZE As Integer = &H5
    Private Const SIZE_MINIMIZED As Integer = 1
    Private Const SIZE_MAXIMIZED As Integer = 2
End Class
