' Declares the fields of a Windows Forms form: a component container, an open-file dialog,
' forty-four picture boxes numbered 320 through 363, a Short counter-like value, and three unsized
' public control arrays. With Option Strict Off, code in this class may use late binding and
' implicit narrowing conversions without compile errors.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMon
  Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
  ''' <summary>
  ''' Typed as the IContainer interface so any container implementation can be stored, and it stays
  ''' Nothing until something assigns it.
  ''' </summary>
  Private components As System.ComponentModel.IContainer
  ''' <summary>
  ''' Public here gives no wider reach than Friend, because the enclosing class is itself Friend and
  ''' so visible only inside its assembly; it is not WithEvents, so Handles clauses cannot bind to
  ''' its events.
  ''' </summary>
  Public CommonDialog1Open As Windows.Forms.OpenFileDialog
  ''' <summary>
  ''' WithEvents lets methods attach to these picture boxes with Handles clauses, and reassigning a
  ''' field moves those handlers to the new control.
  ''' </summary>
  Friend WithEvents IOPLED363 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED362 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED361 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED360 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED359 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED358 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED357 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED356 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED355 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED354 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED353 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED352 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED351 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED350 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED349 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED348 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED347 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED346 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED345 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED344 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED343 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED342 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED340 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED339 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED338 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED337 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED336 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED335 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED334 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED333 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED332 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED331 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED330 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED329 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED328 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED327 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED326 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED325 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED324 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED323 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED322 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED321 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED320 As System.Windows.Forms.PictureBox
  Friend WithEvents IOPLED341 As System.Windows.Forms.PictureBox
#End Region
    ''' <summary>
    ''' A class-level Dim is Private; this Short holds -32768 to 32767 and starts at 0.
    ''' </summary>
    Dim TolUatxTM As Short

    ''' <summary>
    ''' Declared without bounds, so it is Nothing until ReDim or assignment, and indexing it earlier
    ''' throws NullReferenceException.
    ''' </summary>
    Public PictureBox_IOLEDArray() As PictureBox
    ''' <summary>
    ''' Same rule as the picture-box array: Nothing until sized or assigned.
    ''' </summary>
    Public TextBox_HiByteArray() As TextBox
    ''' <summary>
    ''' As a Public field, any code in the assembly can replace this whole array, not just its
    ''' elements.
    ''' </summary>
    Public TextBox_LoByteArray() As TextBox
End Class
