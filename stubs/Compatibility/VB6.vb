' Stand-in for the VB6 compatibility library, which cannot be had here: only the members that
' src/ calls. LabelArray indexes the labels that the form's designer gives it; Format hands on
' to Microsoft.VisualBasic's own formatting. It is not part of the program's own code.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly moLabels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            moLabels(Index) = o
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Label
            Get
                Return moLabels(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Module Support

        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Global.Microsoft.VisualBasic.Strings.Format(Expression, Style)
        End Function

    End Module

End Namespace
