' Stand-in for the outside framework's binding source: it presents the rows of a business object
' to bound controls, and its current record and the business object's current row move together.
Namespace Business

    Public Class BusinessBindingSource
        Inherits BindingSource

        Private WithEvents _businessObject As BusinessLayer
        Private _replacingDataSource As Boolean

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property ParentForm As Form

        Public Property BusinessObject As BusinessLayer
            Get
                Return _businessObject
            End Get
            Set(ByVal value As BusinessLayer)
                _businessObject = value
                BusinessObject_CurrentDataTableReplaced()
            End Set
        End Property

        Protected Overrides Sub OnPositionChanged(ByVal e As EventArgs)
            MyBase.OnPositionChanged(e)
            ' While the rows are swapped, the position passes through values that are no move.
            If _businessObject IsNot Nothing AndAlso Not _replacingDataSource Then _businessObject.MoveFromBindingSource(Position)
        End Sub

        Private Sub BusinessObject_CurrentDataTableReplaced() Handles _businessObject.CurrentDataTableReplaced
            _replacingDataSource = True
            DataSource = _businessObject.CurrentDataTable
            _replacingDataSource = False
            Position = _businessObject.CurrentRowIndex
        End Sub

        Private Sub BusinessObject_CurrentRowMoved() Handles _businessObject.CurrentRowMoved
            Position = _businessObject.CurrentRowIndex
        End Sub

        Private Sub BusinessObject_EndingEdits() Handles _businessObject.EndingEdits
            EndEdit()
        End Sub

    End Class

End Namespace
