''' <summary>
''' Checks the form's first screen, and the three commands called on DE1, after which its recordsets
''' hold the rows FillDb inserted into sncdb/SNCENTDB.mdb.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensOnTheDataSourceScreen()
        Using Form As Project1.Form1 = OpenForm()
            Assert.True(Form.GroupBox4.Visible)
            Assert.True(Form.Button14.Visible)
            Assert.True(Form.Button15.Visible)
            Assert.Equal("Get Data from Database", Form.Button15.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DataEnvironmentCommandsReadEveryRow()
        FillDb("sncdb/SNCENTDB.mdb", "INSERT INTO ItemHeader(ItemNumber, UPCCode, ItemDescription) VALUES (7, '000000000070', 'Milk'), (8, '000000000080', 'Tea')", _
               "INSERT INTO RetailPrice(ItemNumber, SPRetail) VALUES ('7', '1.10+')", _
               "INSERT INTO UserDefinedSupRecords(ItemNumber, UserDefinedFieldValue) VALUES ('8', 'Shelf 2')")
        Project1.DE1.CMItemHeader()
        Project1.DE1.CMRetailPrice()
        Project1.DE1.CMUserDefine()
        Dim rs As ADODB.Recordset = Project1.DE1.rsCMItemHeader
        ' Both ItemHeader rows come back in the order inserted, 7 then 8, and EOF follows the
        ' second.
        Assert.Equal(2, rs.RecordCount)
        Assert.Equal("Milk", rs.Fields("ItemDescription").Value)
        rs.MoveNext()
        Assert.Equal(8L, CLng(rs.Fields("ItemNumber").Value))
        rs.MoveNext()
        Assert.True(rs.EOF)
        ' Each of the other two recordsets is read at its first row, the only row inserted into
        ' that table.
        Assert.Equal("1.10+", Project1.DE1.rsCMRetailPrice.Fields("SPRetail").Value)
        Assert.Equal("Shelf 2", Project1.DE1.rsCMUserDefine.Fields("UserDefinedFieldValue").Value)
    End Sub
End Class
