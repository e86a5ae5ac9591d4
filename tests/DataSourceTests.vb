''' <summary>
''' Drives Form1's two data sources through its buttons and checks the three list views they fill.
''' Button15 reads the database that FillDb prepares. Button14 reads a fixed-width update file
''' picked in an open dialog. Button13 saves the lists to a file that Button14 can read back.
''' ItemTexts turns a list view into one string, so a whole list can be compared in one assertion.
''' The help test points MONO_HELP_VIEWER at a script that logs its arguments, and WaitForLine polls
''' that log.
''' </summary>
Public Class DataSourceTests
    ''' <summary>
    ''' Cells of a row are joined by a bar and rows by a semicolon. Every subitem is included, the
    ''' item text too, so an empty last cell still leaves a trailing bar, as in the ItemHeader row
    ''' with a NULL last column.
    ''' </summary>
    Private Function ItemTexts(ByVal List As ListView) As String
        Dim sRows As New Collections.Generic.List(Of String)
        For Each Item As ListViewItem In List.Items
            Dim sCells As New Collections.Generic.List(Of String)
            For Each Cell As ListViewItem.ListViewSubItem In Item.SubItems
                sCells.Add(Cell.Text)
            Next
            sRows.Add(String.Join("|", sCells))
        Next
        Return String.Join(";", sRows)
    End Function

    <Fact>
    Public Sub DatabaseFillsTheListsWithPaddedItemNumbers()
        ' Item 42 is a number in ItemHeader and the string '42' in the other two tables. Each list
        ' is expected to show it padded to six digits, 000042.
        FillDb("sncdb/SNCENTDB.mdb", "INSERT INTO ItemHeader VALUES (42, '4200', '000000004200', 'Bread', '001', '002', '03', 'A', '01', '1', NULL)", _
               "INSERT INTO RetailPrice(ItemNumber, SPNumber, SPSize, SPdescription, SPCost, SPRetail, Multiple, MultipleRetail, UPCCode) VALUES ('42', '1', '400G', 'Loaf', '0.50+', '1.20+', '1+', '1.20+', '000000004200')", _
               "INSERT INTO UserDefinedSupRecords(ItemNumber, UserDefinedRecordNumber, UserDefinedFieldType, UserDefinedFieldDescriptor, UserDefinedFieldValue) VALUES ('42', '01', 'A', 'Shelf', '2')")
        Using Form As Project1.Form1 = OpenForm()
            Form.Button15.PerformClick()
            ' A successful load hides GroupBox4; CancelledUpdateFileChangesNothing checks that it
            ' stays visible when nothing is read.
            Assert.False(Form.GroupBox4.Visible)
            Assert.Equal("000042|4200|000000004200|Bread|001|002|03|A|01|1|", ItemTexts(Form.ListView1))
            Assert.Equal("000042|1|400G|Loaf|0.50+|1.20+|1+|1.20+|000000004200", ItemTexts(Form.ListView2))
            Assert.Equal("000042|01|A|Shelf|2", ItemTexts(Form.ListView3))
            ' The load is expected to leave PB2's Value equal to its Maximum.
            Assert.Equal(Form.PB2.Maximum, Form.PB2.Value)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateFileFillsTheListsAndPassesOverOtherLines()
        Dim sFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "update.hld")
        ' In the expected lists, the H line fills ListView1, the P line ListView2 and the U line
        ' ListView3, and 7 shows as 000007. The Xjunk line adds no row anywhere.
        IO.File.WriteAllLines(sFile, New String() {"H7     700         000000000700Milk 1L                       001002031011X", "Xjunk", _
                                                   "P7     1 1L     Bottle    0.40+        0.90+      1+    0.90+      000000000700", "U7     01ATaste     Fresh"})
        Using Form As Project1.Form1 = OpenForm()
            ' AnswerDialog starts a timer, so it must be called before the click: the dialog that
            ' the click opens is answered from that timer while the click is still running.
            AnswerDialog("Open", sFile)
            Form.Button14.PerformClick()
            Assert.False(Form.GroupBox4.Visible)
            Assert.Equal("000007|700|000000000700|Milk 1L|001|002|03|1|01|1|X", ItemTexts(Form.ListView1))
            Assert.Equal("000007|1|1L|Bottle|0.40+|0.90+|1+|0.90+|000000000700", ItemTexts(Form.ListView2))
            Assert.Equal("000007|01|A|Taste|Fresh", ItemTexts(Form.ListView3))
        End Using
    End Sub

    <Fact>
    Public Sub CancelledUpdateFileChangesNothing()
        Using Form As Project1.Form1 = OpenForm()
            ' With Cancel answered, no file is read, so GroupBox4 stays shown and ListView1 stays
            ' empty.
            AnswerDialog("Cancel")
            Form.Button14.PerformClick()
            Assert.True(Form.GroupBox4.Visible)
            Assert.Equal(0, Form.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ImportFileReadsBackTheSameLists()
        Dim sFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "import.hld")
        ' The file is deleted first, so a file left by an earlier run cannot let the round trip
        ' pass without Button13 writing it.
        IO.File.Delete(sFile)
        ' Item 5 fills every ItemHeader column, while item 123456 fills only its number and
        ' description. The price and user-defined rows fill a few columns, so blank fields must
        ' survive the round trip too.
        FillDb("sncdb/SNCENTDB.mdb", "INSERT INTO ItemHeader VALUES (5, '55', '000000000055', 'Soap', '1', '2', '3', 'C', '4', 'X', 'Savon')", _
               "INSERT INTO ItemHeader(ItemNumber, ItemDescription) VALUES (123456, 'Blank fields')", _
               "INSERT INTO RetailPrice(ItemNumber, SPNumber, SPCost) VALUES ('5', '2', '1.00-')", _
               "INSERT INTO UserDefinedSupRecords(ItemNumber, UserDefinedRecordNumber, UserDefinedFieldValue) VALUES ('5', '03', 'Aisle 9')")
        Dim sLists() As String
        Using Form As Project1.Form1 = OpenForm()
            Form.Button15.PerformClick()
            ' The lists are captured before Button13, so the save itself cannot change what is
            ' compared.
            sLists = New String() {ItemTexts(Form.ListView1), ItemTexts(Form.ListView2), ItemTexts(Form.ListView3)}
            AnswerDialog("Save", sFile)
            Form.Button13.PerformClick()
        End Using
        ' A second, fresh form reads the file, so its lists can come only from the file and not
        ' from the first form's state.
        Using Form As Project1.Form1 = OpenForm()
            AnswerDialog("Open", sFile)
            Form.Button14.PerformClick()
            ' Equal arrays mean all three lists, in row order, survive the save and the reload.
            Assert.Equal(sLists, New String() {ItemTexts(Form.ListView1), ItemTexts(Form.ListView2), ItemTexts(Form.ListView3)})
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using Form As Project1.Form1 = OpenForm()
            ' Closing a shown, non-modal form disposes it, and that is what IsDisposed confirms.
            Form.Command2.PerformClick()
            Assert.True(Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub PriceBookHelpAndF1OpenTheHelpFile()
        Dim sOut As String = IO.Path.Combine(IO.Path.GetTempPath(), "helpviewer.out")
        Dim sViewer As String = IO.Path.Combine(IO.Path.GetTempPath(), "helpviewer.sh")
        ' The script appends its arguments to sOut, one line per call, so each help request adds
        ' one line that WaitForLine can count.
        IO.File.WriteAllText(sViewer, "#!/bin/sh" & vbLf & "echo ""$@"" >> " & sOut & vbLf)
        ' The script is made executable so it can be started as a program.
        Process.Start("chmod", "+x " & sViewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", sViewer)
        Using Form As Project1.Form1 = OpenForm()
            ' The log is deleted after the form opens, so the line count starts at zero for the
            ' two requests below.
            IO.File.Delete(sOut)
            Form.Button16.PerformClick()
            Assert.Equal("PriceBook.htm", WaitForLine(sOut, 1))
            ' F1 as the form's key preview passes it on, whichever box has the focus.
            PressKey(Form, Keys.F1)
            ' A second line naming PriceBook.htm shows that F1 reached the same help file as
            ' Button16.
            Assert.Equal("PriceBook.htm", WaitForLine(sOut, 2))
        End Using
    End Sub

    ''' <summary>
    ''' Waits 100 ms between tries, pumping messages each time, for up to 50 tries (about five
    ''' seconds) until the file has iLines lines. It then returns line iLines, counted from 1. If
    ''' the file never appears, the final read throws.
    ''' </summary>
    Private Function WaitForLine(ByVal sFile As String, ByVal iLines As Integer) As String
        Dim iWait As Integer = 0
        Do While iWait < 50 AndAlso (Not IO.File.Exists(sFile) OrElse IO.File.ReadAllLines(sFile).Length < iLines)
            Threading.Thread.Sleep(100) : Application.DoEvents() : iWait += 1
        Loop
        Return IO.File.ReadAllLines(sFile)(iLines - 1)
    End Function
End Class
