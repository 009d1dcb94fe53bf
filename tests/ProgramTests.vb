' The program's jobs, through Form1 as My.Application starts it, on the sample rows of stubs/mariadb.sh.
Public Class ProgramTests

    ''' <summary>
    ''' Searches child controls recursively by name and takes the first match; indexing an empty
    ''' result throws, so a missing control fails the test.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(f As Form, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Opened(name As String) As Form
        ' Takes the most recently opened form with that name, because the tests open Form2 and
        ' Form3 through Form1's actions.
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Name = name)
    End Function

    Private Shared Function Column(grid As DataGridView, name As String) As Object()
        ' Reads one column's values and skips the grid's blank new-row placeholder, so lengths
        ' count only bound rows.
        Return (From r In grid.Rows.Cast(Of DataGridViewRow)() Where Not r.IsNewRow Select r.Cells(name).Value).ToArray()
    End Function

    Private Shared Sub MenuClick(f As Form, item As String)
        ' Reaches entries under the "MenuToolStripMenuItem" drop-down and raises the same handler
        ' a user click would.
        CType(f.MainMenuStrip.Items("MenuToolStripMenuItem"), ToolStripMenuItem).DropDownItems(item).PerformClick()
    End Sub

    Private Shared Sub Invoke(target As Object, type As Type, method As String, ParamArray args As Object())
        ' Calls non-public instance methods by reflection, which lets tests reach both form event
        ' handlers and the grid's protected overrides.
        type.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    <Fact>
    Sub CustomersAreListedByContactNameWithCustomerIDAsValue()
        Using f As New Form1
            f.Show()
            Dim cbo = Find(Of ComboBox)(f, "cboCustomers")
            Assert.Equal(4, cbo.Items.Count)
            Assert.Equal("Maria Anders", cbo.Text)
            ' The combo shows contact names while SelectedValue holds the customer ID, and on load
            ' the first of the four customers is selected.
            Assert.Equal("ALFKI", cbo.SelectedValue)
        End Using
    End Sub

    <Fact>
    Sub TheSelectedCustomerShowsItsOrdersAndTheirCount()
        Using f As New Form1
            f.Show()
            Dim cbo = Find(Of ComboBox)(f, "cboCustomers")
            Dim grid = Find(Of DataGridView)(f, "gdvOrders")
            Assert.Equal({10643, 10692, 10702}, Column(grid, "OrderID").Cast(Of Integer)().OrderBy(Function(i) i))
            Assert.Equal("3", Find(Of Label)(f, "lblPedidos").Text)
            ' Switching to a customer with no orders must empty the grid and set the count label
            ' to zero.
            cbo.SelectedValue = "PARIS"
            Assert.Empty(Column(grid, "OrderID"))
            Assert.Equal("0", Find(Of Label)(f, "lblPedidos").Text)
        End Using
    End Sub

    <Fact>
    Sub ClickingAnOrderRowOpensForm2OnThatOrderAndAHeaderClickNone()
        Using f As New Form1
            f.Show()
            Find(Of ComboBox)(f, "cboCustomers").SelectedValue = "ANATR"
            Dim grid = Find(Of DataGridView)(f, "gdvOrders")
            Dim before = Application.OpenForms.Count
            ' Mono's grid raises no CellClick for a header, so that click goes to Form1's handler itself.
            Invoke(f, GetType(Form1), "gdvOrders_CellClick", grid, New DataGridViewCellEventArgs(0, -1))
            ' Row index -1 is the header row, and an unchanged open-form count shows that no Form2
            ' was opened.
            Assert.Equal(before, Application.OpenForms.Count)
            ' Cell (0, 0) is ANATR's first order row, here order 10308, so Form2 must open
            ' filtered to that order.
            Invoke(grid, GetType(DataGridView), "OnCellClick", New DataGridViewCellEventArgs(0, 0))
            Dim f2 = Opened("Form2")
            Dim order = Find(Of DataGridView)(f2, "gdvOrder")
            Assert.Equal({10308}, Column(order, "OrderID"))
            Assert.Equal({"México D.F."}, Column(order, "ShipCity"))
            f2.Close()
        End Using
    End Sub

    <Fact>
    Sub ClientesPedidosOpensForm3WithTheCustomersAndTheOrdersOfTheCurrentOne()
        Using f As New Form1
            f.Show()
            MenuClick(f, "ClientesPedidosToolStripMenuItem")
            Dim f3 = Opened("Form3")
            ' Form3 lists all four sample customers, and through the Orders data member the order
            ' grid shows only the current (first) customer's three orders.
            Assert.Equal(4, Column(Find(Of DataGridView)(f3, "gdvCustomers"), "CustomerID").Length)
            Assert.Equal({10643, 10692, 10702}, Column(Find(Of DataGridView)(f3, "gdvOrders"), "OrderID").Cast(Of Integer)().OrderBy(Function(i) i))
            f3.Close()
        End Using
    End Sub

    <Fact>
    Sub SairClosesForm1()
        ' There is no Using block because the Sair entry closes the form, and closing a shown form
        ' disposes it.
        Dim f As New Form1
        f.Show()
        MenuClick(f, "SairToolStripMenuItem")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub TheStartMakesForm1TheMainForm()
        ' The type name follows the root namespace EF_DBinding, and OnCreateMainForm is what
        ' My.Application runs at startup to set MainForm.
        Dim t = GetType(Form1).Assembly.GetType("EF_DBinding.My.MyApplication")
        Dim app = Activator.CreateInstance(t)
        Invoke(app, t, "OnCreateMainForm")
        Assert.IsType(Of Form1)(t.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
    End Sub

    <Fact>
    Sub ACustomerAddedWithAnOrderIsSavedAndReadBackThroughANewContext()
        Dim db As New NORTHWNDEntities1
        Dim c = Customers.CreateCustomers("TESTC", "Teste")
        db.AddToCustomers(c)
        Dim o = Orders.CreateOrders(0)
        o.Customers = c
        db.AddToOrders(o)
        ' SaveChanges inserts both rows and writes the database-generated OrderID back into o,
        ' which the next block checks against zero.
        db.SaveChanges()
        Try
            ' A new context reads from the database rather than the first context's cache, so this
            ' passes only if the order was really stored and linked.
            Dim back = (New NORTHWNDEntities1).Customers.First(Function(p) p.CustomerID = "TESTC")
            Assert.NotEqual(0, o.OrderID)
            Assert.Equal({o.OrderID}, back.Orders.Select(Function(p) p.OrderID))
        Finally
            ' The order is deleted before the customer it references, and the Finally block runs
            ' this cleanup even when an assertion fails.
            db.DeleteObject(o)
            db.DeleteObject(c)
            db.SaveChanges()
        End Try
    End Sub
End Class
