''' <summary>
''' Runs against the configured PostgreSQL database; the constructor copies its connection string
''' into the shared business layer, which Form1 needs before it is shown. One test inserts three
''' customers and collects their returned cust_pk keys, then expects the combo to show those names
''' in insert order and expects selecting index 1 to yield the second key. The other expects
''' clicking Button1 to dispose the form.
''' </summary>
Public Class Form1Tests
    Public Sub New()
        MicroFour.StrataFrame.Business.BusinessLayer.ConnectionString = Settings.Default.ConnectionString
    End Sub

    <Fact>
    Public Sub ComboListsTheCustomersWithTheirKeys()
        Dim names = {"Rossi", "Bianchi", "Verdi"}
        Dim keys As New List(Of Object)
        Using connection As New NpgsqlConnection(Settings.Default.ConnectionString)
            connection.Open()
            For Each name In names
                Dim insert As New NpgsqlCommand("INSERT INTO Customers (cust_LastName) VALUES (@name) RETURNING cust_pk", connection)
                insert.Parameters.AddWithValue("name", name)
                keys.Add(insert.ExecuteScalar())
            Next
        End Using
        Using form As New Form1()
            form.Show()
            Dim combo = form.UiComboBox1
            Assert.Equal(names, combo.Items.Cast(Of Object)().Select(Function(item) combo.GetItemText(item)))
            combo.SelectedIndex = 1
            Assert.Equal(keys(1), combo.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form As New Form1()
        form.Show()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
