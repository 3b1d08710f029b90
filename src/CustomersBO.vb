''' <summary>
''' The customers business object: the rows of the Customers table.
''' </summary>
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.Business.BusinessLayer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    ''' <summary>
    ''' Fills the object with the first 100 customers in cust_pk order.
    ''' </summary>
    Public Sub FillTop100()
        Me.FillDataTable("SELECT * FROM Customers ORDER BY cust_pk LIMIT 100")
    End Sub

End Class
