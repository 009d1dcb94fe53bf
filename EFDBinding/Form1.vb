''' <summary>
''' Loads all customers from a single Entity Framework context into a combo box kept for the form's
''' lifetime. Choosing a customer fills the orders grid and count label. Clicking an order row opens
''' Form2 with that row's order ID.
''' </summary>
Public Class Form1
    Dim db As New NORTHWNDEntities1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboCustomers.ValueMember = "CustomerID"
        cboCustomers.DisplayMember = "ContactName"
        ' Setting DataSource can raise SelectedIndexChanged, so the members are set first and
        ' SelectedValue yields CustomerID.
        cboCustomers.DataSource = (From p In db.Customers).ToList

    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomers.SelectedIndexChanged
        Dim idc As String = ""
        db.ContextOptions.LazyLoadingEnabled = True

        Try
            idc = cboCustomers.SelectedValue

            If idc <> String.Empty Then

                Dim oQuery = (From p In db.Orders Where p.Customers.CustomerID = idc Select p.OrderID, p.OrderDate, p.Freight, p.ShipCountry)

                gdvOrders.DataSource = oQuery.ToList
                ' Count sends a second query to the database rather than counting the list.
                lblPedidos.Text = oQuery.Count


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub gdvOrders_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gdvOrders.CellClick
        ' Clicks on the header row report RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 holds OrderID because the projection lists it first.
        Dim idp As Integer = Convert.ToInt32(gdvOrders.Rows(e.RowIndex).Cells(0).Value)
        Dim f2 As New Form2(idp)
        f2.Show()
    End Sub

    Private Sub ClientesPedidosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesPedidosToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
