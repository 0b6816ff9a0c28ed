' Stand-in for ButtonArray of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here. It holds only the members that Form1 calls: the buttons of one
' control array, each at the index that the designer gives it.
Option Strict On
Option Explicit On
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class ButtonArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly Buttons As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.Button)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Button As System.Windows.Forms.Button, ByVal Index As Short)
            Buttons(Index) = Button
        End Sub

        Public Function Count() As Short
            Return CShort(Buttons.Count)
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.Button
            Get
                Return Buttons(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
