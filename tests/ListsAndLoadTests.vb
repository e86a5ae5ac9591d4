''' <summary>
''' Checks what clicking rows in the three lists does, and how Button3 loads the lists into
''' pricebook/PRICEBOOK.mdb. A click on a ListView1 row fills the lookup boxes and decides what
''' Button17 opens. A click on a ListView2 or ListView3 row opens that record's panel, and saving
''' the panel writes back to the selected row. The load test reads the database back with ReadDb
''' after the form is closed.
''' </summary>
Public Class ListsAndLoadTests
    <Fact>
    Public Sub ClickedItemIsTheOneEditSelectedItemOpens()
        ' Bread large also starts with B, so typing B alone cannot single out item 2; the click on
        ' row 1 must do that.
        Using Form As Project1.Form1 = OpenWithLists("Bread large")
            PressKey(Form.TB4, Keys.B)
            Form.TB4.Text = "B"
            Form.ListView1.Items(1).Selected = True
            Assert.Equal(New String() {"000002", "200", "000000000200", "Bread"}, New String() {Form.TB1.Text, Form.TB2.Text, Form.TB3.Text, Form.TB4.Text})
            Form.Button17.PerformClick()
            Assert.Equal("000002", Form.TextBox2.Text)
            ' ListView5 holds only item 2's price record, Loaf.
            Assert.Equal(1, Form.ListView5.Items.Count)
            Assert.Equal("Loaf", Form.ListView5.Items(0).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickedPriceRecordIsSavedAndAddedStraightToListView2()
        Using Form As Project1.Form1 = OpenWithLists()
            ' An item's Save Update first sends the panel's saves to ListView5; the click sends them back.
            Form.ListView1.Items(1).Selected = True
            Form.Button17.PerformClick()
            Form.Button5.PerformClick()
            Form.ListView2.Items(1).Selected = True
            Assert.True(Form.GroupBox2.Visible)
            Assert.Equal("Loaf", Form.TextBox17.Text)
            Form.TextBox17.Text = "Big loaf"
            ' Button6 writes Big loaf over row 1 of ListView2 and closes the panel.
            Form.Button6.PerformClick()
            Assert.Equal("Big loaf", Form.ListView2.Items(1).SubItems(3).Text)
            Assert.False(Form.GroupBox2.Visible)
            Form.ListView2.Items(1).Selected = False
            Form.ListView2.Items(0).Selected = True
            ' Button12 with a ListView2 row selected adds a third row to ListView2, while
            ' ListView5 keeps its one record.
            Form.Button12.PerformClick()
            Assert.Equal(3, Form.ListView2.Items.Count)
            Assert.Equal(1, Form.ListView5.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ClickedUserDefinedRecordIsSavedToListView3()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(1).Selected = True
            Form.Button17.PerformClick()
            Form.Button5.PerformClick()
            Form.ListView3.Items(0).Selected = True
            Assert.True(Form.GroupBox3.Visible)
            Assert.Equal("Shelf", Form.TextBox26.Text)
            Form.TextBox27.Text = "5"
            ' Button9 saves the panel into the selected ListView3 row.
            Form.Button9.PerformClick()
            Assert.Equal("5", Form.ListView3.Items(0).SubItems(4).Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadToDatabaseUpdatesItemsAndReplacesRecords()
        ' Before the load, the database holds item 1 as Old milk, item 9 as Kept, and a price
        ' record of item 9.
        FillDb("pricebook/PRICEBOOK.mdb", "INSERT INTO ItemHeader(ItemNumber, ItemDescription) VALUES (1, 'Old milk'), (9, 'Kept')", _
               "INSERT INTO RetailPrice(ItemNumber, SPdescription) VALUES ('000009', 'Gone')")
        Using Form As Project1.Form1 = OpenWithLists()
            Form.Button3.PerformClick()
            Form.ListView1.Items(0).Selected = True
            Form.Button17.PerformClick()
            Form.TextBox5.Text = "Milk 2L"
            Form.Button5.PerformClick()
            ' This second load comes after item 1 is renamed Milk 2L, so the database must end up
            ' holding the later text.
            Form.Button3.PerformClick()
            Assert.False(Form.GroupBox5.Visible)
            Assert.Equal("UserDefinedSupRecords", Form.Label1.Text)
            ' The labels are expected to show UserDefinedSupRecords and 1 after the load.
            Assert.Equal("1", Form.Label31.Text)
        End Using
        Dim Items As DataTable = ReadDb("pricebook/PRICEBOOK.mdb", "SELECT ItemNumber, ItemDescription, AL FROM ItemHeader ORDER BY ItemNumber")
        ' Item 1 is updated, item 2 is added with its alternate description Pain, and item 9 is
        ' kept: three rows.
        Assert.Equal(3, Items.Rows.Count)
        Assert.Equal("Milk 2L", Items.Rows(0)("ItemDescription"))
        Assert.Equal("Pain", Items.Rows(1)("AL"))
        Assert.Equal("Kept", Items.Rows(2)("ItemDescription"))
        Dim Prices As DataTable = ReadDb("pricebook/PRICEBOOK.mdb", "SELECT ItemNumber, SPdescription FROM RetailPrice ORDER BY ItemNumber")
        ' Item 9's Gone record is removed, and the two written records are stored under padded
        ' numbers such as 000001.
        Assert.Equal(2, Prices.Rows.Count)
        Assert.Equal("000001", Prices.Rows(0)("ItemNumber"))
        Assert.Equal("Loaf", Prices.Rows(1)("SPdescription"))
        Dim UserDefined As DataTable = ReadDb("pricebook/PRICEBOOK.mdb", "SELECT ItemNumber, UserDefinedFieldValue FROM UserDefinedSupRecords")
        Assert.Equal(1, UserDefined.Rows.Count)
        Assert.Equal("4", UserDefined.Rows(0)("UserDefinedFieldValue"))
    End Sub
End Class
