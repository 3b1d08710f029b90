' Stand-ins for the outside framework's label, link label and group box: the Windows Forms
' controls with the two properties that the form's designer sets.
Namespace UI.Windows.Forms

    Public Class Label
        Inherits System.Windows.Forms.Label

        Public Property ParentContainer As ContainerControl

        Public Property IgnoreManageReadOnlyState As Boolean

    End Class

    Public Class LinkLabel
        Inherits System.Windows.Forms.LinkLabel

        Public Property ParentContainer As ContainerControl

        Public Property IgnoreManageReadOnlyState As Boolean

    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox

        Public Property ParentContainer As ContainerControl

        Public Property IgnoreManageReadOnlyState As Boolean

    End Class

End Namespace
