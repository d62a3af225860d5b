' Partial form class holding the designer's controls, upper limits for PLC device numbers,
' communication W and D values and retries, and the constructor and Dispose that build the
' controls and release their container.
Option Explicit On

Imports DllAccess
Imports HandyFunctions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents EthPROComb As System.Windows.Forms.ComboBox
    Public WithEvents MateNodeText As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Hex limits: &amp;H1FFFF is 131071, &amp;H1FF is 511, &amp;H7FFF is 32767.
    ''' </summary>
    Private Const PLCDVNOMAX As Integer = &H1FFFF ' PLCデバイスNo.上限
    Private Const PLCOMWMAX As Integer = &H1FF ' PLC交信W上限
    Private Const PLCOMDMAX As Integer = &H7FFF ' PLC交信D上限
    Private Const RETRYNMAX As Short = 10 ' ﾘﾄﾗｲ数上限

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is released only on explicit disposal, not from a finalizer.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
