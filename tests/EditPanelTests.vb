''' <summary>
''' Exercises the edit panels that open over the lists OpenWithLists fills: item 1 (Milk, Lait) and
''' item 2 (Bread, Pain), with one price record each and one user-defined record of item 2. Button17
''' opens the item panel for the selected ListView1 row, and that item's price records show in
''' ListView5. Each test selects a row, changes text boxes, presses a panel's add, save or cancel
''' button, and reads the lists back.
''' </summary>
Public Class EditPanelTests
    <Fact>
    Public Sub AddNewItemRefusesTheItemInRowZero()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(1).Selected = True
            ' Item 2 is opened so that the panel is showing. Typing 000001, the number of the item
            ' in row zero, and pressing Button11 must then add nothing.
            Form.Button17.PerformClick()
            Form.TextBox2.Text = "000001"
            ' OK is queued for the message the refused add is expected to raise; the count staying
            ' at two shows that no row was added.
            AnswerDialog("OK")
            Form.Button11.PerformClick()
            Assert.Equal(2, Form.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AddedItemKeepsItsAlternateLanguageAndOpensForEdit()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(1).Selected = True
            Form.Button17.PerformClick()
            ' Item 9 is new, so Button11 adds it with the alternate description Neuf.
            Form.TextBox2.Text = "000009" : Form.TextBox12.Text = "Neuf"
            Form.Button11.PerformClick()
            ' After Button4 closes the panel, the new item is row 2, and reopening it must still
            ' show Neuf.
            Form.Button4.PerformClick()
            Form.ListView1.Items(1).Selected = False
            Form.ListView1.Items(2).Selected = True
            Form.Button17.PerformClick()
            Assert.Equal("Neuf", Form.TextBox12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewUserDefinedRecordCountsRowZero()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView3.Items(0).Selected = True
            Form.TextBox27.Text = "6"
            ' The new record is expected to take number 02, one past the existing 01 record, and
            ' to belong to item 000002.
            Form.Button10.PerformClick()
            Assert.Equal(2, Form.ListView3.Items.Count)
            Assert.Equal("000002|02|6", Form.ListView3.Items(1).SubItems(0).Text & "|" & Form.ListView3.Items(1).SubItems(1).Text & "|" & Form.ListView3.Items(1).SubItems(4).Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveUpdateSignsEachPriceByTheCheckBoxBesideIt()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView2.Items(0).Selected = True
            Form.TextBox18.Text = "0.40" : Form.TextBox19.Text = "0.90" : Form.TextBox20.Text = "2" : Form.TextBox21.Text = "1.50"
            ' Only CheckBox3 is checked, and only the value 2 comes out with a minus. So 0.40,
            ' 0.90 and 1.50 each gain a plus, while the checked box turns 2 into 2-.
            Form.CheckBox3.Checked = True
            Form.Button6.PerformClick()
            Dim Row As ListViewItem = Form.ListView2.Items(0)
            Assert.Equal(New String() {"0.40+", "0.90+", "2-", "1.50+"}, New String() {Row.SubItems(4).Text, Row.SubItems(5).Text, Row.SubItems(6).Text, Row.SubItems(7).Text})
        End Using
    End Sub

    <Fact>
    Public Sub EditAndSaveKeepsTheAlternateLanguageDescription()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(0).Selected = True
            Form.Button17.PerformClick()
            ' Lait is item 1's alternate description; after Button5 saves the item, column 10 must
            ' still hold it.
            Assert.Equal("Lait", Form.TextBox12.Text)
            Form.Button5.PerformClick()
            Assert.Equal("Lait", Form.ListView1.Items(0).SubItems(10).Text)
        End Using
    End Sub

    <Fact>
    Public Sub PriceRecordAddedDuringAnItemEditIsSavedWithTheItem()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(0).Selected = True
            Form.Button17.PerformClick()
            Form.ListView5.Items(0).Selected = True
            ' While item 1 is open, a record described Crate is added through ListView5 with
            ' Button12 and saved with Button6. After Button5 saves the item, ListView2 must show
            ' that record as its third row.
            Form.TextBox14.Text = "000001" : Form.TextBox17.Text = "Crate"
            Form.Button12.PerformClick()
            Form.Button6.PerformClick()
            Form.Button5.PerformClick()
            Assert.Equal(3, Form.ListView2.Items.Count)
            Assert.Equal("Crate", Form.ListView2.Items(2).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelEditClosesEachPanelWithoutAChange()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(1).Selected = True
            Form.Button17.PerformClick()
            Form.TextBox5.Text = "Changed"
            ' Button4 cancels the item panel, Button7 the price panel and Button8 the user-defined
            ' panel. None of the typed changes may reach its list.
            Form.Button4.PerformClick()
            Assert.False(Form.GroupBox1.Visible)
            ' Cancelling the item panel also leaves ListView5 and ListView4 empty.
            Assert.Equal(0, Form.ListView5.Items.Count + Form.ListView4.Items.Count)
            Form.ListView2.Items(0).Selected = True
            Form.TextBox17.Text = "Changed"
            Form.Button7.PerformClick()
            Form.ListView3.Items(0).Selected = True
            Form.TextBox26.Text = "Changed"
            Form.Button8.PerformClick()
            Assert.False(Form.GroupBox2.Visible Or Form.GroupBox3.Visible)
            Assert.Equal("Bread|Bottle|Shelf", Form.ListView1.Items(1).SubItems(3).Text & "|" & Form.ListView2.Items(0).SubItems(3).Text & "|" & Form.ListView3.Items(0).SubItems(3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditSelectedItemOnAnEmptyPriceBookOpensNothing()
        ' FillDb with no inserts leaves all three tables empty, so Button17 finds no row to open.
        FillDb("sncdb/SNCENTDB.mdb")
        Using Form As Project1.Form1 = OpenForm()
            Form.Button15.PerformClick()
            Form.Button17.PerformClick()
            Assert.False(Form.GroupBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EditSelectedItemOpensTheNextItemAfterAPriceRecordWasSaved()
        Using Form As Project1.Form1 = OpenWithLists()
            Form.ListView1.Items(1).Selected = True
            Form.Button17.PerformClick()
            Form.ListView5.Items(0).Selected = True
            ' Item 2's price record gets retail 1.30+ and is saved, then the item itself is saved.
            ' Opening item 1 next must show item 1's own Bottle record in ListView5, while item
            ' 2's row in ListView2 keeps 1.30+.
            Form.TextBox19.Text = "1.30+"
            Form.Button6.PerformClick()
            Form.Button5.PerformClick()
            Form.ListView1.Items(1).Selected = False
            Form.ListView1.Items(0).Selected = True
            Form.Button17.PerformClick()
            Assert.Equal("Bottle", Form.ListView5.Items(0).SubItems(3).Text)
            Assert.Equal("1.30+", Form.ListView2.Items(1).SubItems(5).Text)
        End Using
    End Sub
End Class
