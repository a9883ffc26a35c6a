' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, which is not to be had here: only the
' control arrays and the Format that the form calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

  ' Holds controls by the index the designer gives them.
  Public Class ControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly Controls As New Dictionary(Of Short, T)

    Public Sub New(ByVal Container As IContainer)
      Container.Add(Me)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As T
      Get
        Return Controls(Index)
      End Get
    End Property

    Public Overridable Sub SetIndex(ByVal o As T, ByVal Index As Short)
      Controls(Index) = o
    End Sub

    Public Function GetIndex(ByVal o As T) As Short
      For Each Pair As KeyValuePair(Of Short, T) In Controls
        If Pair.Value Is o Then Return Pair.Key
      Next
      Return -1
    End Function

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

    ' Raised with the member button as sender whenever one of the members' CheckedChanged fires.
    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
      MyBase.New(Container)
    End Sub

    Public Overrides Sub SetIndex(ByVal o As RadioButton, ByVal Index As Short)
      MyBase.SetIndex(o, Index)
      AddHandler o.CheckedChanged, AddressOf MemberCheckedChanged
    End Sub

    Private Sub MemberCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
      RaiseEvent CheckedChanged(sender, e)
    End Sub
  End Class

  Public Module Support
    Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
      Return Strings.Format(Expression, Style)
    End Function
  End Module

End Namespace
