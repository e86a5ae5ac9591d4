''' <summary>
''' Checks the lookup boxes TB1 to TB4, Enter handling in the item panel, RemoveZero, and the typed
''' DsHeader data set. A lookup test presses a key in a box before setting its text, as typing
''' would. A matching prefix fills all four boxes with that item's fields, and no match empties them
''' all.
''' </summary>
Public Class FindAndKeyTests
    <Fact>
    Public Sub UpcPrefixFindsTheItemThatEditSelectedItemOpens()
        Using Form As Project1.Form1 = OpenWithLists()
            PressKey(Form.TB3, Keys.D0)
            Form.TB3.Text = "0000000002"
            Assert.Equal(New String() {"000002", "200", "Bread"}, New String() {Form.TB1.Text, Form.TB2.Text, Form.TB4.Text})
            Form.TB3.Text = "9"
            ' 9 starts no UPC, so every box, TB3 included, is emptied.
            Assert.Equal("", Form.TB1.Text & Form.TB2.Text & Form.TB3.Text & Form.TB4.Text)
            ' Button17 still opens the item found earlier, even though the boxes are now empty.
            Form.Button17.PerformClick()
            Assert.Equal("000002", Form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FoundItemIsSavedToItsOwnRowAfterAPanelClearsTheLookupBoxes()
        Using Form As Project1.Form1 = OpenWithLists()
            PressKey(Form.TB3, Keys.D0)
            Form.TB3.Text = "0000000002"
            Form.Button17.PerformClick()
            Form.ListView5.Items(0).Selected = True
            ' Button6 on the price panel clears the lookup boxes. The found item's new
            ' description, Rye, must still land in its own row 1 and leave row 0 as Milk.
            Form.Button6.PerformClick()
            Form.TextBox5.Text = "Rye"
            Form.Button5.PerformClick()
            Assert.Equal("Milk|Rye", Form.ListView1.Items(0).SubItems(3).Text & "|" & Form.ListView1.Items(1).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub DescriptionPrefixFindsInAnyCaseAndNoMatchClears()
        Using Form As Project1.Form1 = OpenWithLists()
            PressKey(Form.TB4, Keys.B)
            ' The match ignores case, so bRE finds Bread, and TB3 is filled with the full
            ' twelve-digit UPC.
            Form.TB4.Text = "bRE"
            Assert.Equal("000002", Form.TB1.Text)
            Assert.Equal("000000000200", Form.TB3.Text)
            Form.TB4.Text = "Cheese"
            Assert.Equal("", Form.TB1.Text & Form.TB2.Text & Form.TB3.Text & Form.TB4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnterMovesToTheNextBoxAndTheLastWrapsToTheFirst()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(0).Selected = True
            Form.Button17.PerformClick()
            PressKey(Form.TextBox2, Keys.Enter)
            Assert.True(Form.TextBox3.Focused)
            ' TextBox12 is the last box, so Enter there wraps focus back to TextBox2.
            PressKey(Form.TextBox12, Keys.Enter)
            Assert.True(Form.TextBox2.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveZeroKeepsTheLastDigit()
        Using Form As New Project1.Form1()
            ' Leading zeros are dropped, with the result read from PassNewString. A string of only
            ' zeros keeps one, so 000 gives 0.
            Form.RemoveZero("0120")
            Assert.Equal("120", Form.PassNewString)
            Form.RemoveZero("000")
            Assert.Equal("0", Form.PassNewString)
        End Using
    End Sub

    <Fact>
    Public Sub TypedItemHeaderFindsClonesAndRoundTripsThroughXml()
        Dim Data As New Project1.DsHeader()
        ' Arguments follow the typed table's column order; the item number 1 is the sixth.
        Data.ItemHeader.AddItemHeaderRow("A", "Lait", "03", "001", "Milk", 1, "1", "100", "002", "000000000100", "01")
        Assert.Equal("Milk", Data.ItemHeader.FindByItemNumber(1).ItemDescription)
        Assert.Null(Data.ItemHeader.FindByItemNumber(2))
        ' A second row with item number 1 clashes with the key that FindByItemNumber uses, so
        ' ConstraintException is raised.
        Assert.Throws(Of ConstraintException)(Sub() Data.ItemHeader.AddItemHeaderRow("A", "", "", "", "Again", 1, "", "", "", "", ""))
        ' Clone copies the schema without rows.
        Dim Copy As Project1.DsHeader = CType(Data.Clone(), Project1.DsHeader)
        Assert.Equal(0, Copy.ItemHeader.Count)
        Dim Xml As New IO.StringWriter()
        ' WriteSchema puts the schema into the XML, so Back reads the columns along with the rows.
        Data.WriteXml(Xml, XmlWriteMode.WriteSchema)
        Dim Back As New Project1.DsHeader()
        Back.ReadXml(New IO.StringReader(Xml.ToString()))
        Assert.Equal("Lait", Back.ItemHeader.FindByItemNumber(1).AL)
    End Sub
End Class
