' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not to be
' had here: only the members that LensCalu calls, doing their real work.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>The number formatted with the pattern, such as "##0.0".</summary>
        Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
            Return Global.Microsoft.VisualBasic.Strings.Format(Expression, Style)
        End Function

        ''' <summary>The text of the list's item at Index, and "" for -1 (no selection).</summary>
        Public Function GetItemString(ByVal List As ListBox, ByVal Index As Integer) As String
            If Index = -1 Then Return ""
            Return List.GetItemText(List.Items(Index))
        End Function
    End Module

    ''' <summary>Controls of one type reached by an index, as a VB6 control array.</summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Protected ReadOnly Controls As New Dictionary(Of Short, T)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Overridable Sub SetIndex(ByVal Control As T, ByVal Index As Short)
            Controls(Index) = Control
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Controls(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        ''' <summary>Raised with the member button as sender whenever any member's CheckedChanged fires.</summary>
        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Overrides Sub SetIndex(ByVal Control As RadioButton, ByVal Index As Short)
            MyBase.SetIndex(Control, Index)
            AddHandler Control.CheckedChanged, AddressOf MemberCheckedChanged
        End Sub

        Public Function GetIndex(ByVal Control As RadioButton) As Short
            For Each pair As KeyValuePair(Of Short, RadioButton) In Controls
                If pair.Value Is Control Then Return pair.Key
            Next
            Return -1
        End Function

        Private Sub MemberCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

End Namespace
