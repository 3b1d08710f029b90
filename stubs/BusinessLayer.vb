' Stand-in for the outside framework's business layer: a component that holds the rows of a
' query read from PostgreSQL through Npgsql, keeps a current row, and writes changes back on Save.
Namespace Business

    Public Enum BusinessNavigationDirection
        GoTop
        GoPrevious
        GoNext
        GoBottom
    End Enum

    Public Class NavigatedEventArgs
        Inherits EventArgs
    End Class

    Public Class BusinessLayer
        Inherits Component

        Private _adapter As NpgsqlDataAdapter
        Private _currentRowIndex As Integer = -1

        ''' <summary>Raised after the current row was moved.</summary>
        Public Event Navigated(ByVal e As NavigatedEventArgs)

        ' Heard by the binding sources that present this object's rows.
        Friend Event CurrentDataTableReplaced()
        Friend Event CurrentRowMoved()
        Friend Event EndingEdits()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ParentContainer As ContainerControl

        Public Property SynchronizingObject As ISynchronizeInvoke

        Friend Property CurrentDataTable As New DataTable()

        Public ReadOnly Property CurrentRowIndex As Integer
            Get
                Return _currentRowIndex
            End Get
        End Property

        ''' <summary>Replaces the rows with those of the query; the first becomes the current row.</summary>
        Protected Sub FillDataTable(ByVal sql As String)
            Dim table As New DataTable()
            _adapter = New NpgsqlDataAdapter(sql, Data.DataLayer.ConnectionString)
            _adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            ' The builder gives the adapter the insert, update and delete commands that Save uses.
            Dim builder As New NpgsqlCommandBuilder(_adapter)
            _adapter.Fill(table)
            CurrentDataTable = table
            _currentRowIndex = If(table.DefaultView.Count > 0, 0, -1)
            RaiseEvent CurrentDataTableReplaced()
        End Sub

        Public Sub Navigate(ByVal direction As BusinessNavigationDirection)
            Dim index As Integer
            Select Case direction
                Case BusinessNavigationDirection.GoTop
                    index = 0
                Case BusinessNavigationDirection.GoPrevious
                    index = _currentRowIndex - 1
                Case BusinessNavigationDirection.GoNext
                    index = _currentRowIndex + 1
                Case Else
                    index = CurrentDataTable.DefaultView.Count - 1
            End Select
            MoveTo(Math.Min(Math.Max(index, 0), CurrentDataTable.DefaultView.Count - 1))
        End Sub

        ''' <summary>Follows a binding source whose current record was moved by a control.</summary>
        Friend Sub MoveFromBindingSource(ByVal index As Integer)
            If index <> _currentRowIndex Then MoveTo(index)
        End Sub

        Private Sub MoveTo(ByVal index As Integer)
            _currentRowIndex = index
            RaiseEvent CurrentRowMoved()
            RaiseEvent Navigated(New NavigatedEventArgs())
        End Sub

        ''' <summary>Writes the rows changed, added or deleted since the last fill or save.</summary>
        Public Sub Save()
            RaiseEvent EndingEdits()
            _adapter.Update(CurrentDataTable)
        End Sub

        ''' <summary>Throws away what was not saved.</summary>
        Public Sub Undo()
            RaiseEvent EndingEdits()
            CurrentDataTable.RejectChanges()
        End Sub

    End Class

End Namespace
