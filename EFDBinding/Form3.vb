''' <summary>
''' Binds master and detail: the customer grid drives the order grid, whose source follows the
''' current customer's Orders navigation property.
''' </summary>
Public Class Form3
    Dim db As New NORTHWNDEntities1

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsCustomers.DataSource = (From p In db.Customers).ToList
        bsOrders.DataSource = bsCustomers
        bsOrders.DataMember = "Orders"
        gdvCustomers.DataSource = bsCustomers
        gdvOrders.DataSource = bsOrders
    End Sub
End Class
