' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.LabelArray, the VB6 compatibility
' library's control array of labels, which is not to be had under Mono. It holds only the members
' that Form1's designer calls.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        ' Records the label under its index in the array.
        Public Sub SetIndex(ByVal Item As Label, ByVal Index As Short)
            Labels(Index) = Item
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
