' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not to be had here: the control arrays the forms' designers build and VB6.Format.
Imports System.ComponentModel

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' Holds the controls of one VB6 control array by index and raises their Click with the
    ''' element control as sender.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As System.Windows.Forms.Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Items As New Dictionary(Of Short, T)

        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            Items(Index) = o
            AddHandler o.Click, AddressOf ElementClick
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            For Each Pair As KeyValuePair(Of Short, T) In Items
                If Pair.Value Is o Then Return Pair.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Items(Index)
            End Get
        End Property

        Private Sub ElementClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of System.Windows.Forms.Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of System.Windows.Forms.TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of System.Windows.Forms.Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of System.Windows.Forms.CheckBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of System.Windows.Forms.ComboBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Module Support
        ''' <summary>
        ''' VB6's Format: a numeric value is formatted with Style, any other text comes back as it is.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If IsNumeric(Expression) Then
                Return Strings.Format(CDbl(Expression), Style)
            End If
            Return CStr(Expression)
        End Function
    End Module
End Namespace
