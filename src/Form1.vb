''' <summary>
''' A Windows form for browsing and editing customer records held in the Customers business object,
''' which loads rows when the form is built. The four navigation links each pass one
''' BusinessNavigationDirection value to Customers.Navigate. Customers then raises Navigated, and
''' the handler writes CurrentRowIndex into lblRowIndex. The save and undo links call the form's own
''' Save and Undo rather than calling Customers directly.
''' </summary>
Public Class Form1

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so rows load only once the designer-built components
        ' exist.
        Me.Customers.FillTop100()

    End Sub

    Private Sub lnkSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSave.LinkClicked

        Me.Save()

    End Sub

    Private Sub lnkUndo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUndo.LinkClicked

        Me.Undo()

    End Sub

    Private Sub Customers_Navigated(ByVal e As MicroFour.StrataFrame.Business.NavigatedEventArgs) Handles Customers.Navigated

        ' This handler runs after every navigation, including those from the four link handlers,
        ' so the label follows the current row.
        lblRowIndex.Text = Customers.CurrentRowIndex.ToString()

    End Sub

    Private Sub lnkGoBottom_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGoBottom.LinkClicked

        Customers.Navigate(MicroFour.StrataFrame.Business.BusinessNavigationDirection.GoBottom)

    End Sub

    Private Sub lnkPrevious_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevious.LinkClicked

        Customers.Navigate(MicroFour.StrataFrame.Business.BusinessNavigationDirection.GoPrevious)

    End Sub

    Private Sub lnkNext_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNext.LinkClicked

        Customers.Navigate(MicroFour.StrataFrame.Business.BusinessNavigationDirection.GoNext)

    End Sub

    Private Sub lnkGoTop_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGoTop.LinkClicked

        Customers.Navigate(MicroFour.StrataFrame.Business.BusinessNavigationDirection.GoTop)

    End Sub
End Class
