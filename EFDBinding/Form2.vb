''' <summary>
''' Shows one order's dates, freight and shipping fields in a grid; the constructor keeps the order
''' ID that the load query filters on.
''' </summary>
Public Class Form2
    Dim db As New NORTHWNDEntities1
    Dim idp As Integer

    Public Sub New(idp As Integer)
        InitializeComponent()
        Me.idp = idp
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        gdvOrder.DataSource = (From p In db.Orders Where p.OrderID = idp Select p.OrderID, p.OrderDate, p.RequiredDate, p.ShippedDate, p.Freight, p.ShipName, p.ShipAddress, p.ShipCity, p.ShipCountry).ToList
    End Sub
End Class
