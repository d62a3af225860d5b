' Declares part of the frmMon Windows Forms window: its constructor, its Dispose override, a
' redisplay flag and the WithEvents fields that hold its controls. The constructor runs the base
' Form setup first and then InitializeComponent. Dispose frees the components container only on an
' explicit dispose, then always hands off to the base form. Because the controls are declared
' WithEvents, Handles clauses bind event handlers to whatever control is currently stored in each
' field.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Path
Imports System.IO.Ports
Imports System.IO.File
Imports System.IO.Directory
Imports System.Math
Imports System.Object
Imports System.Runtime.InteropServices.Marshal
Imports System.Convert
Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as True, so a request is already pending before anything clears it.
    ''' </summary>
    Private LEDReDspFLG As Boolean = True   'Form Activate時の再表示要求フラグ 2017/08/15

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor when Just My Code is on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base Form must be built before InitializeComponent adds controls to it. The control
        ' fields below stay Nothing until they are assigned, so no code should use them before
        ' InitializeComponent returns.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' When Disposing is False the call comes from the finalizer, and other managed objects
        ' must not be touched then.
        If Disposing Then
            ' The components container can be Nothing when no component on the form needed it, so
            ' it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both the explicit and the finalizer path, so the base form always frees its
        ' own resources.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' Storing a new control in a WithEvents field detaches handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Public WithEvents FileOpnBtn As System.Windows.Forms.Button
    Public WithEvents _UnSTOfChk_7 As System.Windows.Forms.CheckBox
    Public WithEvents _UnSTOfChk_1 As System.Windows.Forms.CheckBox
    Public WithEvents _UnSTOfChk_0 As System.Windows.Forms.CheckBox
    Public WithEvents UnitSTTx As System.Windows.Forms.TextBox
    Public WithEvents TolFlcansBtn As System.Windows.Forms.Button
    Public WithEvents _UnSTOfChk_6 As System.Windows.Forms.CheckBox
    Public WithEvents _UnSTOfChk_5 As System.Windows.Forms.CheckBox
    Public WithEvents _UnSTOfChk_4 As System.Windows.Forms.CheckBox
    Public WithEvents _UnSTOfChk_3 As System.Windows.Forms.CheckBox
    Public WithEvents TolPalRdBtn As System.Windows.Forms.Button
    Public WithEvents TolConeBtn As System.Windows.Forms.Button
    Public WithEvents Btn_FileWrite As System.Windows.Forms.Button
    Public WithEvents FileText As System.Windows.Forms.TextBox
    Public WithEvents FileRBtn As System.Windows.Forms.Button
    Public WithEvents EmDspBtn As System.Windows.Forms.Button
    Public WithEvents cmdToolPref As System.Windows.Forms.Button
    Public WithEvents EthSecPBtn As System.Windows.Forms.Button
    Public WithEvents ToLnDmonPal As System.Windows.Forms.Button
    ''' <summary>
    ''' A Forms Timer ticks on the UI thread, so its handler can update controls directly but holds
    ''' up the form while it runs.
    ''' </summary>
    Public WithEvents tmrRcvTimeout As System.Windows.Forms.Timer
    ''' <summary>
    ''' This is a wrapper around an ActiveX serial-communications control, so that ActiveX library
    ''' must be registered on the machine at run time.
    ''' </summary>
    Public WithEvents Com1 As AxMSCommLib.AxMSComm
    Public WithEvents tmrRedrawMon As System.Windows.Forms.Timer
    Public WithEvents Button_Mon As System.Windows.Forms.Button
    Public WithEvents ToLPalBtn As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents DspTpComb As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The numeric suffix indexes a group of text boxes, running from 0 to 31 for this prefix.
    ''' </summary>
    Public WithEvents _IoBtUTx_0 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_1 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_2 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_3 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_4 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_5 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_6 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_7 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_8 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_9 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_10 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_11 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_12 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_13 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_14 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_15 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_16 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_17 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_18 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_19 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_20 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_21 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_22 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_23 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_24 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_25 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_26 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_27 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_28 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_29 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_30 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtUTx_31 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A second group of indexed text boxes starts here with its own suffix numbering.
    ''' </summary>
    Public WithEvents _IoBtDTx_0 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtDTx_1 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtDTx_2 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtDTx_3 As System.Windows.Forms.TextBox
    Public WithEvents _IoBtDTx_4 As System.Windows.Forms.TextBox
End Class
