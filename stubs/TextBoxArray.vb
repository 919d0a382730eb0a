' Stand-in for the VB6 compatibility library's TextBoxArray, which is not to be had on this machine.
' It holds only what the form designers and f5_write call: a control array of text boxes keyed by
' the index that SetIndex gives each box, read back through the default Item property.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class TextBoxArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly boxes As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.TextBox)

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal box As System.Windows.Forms.TextBox, ByVal index As Short)
            boxes(index) = box
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As System.Windows.Forms.TextBox
            Get
                Return boxes(index)
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
