' Stand-in for the outside framework's standard form: Save and Undo act on its primary business
' object, after an edit still open in a grid of the form has been ended.
Namespace UI.Windows.Forms

    Public Class StandardForm
        Inherits System.Windows.Forms.Form

        Public Property PrimaryBusinessObject As Business.BusinessLayer

        Public Sub Save()
            EndGridEdits(Me)
            PrimaryBusinessObject.Save()
        End Sub

        Public Sub Undo()
            EndGridEdits(Me)
            PrimaryBusinessObject.Undo()
        End Sub

        Private Shared Sub EndGridEdits(ByVal parent As Control)
            For Each child As Control In parent.Controls
                If TypeOf child Is DataGridView Then DirectCast(child, DataGridView).EndEdit()
                EndGridEdits(child)
            Next
        End Sub

    End Class

End Namespace
