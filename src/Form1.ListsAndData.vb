' Holds an item's records in three main lists: ListView1 for headers, ListView2 for prices and
' ListView3 for user-defined values. It moves them between the database, fixed-width record files
' and edit panels. Rows come in from recordsets (Button15) or an H/P/U line file (Button14)
' through AddRow, go out to a file through WriteRecords (Button13), and go back to the database
' through Button3. The field-name and width arrays fix each list's column order on all of these
' paths. Typing in TB3 or TB4 runs a lookup that picks iSetListNum, which Button17 opens in
' GroupBox1 while copying the item's price and user-defined rows into ListView5 and ListView4.
' Selecting in ListView2 or ListView5 fills GroupBox2, and selecting in ListView3 or ListView4
' fills GroupBox3, with bToListView5 and bToListView4 recording which list the row came from.
Partial Friend Class Form1
	''' <summary>
	''' Which search box the user last pressed a key in. A value of 3 or 4 lets that box's
	''' TextChanged lookup run, and any other value stops both lookups: the 2 from TB2, or the 0 set
	''' before code fills the boxes.
	''' </summary>
	Public iBoxNum As Integer

    ''' <summary>
    ''' While True, the ListView5 and ListView4 selection handlers return at once, so emptying or
    ''' refilling those lists opens no panel on a row that is being removed.
    ''' </summary>
    Public bEmptyingListView5 As Boolean
    Public bEmptyingListView4 As Boolean

    ''' <summary>
    ''' Item number of the user-defined row last opened in GroupBox3, from ListView4 or ListView3,
    ''' kept apart from TextBox23, whose text the user may then change.
    ''' </summary>
    Public sSetText23 As String
    ''' <summary>
    ''' Result of RemoveZero, which returns Nothing and leaves its stripped string here.
    ''' </summary>
    Public PassNewString As String
 
    Private Sub TB2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB2.KeyDown
        ' A key in TB2 turns off any TB3 or TB4 lookup left armed, since no lookup runs for 2.
        iBoxNum = 2
    End Sub

    ''' <summary>
    ''' Opens the chosen ListView1 row in GroupBox1 and rebuilds ListView5 and ListView4 from the
    ''' price and user-defined rows whose trimmed item number equals that row's.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' A record cannot be reopened while an entry's panel (GroupBox2) is open, and an empty list has
        ' none to open.
        If GroupBox2.Visible = True Then Exit Sub
        If ListView1.Items.Count = 0 Then Exit Sub
        ' The item is chosen: the panels that empty TB1 to TB4 later run no lookup that moves iSetListNum.
        iBoxNum = 0

        GroupBox1.Visible = True
        Refresh()
        ' This reads the row chosen by the last TB3 or TB4 lookup or ListView1 click. It needs 11
        ' columns in ListView1.
        TextBox2.Text = ListView1.Items(iSetListNum).SubItems(0).Text
        TextBox3.Text = ListView1.Items(iSetListNum).SubItems(1).Text
        TextBox4.Text = ListView1.Items(iSetListNum).SubItems(2).Text
        TextBox5.Text = ListView1.Items(iSetListNum).SubItems(3).Text
        TextBox6.Text = ListView1.Items(iSetListNum).SubItems(4).Text
        TextBox7.Text = ListView1.Items(iSetListNum).SubItems(5).Text
        TextBox8.Text = ListView1.Items(iSetListNum).SubItems(6).Text
        ComboBox2.Text = ListView1.Items(iSetListNum).SubItems(7).Text
        TextBox10.Text = ListView1.Items(iSetListNum).SubItems(8).Text
        ComboBox3.Text = ListView1.Items(iSetListNum).SubItems(9).Text
        TextBox12.Text = ListView1.Items(iSetListNum).SubItems(10).Text

        Dim i As Integer
        Dim Item As ListViewItem
        i = 0

        ' As in Button4, neither handler opens a record while its list is emptied.
        bEmptyingListView5 = True : bEmptyingListView4 = True
        Do While (ListView5.Items.Count <> 0)
            ListView5.Items.RemoveAt(0)
        Loop


        ' Each matching ListView2 row is copied with its nine columns, plus a tenth holding its
        ' index i in ListView2, which ties the copy to its source row. The same i is passed as the
        ' image index.
        Do While i < ListView2.Items.Count
            If (StrComp(ListView2.Items(i).SubItems(0).Text.Trim(), ListView1.Items(iSetListNum).SubItems(0).Text.Trim())) = 0 Then

                Item = ListView5.Items.Add(ListView2.Items(i).SubItems(0).Text, i)
                Item.SubItems.Add(ListView2.Items(i).SubItems(1).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(2).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(3).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(4).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(5).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(6).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(7).Text)
                Item.SubItems.Add(ListView2.Items(i).SubItems(8).Text)
                Item.SubItems.Add(CStr(i))
            End If
            i = i + 1
        Loop


        ' ListView5 is full, so its handler may run again; ListView4 stays guarded until it is
        ' rebuilt too.
        i = 0
        bEmptyingListView5 = False

        Do While (ListView4.Items.Count <> 0)
            ListView4.Items.RemoveAt(0)
        Loop

        ' User-defined rows copy five columns and add their ListView3 index as a sixth.
        Do While i < ListView3.Items.Count
            If (StrComp(ListView3.Items(i).SubItems(0).Text.Trim(), ListView1.Items(iSetListNum).SubItems(0).Text.Trim())) = 0 Then
                Item = ListView4.Items.Add(ListView3.Items(i).SubItems(0).Text, i)
                Item.SubItems.Add(ListView3.Items(i).SubItems(1).Text)
                Item.SubItems.Add(ListView3.Items(i).SubItems(2).Text)
                Item.SubItems.Add(ListView3.Items(i).SubItems(3).Text)
                Item.SubItems.Add(ListView3.Items(i).SubItems(4).Text)
                Item.SubItems.Add(CStr(i))
            End If
            i = i + 1
        Loop
        bEmptyingListView4 = False
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Prefix lookup on the UPC column (column 2). The first ListView1 row whose trimmed UPC begins
    ''' with the trimmed typed text fills TB1, TB2 and TB4 and becomes iSetListNum. Typing "0123"
    ''' picks the first row with a UPC such as "012345678901". An empty box has length 0, so Mid
    ''' gives "" and the first row matches.
    ''' </summary>
    Private Sub TB3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB3.TextChanged
        If iBoxNum <> 3 Then Exit Sub
        Dim sTypedText As String
        Dim sGetLeft As String
        Dim iCtr As Integer
        iCtr = 0
        Do While iCtr < ListView1.Items.Count
            sTypedText = TB3.Text.Trim()
            sGetLeft = Mid(ListView1.Items(iCtr).SubItems(2).Text.Trim(), 1, Len(sTypedText))
            If StrComp(sTypedText, sGetLeft) = 0 Then
                TB1.Text = ListView1.Items(iCtr).SubItems(0).Text.Trim()
                TB2.Text = ListView1.Items(iCtr).SubItems(1).Text.Trim()
                ' Setting TB4 raises TB4_TextChanged, which returns at once because iBoxNum is 3.
                TB4.Text = ListView1.Items(iCtr).SubItems(3).Text.Trim()
                iSetListNum = iCtr
                GoTo Out
            End If
            iCtr = iCtr + 1
        Loop
        ' No match: iBoxNum 0 keeps the emptied box from running its lookup again on the blank text.
        iBoxNum = 0
        TB1.Text = ""
        TB2.Text = ""
        TB3.Text = ""
        TB4.Text = ""
Out:

    End Sub

    ''' <summary>
    ''' Same lookup on the description column (column 3), except that LCase on both sides makes the
    ''' prefix match ignore case: "cola" finds a row described "Cola 2L".
    ''' </summary>
    Private Sub TB4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB4.TextChanged

        If iBoxNum <> 4 Then Exit Sub
        Dim sTypedText As String
        Dim sGetLeft As String
        Dim iCtr As Integer
        iCtr = 0
        Do While iCtr < ListView1.Items.Count
            sTypedText = TB4.Text.Trim()
            sGetLeft = Mid(ListView1.Items(iCtr).SubItems(3).Text.Trim(), 1, Len(sTypedText))
            If StrComp(LCase(sTypedText), LCase(sGetLeft)) = 0 Then
                TB1.Text = ListView1.Items(iCtr).SubItems(0).Text.Trim()
                TB2.Text = ListView1.Items(iCtr).SubItems(1).Text.Trim()
                ' Setting TB3 raises TB3_TextChanged, which returns at once because iBoxNum is 4.
                TB3.Text = ListView1.Items(iCtr).SubItems(2).Text.Trim()
                iSetListNum = iCtr
                GoTo Out
            End If
            iCtr = iCtr + 1
        Loop
        ' No match: iBoxNum 0 keeps the emptied box from running its lookup again on the blank text.
        iBoxNum = 0
        TB1.Text = ""
        TB2.Text = ""
        TB3.Text = ""
        TB4.Text = ""
Out:

    End Sub

    Private Sub TB4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB4.KeyDown
        iBoxNum = 4
    End Sub

    Private Sub TB3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB3.KeyDown
        iBoxNum = 3
    End Sub


    ''' <summary>
    ''' Strips leading "0" characters but never the last character. The loop stops before the final
    ''' position, and out: takes the rest from the first non-zero or the last position. "00120"
    ''' gives "120", "000" gives "0", and "" gives "".
    ''' </summary>
    Public Function RemoveZero(ByVal sGetString As String) As Object
        Dim iGetCTR As Integer
        Dim sGetNum As String
        Dim sStripped As String
        sStripped = sGetString
        iGetCTR = 1
        Do While iGetCTR < Len(sGetString)
            sGetNum = Mid(sGetString, iGetCTR, 1)
            If StrComp(sGetNum, "0") <> 0 Then GoTo out
            ' Len(sStripped) as the length always reaches the end, since the text left from
            ' iGetCTR is never longer than sStripped.
            sStripped = Mid(sGetString, iGetCTR, Len(sStripped))
            iGetCTR = iGetCTR + 1
        Loop
out:
        sStripped = Mid(sGetString, iGetCTR, Len(sStripped))
        PassNewString = sStripped
        Return Nothing
    End Function

    Private Sub ListView5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView5.SelectedIndexChanged
        If bEmptyingListView5 = True Then Exit Sub
        ' True marks the price panel as holding a ListView5 copy; ListView2's handler sets it
        ' False.
        bToListView5 = True
        GroupBox2.Visible = True
        GroupBox2.Refresh()
        ' Clearing the selection also raises this event; then the index is left as it was and the
        ' panel is refilled from the row last chosen.
        If ListView5.SelectedIndices.Count > 0 Then
            iSetListNum5 = ListView5.SelectedIndices(0)
        End If
        TextBox14.Text = ListView5.Items(iSetListNum5).SubItems(0).Text
        TextBox15.Text = ListView5.Items(iSetListNum5).SubItems(1).Text
        TextBox16.Text = ListView5.Items(iSetListNum5).SubItems(2).Text
        TextBox17.Text = ListView5.Items(iSetListNum5).SubItems(3).Text
        TextBox18.Text = ListView5.Items(iSetListNum5).SubItems(4).Text
        TextBox19.Text = ListView5.Items(iSetListNum5).SubItems(5).Text
        TextBox20.Text = ListView5.Items(iSetListNum5).SubItems(6).Text
        TextBox21.Text = ListView5.Items(iSetListNum5).SubItems(7).Text
        TextBox22.Text = ListView5.Items(iSetListNum5).SubItems(8).Text
        TextBox14.Focus()
        GroupBox1.Visible = False
        Refresh()
    End Sub

    Private Sub ListView4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView4.SelectedIndexChanged
        If bEmptyingListView4 = True Then Exit Sub
        GroupBox3.BringToFront()
        GroupBox3.Visible = True
        ' True marks the user-defined panel as holding a ListView4 copy; ListView3's handler sets
        ' it False.
        bToListView4 = True
        GroupBox3.Refresh()
        If ListView4.SelectedIndices.Count > 0 Then
            iSetListNum4 = ListView4.SelectedIndices(0)
        End If
        TextBox23.Text = ListView4.Items(iSetListNum4).SubItems(0).Text
        sSetText23 = TextBox23.Text
        TextBox24.Text = ListView4.Items(iSetListNum4).SubItems(1).Text
        ComboBox1.Text = ListView4.Items(iSetListNum4).SubItems(2).Text
        TextBox26.Text = ListView4.Items(iSetListNum4).SubItems(3).Text
        TextBox27.Text = ListView4.Items(iSetListNum4).SubItems(4).Text
        TextBox23.Focus()
    End Sub

    ''' <summary>
    ''' Closes the record panel. It empties both copy lists with their handlers held off by the
    ''' flags, then blanks the four search boxes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        bEmptyingListView4 = True
        bEmptyingListView5 = True
        Do While (ListView5.Items.Count <> 0)
            ListView5.Items.RemoveAt(0)
        Loop
        Do While (ListView4.Items.Count <> 0)
            ListView4.Items.RemoveAt(0)
        Loop
        GroupBox1.Visible = False
        Refresh()
        TB1.Text = ""
        TB2.Text = ""
        TB3.Text = ""
        TB4.Text = ""
        bEmptyingListView4 = False
        bEmptyingListView5 = False
    End Sub

    ''' <summary>
    ''' The columns of ListView1, ListView2 and ListView3 in the lists' order: their database fields, and
    ''' their widths in an update or import file (the MaxLength of the box that edits each column).
    ''' </summary>
    Public sHeaderFields() As String = {"ItemNumber", "PluNumber", "UPCCode", "ItemDescription", "GroupNumber", "ProductGroupNumber", "GroupID", "ActionFLag", "VATCategory", "ItemTypeFlag", "AL"}
    Public sPriceFields() As String = {"ItemNumber", "SPNumber", "SPSize", "SPdescription", "SPCost", "SPRetail", "Multiple", "MultipleRetail", "UPCCode"}
    Public sUserDefineFields() As String = {"ItemNumber", "UserDefinedRecordNumber", "UserDefinedFieldType", "UserDefinedFieldDescriptor", "UserDefinedFieldValue"}
    Public iHeaderWidths() As Integer = {6, 12, 12, 30, 3, 3, 2, 1, 2, 1, 30}
    Public iPriceWidths() As Integer = {6, 1, 7, 10, 13, 11, 6, 11, 16}
    Public iUserDefineWidths() As Integer = {6, 2, 1, 10, 10}

    ''' <summary>
    ''' Loads all three lists from the database by appending, without clearing them first. PB2's
    ''' maximum is the sum of the three record counts, and each AddRow call adds one, so the bar
    ''' fills as the recordsets are walked in turn.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        DE1.CMItemHeader()
        DE1.CMRetailPrice()
        DE1.CMUserDefine()
        PB2.Maximum = DE1.rsCMItemHeader.RecordCount + DE1.rsCMRetailPrice.RecordCount + DE1.rsCMUserDefine.RecordCount
        PB2.Value = 0
        AddRecords(ListView1, DE1.rsCMItemHeader, sHeaderFields)
        AddRecords(ListView2, DE1.rsCMRetailPrice, sPriceFields)
        AddRecords(ListView3, DE1.rsCMUserDefine, sUserDefineFields)
        GroupBox4.Visible = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Reads each recordset row's fields by name, in sFields order, into one reused array. AddRow
    ''' copies the strings into a new item, so reuse carries no value from one row to the next.
    ''' </summary>
    Private Sub AddRecords(ByVal List As ListView, ByVal rs As ADODB.Recordset, ByVal sFields() As String)
        Dim sValues(sFields.Length - 1) As String
        Dim i As Integer
        Do While Not rs.EOF
            i = 0
            Do While i < sFields.Length
                ' Appending "" turns a null field into an empty string before Trim.
                sValues(i) = Trim(rs.Fields(sFields(i)).Value & "")
                i = i + 1
            Loop
            AddRow(List, sValues)
            rs.MoveNext()
        Loop
    End Sub

    ''' <summary>
    ''' Adds one row to the list, its item number padded to six digits with leading zeros as Button10
    ''' pads it, so that Button17 finds an item's records in all three lists. PB2 counts the row.
    ''' </summary>
    Private Sub AddRow(ByVal List As ListView, ByVal sValues() As String)
        ' Pads in place, so the caller's array changes: "42" becomes "000042", and a value of six
        ' or more characters is kept as it is.
        While Len(Trim(sValues(0))) < 6
            sValues(0) = "0" + sValues(0)
        End While
        Dim Item As ListViewItem = List.Items.Add(sValues(0), 0)
        Dim i As Integer = 1
        Do While i < sValues.Length
            Item.SubItems.Add(sValues(i))
            i = i + 1
        Loop
        ' PB2.Value above PB2.Maximum throws, so each caller's Maximum must count every row it
        ' adds.
        PB2.Value = PB2.Value + 1
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Appends the rows of a fixed-width record file to the three lists, choosing the list by
        ' each line's first character.
        If OFDIAlog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim sLines() As String = IO.File.ReadAllLines(OFDIAlog.FileName)
        ' Maximum counts every line, but only H, P and U lines advance the bar through AddRow.
        PB2.Maximum = sLines.Length
        PB2.Value = 0
        Dim i As Integer = 0
        Do While i < sLines.Length
            ' The first character is the record type; a line of any other type is passed over.
            If Strings.Left(sLines(i), 1) = "H" Then AddRow(ListView1, ReadFields(sLines(i), iHeaderWidths))
            If Strings.Left(sLines(i), 1) = "P" Then AddRow(ListView2, ReadFields(sLines(i), iPriceWidths))
            If Strings.Left(sLines(i), 1) = "U" Then AddRow(ListView3, ReadFields(sLines(i), iUserDefineWidths))
            i = i + 1
        Loop
        GroupBox4.Visible = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Splits a record line after its type character into fields of the given widths, each trimmed.
    ''' </summary>
    Private Function ReadFields(ByVal sLine As String, ByVal iWidths() As Integer) As String()
        ' Position 1 holds the type, so fields start at 2. For a header line, ItemNumber is
        ' characters 2 to 7, PluNumber 8 to 19 and UPCCode 20 to 31. Past the line's end Mid
        ' returns a short piece or "", so a short line gives empty trailing fields rather than
        ' failing.
        Dim sValues(iWidths.Length - 1) As String
        Dim iStart As Integer = 2
        Dim i As Integer = 0
        Do While i < iWidths.Length
            sValues(i) = Trim(Mid(sLine, iStart, iWidths(i)))
            iStart = iStart + iWidths(i)
            i = i + 1
        Loop
        Return sValues
    End Function

    ''' <summary>
    ''' Writes all three lists into one file that Button14 can read back: header lines first, then
    ''' price, then user-defined. The save dialog takes its filter and folder from the open dialog.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim SaveDialog As New SaveFileDialog
        SaveDialog.Filter = OFDIAlog.Filter
        SaveDialog.InitialDirectory = OFDIAlog.InitialDirectory
        If SaveDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Writer As New IO.StreamWriter(SaveDialog.FileName)
        WriteRecords(Writer, "H", ListView1, iHeaderWidths)
        WriteRecords(Writer, "P", ListView2, iPriceWidths)
        WriteRecords(Writer, "U", ListView3, iUserDefineWidths)
        ' Close flushes the buffered lines to the file.
        Writer.Close()
    End Sub

    ''' <summary>
    ''' Writes one line per row: the record type, then each column left-aligned in its width (LSet pads
    ''' with spaces and cuts what is longer).
    ''' </summary>
    Private Sub WriteRecords(ByVal Writer As IO.StreamWriter, ByVal sType As String, ByVal List As ListView, ByVal iWidths() As Integer)
        Dim sLine As String
        Dim i As Integer
        Dim iRow As Integer = 0
        Do While iRow < List.Items.Count
            sLine = sType
            i = 0
            Do While i < iWidths.Length
                ' Each row needs at least iWidths.Length columns. LSet("42", 6) gives "42" and
                ' four spaces, and a 35-character description keeps only its first 30.
                sLine = sLine & LSet(List.Items(iRow).SubItems(i).Text, iWidths(i))
                i = i + 1
            Loop
            Writer.WriteLine(sLine)
            iRow = iRow + 1
        Loop
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 in any box opens the same help file. Mono's HelpProvider shows only help strings, and
        ' handling the key here keeps Windows from opening the file a second time.
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
            e.Handled = True
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Clearing the selection raises this event too; returning keeps iSetListNum on the last
        ' chosen row, which Button17 opens.
        If ListView1.SelectedIndices.Count = 0 Then Exit Sub
        iSetListNum = ListView1.SelectedIndices(0)
        ' With iBoxNum at 0 neither the TB3 nor the TB4 lookup runs while the boxes are filled.
        iBoxNum = 0
        TB1.Text = ListView1.Items(iSetListNum).SubItems(0).Text.Trim()
        TB2.Text = ListView1.Items(iSetListNum).SubItems(1).Text.Trim()
        TB3.Text = ListView1.Items(iSetListNum).SubItems(2).Text.Trim()
        TB4.Text = ListView1.Items(iSetListNum).SubItems(3).Text.Trim()
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        ' Save Update and Add New item in the price panel then go straight to ListView2.
        bToListView5 = False
        GroupBox2.Visible = True
        GroupBox2.Refresh()
        ' With nothing selected, iSetListNum2 is left unchanged and the panel is refilled from the
        ' row last chosen.
        If ListView2.SelectedIndices.Count > 0 Then
            iSetListNum2 = ListView2.SelectedIndices(0)
        End If
        TextBox14.Text = ListView2.Items(iSetListNum2).SubItems(0).Text
        TextBox15.Text = ListView2.Items(iSetListNum2).SubItems(1).Text
        TextBox16.Text = ListView2.Items(iSetListNum2).SubItems(2).Text
        TextBox17.Text = ListView2.Items(iSetListNum2).SubItems(3).Text
        TextBox18.Text = ListView2.Items(iSetListNum2).SubItems(4).Text
        TextBox19.Text = ListView2.Items(iSetListNum2).SubItems(5).Text
        TextBox20.Text = ListView2.Items(iSetListNum2).SubItems(6).Text
        TextBox21.Text = ListView2.Items(iSetListNum2).SubItems(7).Text
        TextBox22.Text = ListView2.Items(iSetListNum2).SubItems(8).Text
        TextBox14.Focus()
        Refresh()
    End Sub

    Private Sub ListView3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged
        ' Save Update in the user-defined panel then goes straight to ListView3.
        GroupBox3.BringToFront()
        GroupBox3.Visible = True
        ' False tells the panel its row came from ListView3 rather than the ListView4 copy.
        bToListView4 = False
        GroupBox3.Refresh()
        If ListView3.SelectedIndices.Count > 0 Then
            iSetListNum3 = ListView3.SelectedIndices(0)
        End If
        TextBox23.Text = ListView3.Items(iSetListNum3).SubItems(0).Text
        sSetText23 = TextBox23.Text
        TextBox24.Text = ListView3.Items(iSetListNum3).SubItems(1).Text
        ComboBox1.Text = ListView3.Items(iSetListNum3).SubItems(2).Text
        TextBox26.Text = ListView3.Items(iSetListNum3).SubItems(3).Text
        TextBox27.Text = ListView3.Items(iSetListNum3).SubItems(4).Text
        TextBox23.Focus()
    End Sub

    ''' <summary>
    ''' Writes the three lists back to the database, with progress shown in GroupBox5. Header rows
    ''' go in by item number; then LoadRows replaces the price and user-defined tables whole.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox5.BringToFront()
        GroupBox5.Visible = True
        PB1.Visible = True
        Label1.Visible = True
        ' A ListView1 row updates the item of its number where the database holds it already, and
        ' is added otherwise. Items that the list does not hold stay as they are.
        StartLoading("ItemHeader", ListView1.Items.Count)
        DsHeader1.Clear()
        DAHeader.Fill(DsHeader1)
        Dim Row As DsHeader.ItemHeaderRow
        Dim i As Integer = 0
        Do While i < ListView1.Items.Count
            ' CInt turns the padded text into the key, "000042" giving 42; a non-numeric item
            ' number throws here.
            Row = DsHeader1.ItemHeader.FindByItemNumber(CInt(ListView1.Items(i).SubItems(0).Text))
            If Row Is Nothing Then
                Row = DsHeader1.ItemHeader.NewItemHeaderRow()
                SetFields(Row, ListView1.Items(i), sHeaderFields)
                DsHeader1.ItemHeader.AddItemHeaderRow(Row)
            Else
                SetFields(Row, ListView1.Items(i), sHeaderFields)
            End If
            Loaded()
            i = i + 1
        Loop
        ' Update sends the changed and added header rows before the other two tables are
        ' rewritten.
        DAHeader.Update(DsHeader1)
        LoadRows(ListView2, DAPrice, DsPrice1, DsPrice1.RetailPrice, sPriceFields)
        LoadRows(ListView3, DaUserdefine, DsUserD1, DsUserD1.UserDefinedSupRecords, sUserDefineFields)
        GroupBox5.Visible = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Replaces the table's rows in the database with the list's rows: every row read is deleted and
    ''' each list row is added, its autonumber key given by the database.
    ''' </summary>
    Private Sub LoadRows(ByVal List As ListView, ByVal Adapter As OleDbDataAdapter, ByVal Data As DataSet, ByVal Table As DataTable, ByVal sFields() As String)
        StartLoading(Table.TableName, List.Items.Count)
        Data.Clear()
        Adapter.Fill(Data)
        Dim i As Integer = 0
        ' Delete on a row read by Fill only marks it Deleted and keeps it in Rows, so Count holds
        ' and i reaches every row. Update then deletes them in the database.
        Do While i < Table.Rows.Count
            Table.Rows(i).Delete()
            i = i + 1
        Loop
        Dim Row As DataRow
        i = 0
        Do While i < List.Items.Count
            Row = Table.NewRow()
            SetFields(Row, List.Items(i), sFields)
            Table.Rows.Add(Row)
            Loaded()
            i = i + 1
        Loop
        Adapter.Update(Data)
    End Sub

    ''' <summary>
    ''' Copies the item's first sFields.Length columns into the row's fields by name, column i to
    ''' field sFields(i), so the item must have that many columns in that order.
    ''' </summary>
    Private Sub SetFields(ByVal Row As DataRow, ByVal Item As ListViewItem, ByVal sFields() As String)
        Dim i As Integer = 0
        Do While i < sFields.Length
            Row(sFields(i)) = Item.SubItems(i).Text
            i = i + 1
        Loop
    End Sub

    ''' <summary>GroupBox5 names the table and counts "Loaded :: Label31 of Label32 records".</summary>
    Private Sub StartLoading(ByVal sTable As String, ByVal iCount As Integer)
        Label1.Text = sTable
        PB1.Maximum = iCount
        PB1.Value = 0
        Label31.Text = "0"
        Label32.Text = CStr(iCount)
        GroupBox5.Refresh()
    End Sub

    ''' <summary>
    ''' Called once per row; StartLoading set PB1.Maximum to the same count, so the bar ends full.
    ''' Refresh repaints GroupBox5 at once because the loop runs on the UI thread without yielding.
    ''' </summary>
    Private Sub Loaded()
        PB1.Value = PB1.Value + 1
        Label31.Text = CStr(PB1.Value)
        GroupBox5.Refresh()
    End Sub

End Class
