' Sets up the main form's construction, disposal and shared state. The constructor creates the
' designer controls through InitializeComponent, and Dispose releases the designer's component
' container. The fields hold the pattern and hour/minute input boxes, a serial-port object, two
' OleDb adapters over the locations table with their DataTables, two string grids and a set of
' Boolean flags that other parts of the class share. Option Strict Off permits implicit narrowing
' conversions and late binding throughout the class.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports VB1 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.SqlClient

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Field initializers such as the RS232 instance and both OleDb adapters run after MyBase.New
	''' and before InitializeComponent, so no designer control exists yet while they run.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		'Do not add any initialization code after the InitializeComponent() call
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' When Disposing is False the call comes from finalization, so only the base class cleans
		' up and the component container is left alone.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

    Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Public WithEvents Help1 As System.Windows.Forms.Button
    Public WithEvents Done As System.Windows.Forms.Button
    Public WithEvents _PatternLabelTxt_7 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_6 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_5 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_4 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_3 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_2 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_1 As System.Windows.Forms.TextBox
    Public WithEvents _PatternLabelTxt_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each on or off time is split into a separate hour box and minute box. The first group has
    ''' five sets, with suffixes 0 to 4, while groups 2 and 3 have a single set each.
    ''' </summary>
    Public WithEvents _HourOn1_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn1_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff1_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff1_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn1_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn1_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff1_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff1_1 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn1_2 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn1_2 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff1_2 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff1_2 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn1_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn1_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff1_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff1_3 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn1_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn1_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff1_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff1_4 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn2_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn2_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOff2_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOff2_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _HourOn3_0 As System.Windows.Forms.MaskedTextBox
    Public WithEvents _MinOn3_0 As System.Windows.Forms.MaskedTextBox

    Dim dirtyValue As Boolean = False
    Friend CommPort As New RS232
    Friend IsModemFound As Boolean = False
    Friend ModemPort As Short = 0
    Friend enableEdit As Boolean = False

    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim sqlstr As String = " SELECT * FROM locations ORDER BY LocationNo ASC"
    ''' <summary>
    ''' The adapter is built during field initialization from connection_String's value at that
    ''' moment, so that value must be set before a mainWindow is constructed. Changing it later does
    ''' not alter the connection this adapter already holds.
    ''' </summary>
    Private oledblocationAdapter As OleDbDataAdapter = New OleDbDataAdapter(sqlstr, connection_String)

    Dim olocationDT As DataTable = New DataTable


    Dim sqlstr1 As String = "SELECT * FROM locations ORDER BY LocationNo ASC"
    ''' <summary>
    ''' This adapter runs the same ordered locations query as the one above, but it pairs with its
    ''' own DataTable field, kept apart from olocationDT.
    ''' </summary>
    Dim oledbTelupdateAdapter As OleDbDataAdapter = New OleDbDataAdapter(sqlstr1, connection_String)
    Dim oTelupDT As DataTable = New DataTable
    Dim cmd2 As New SqlCommand

    Dim downloading As Boolean = False
    ''' <summary>
    ''' Upper bounds in VB are inclusive, so each grid holds 17 by 9 = 153 strings, indexed 0–16 by
    ''' 0–8, and every entry starts as Nothing.
    ''' </summary>
    Dim hourOnMinOn(16, 8) As String
    Dim hourOffMinOff(16, 8) As String
    Dim fileopened As Boolean = False

    Dim finalcheck As Boolean = False

    Dim NewRecord As Boolean = False

    Friend WasASearch As Boolean = False

    Dim Valid As Boolean = False
End Class
