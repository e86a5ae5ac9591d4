' Edits the rows shown in ListView1, ListView2 and ListView3 through three panels of text boxes
' and combo boxes. Each button either adds a row or overwrites the row named by one of the
' iSetListNum fields. Once Button5 has set bToListView5 and bToListView4, detail and sub-code
' edits go to the pending lists ListView5 and ListView4 instead. Button5 saves the main panel and
' then merges those pending lists: a row with an empty link column is appended, and a row whose
' link column holds a number overwrites that row of ListView2 or ListView3. The add buttons pad
' numeric fields with leading zeros, and the Enter key moves focus from field to field in column
' order.
Partial Friend Class Form1
    ''' <summary>
    ''' When True, Button6 and Button12 write to ListView5 rather than ListView2, and Button6 shows
    ''' GroupBox1 again afterwards; Button5 sets it to True.
    ''' </summary>
    Public bToListView5 As Boolean
    ''' <summary>
    ''' When True, Button9 writes sub-code edits to ListView4 rather than ListView3; Button10
    ''' ignores it and always appends to ListView3.
    ''' </summary>
    Public bToListView4 As Boolean
    ''' <summary>
    ''' Row of ListView1 that Button5 overwrites; it must name an existing row, or the indexer
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Public iSetListNum As Integer
    ''' <summary>
    ''' Row of ListView2 that Button6 overwrites while bToListView5 is False.
    ''' </summary>
    Public iSetListNum2 As Integer
    ''' <summary>
    ''' Row of ListView3 that Button9 overwrites while bToListView4 is False.
    ''' </summary>
    Public iSetListNum3 As Integer
    ''' <summary>
    ''' Row of ListView4 that Button9 overwrites while bToListView4 is True.
    ''' </summary>
    Public iSetListNum4 As Integer
    ''' <summary>
    ''' Row of ListView5 that Button6 overwrites while bToListView5 is True.
    ''' </summary>
    Public iSetListNum5 As Integer

    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button5 hides GroupBox1 after saving; Button6 shows it again only when bToListView5 is set.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button8, Button9 and Button10 each hide GroupBox3 when they finish.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Rows here carry ten columns. Columns 0 to 8 mirror ListView2, and column 9 is either empty,
    ''' for a row still to be appended, or the index of the ListView2 row it replaces.
    ''' </summary>
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    ''' <summary>
    ''' Rows here carry columns 0 to 4 like ListView3, plus column 5. That column is empty for a row
    ''' to append, or holds the index of the ListView3 row it replaces.
    ''' </summary>
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    ''' <summary>
    ''' Button5 through Button9 each clear TB1 to TB4 when they finish, whether they saved or
    ''' cancelled.
    ''' </summary>
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB3 As System.Windows.Forms.TextBox

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click ' update bigm button press  !
        ' Both flags turn on here, so from now on Button6, Button12 and Button9 work on the
        ' pending lists ListView5 and ListView4.
        bToListView5 = True : bToListView4 = True
        ' Columns 0 to 10 take the main panel's fields in the order the Enter chain visits them,
        ' TextBox2 through TextBox12; iSetListNum must be a valid ListView1 row.
        ListView1.Items(iSetListNum).SubItems(0).Text = TextBox2.Text
        ListView1.Items(iSetListNum).SubItems(1).Text = TextBox3.Text
        ListView1.Items(iSetListNum).SubItems(2).Text = TextBox4.Text
        ListView1.Items(iSetListNum).SubItems(3).Text = TextBox5.Text
        ListView1.Items(iSetListNum).SubItems(4).Text = TextBox6.Text
        ListView1.Items(iSetListNum).SubItems(5).Text = TextBox7.Text
        ListView1.Items(iSetListNum).SubItems(6).Text = TextBox8.Text
        ListView1.Items(iSetListNum).SubItems(7).Text = ComboBox2.Text
        ListView1.Items(iSetListNum).SubItems(8).Text = TextBox10.Text
        ListView1.Items(iSetListNum).SubItems(9).Text = ComboBox3.Text
        ListView1.Items(iSetListNum).SubItems(10).Text = TextBox12.Text
        Dim x As Integer = 0
        ' Each ListView5 row is copied into ListView2. An empty column 9 appends a new row whose
        ' image index is the loop position x, while a number in column 9 overwrites columns 0 to 8
        ' of that ListView2 row. Example: column 9 holding "2" rewrites ListView2 row 2.
        While x < ListView5.Items.Count
            If ListView5.Items(x).SubItems(9).Text = "" Then
                Dim ListViewItem As System.Windows.Forms.ListViewItem = ListView2.Items.Add(ListView5.Items(x).SubItems(0).Text, x)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(1).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(2).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(3).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(4).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(5).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(6).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(7).Text)
                ListViewItem.SubItems.Add(ListView5.Items(x).SubItems(8).Text)
            Else
                ' The ListView2 row index is converted from column 9 on every line; text that CInt
                ' cannot convert throws, and the index must lie within ListView2's rows.
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(0).Text = ListView5.Items(x).SubItems(0).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(1).Text = ListView5.Items(x).SubItems(1).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(2).Text = ListView5.Items(x).SubItems(2).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(3).Text = ListView5.Items(x).SubItems(3).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(4).Text = ListView5.Items(x).SubItems(4).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(5).Text = ListView5.Items(x).SubItems(5).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(6).Text = ListView5.Items(x).SubItems(6).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(7).Text = ListView5.Items(x).SubItems(7).Text
                ListView2.Items(CInt(ListView5.Items(x).SubItems(9).Text)).SubItems(8).Text = ListView5.Items(x).SubItems(8).Text
            End If
            x = x + 1
        End While
        x = 0
        ' ListView4 merges into ListView3 the same way, with column 5 as the link. An empty link
        ' appends a five-column row, and a number overwrites that ListView3 row. Neither pending
        ' list is emptied here.
        While x < ListView4.Items.Count
            If ListView4.Items(x).SubItems(5).Text = "" Then
                Dim ListViewItem As System.Windows.Forms.ListViewItem = ListView3.Items.Add(ListView4.Items(x).SubItems(0).Text, x)
                ListViewItem.SubItems.Add(ListView4.Items(x).SubItems(1).Text)
                ListViewItem.SubItems.Add(ListView4.Items(x).SubItems(2).Text)
                ListViewItem.SubItems.Add(ListView4.Items(x).SubItems(3).Text)
                ListViewItem.SubItems.Add(ListView4.Items(x).SubItems(4).Text)
            Else
                ListView3.Items(CInt(ListView4.Items(x).SubItems(5).Text)).SubItems(0).Text = ListView4.Items(x).SubItems(0).Text
                ListView3.Items(CInt(ListView4.Items(x).SubItems(5).Text)).SubItems(1).Text = ListView4.Items(x).SubItems(1).Text
                ListView3.Items(CInt(ListView4.Items(x).SubItems(5).Text)).SubItems(2).Text = ListView4.Items(x).SubItems(2).Text
                ListView3.Items(CInt(ListView4.Items(x).SubItems(5).Text)).SubItems(3).Text = ListView4.Items(x).SubItems(3).Text
                ListView3.Items(CInt(ListView4.Items(x).SubItems(5).Text)).SubItems(4).Text = ListView4.Items(x).SubItems(4).Text
            End If
            x = x + 1
        End While
        GroupBox1.Visible = False
        TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Saves the detail fields TextBox14 to TextBox22 into columns 0 to 8 of one existing row;
    ''' Button12 instead appends a new row with the same column layout.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click ' it is for key press also the same code
        ' Each field goes to row iSetListNum5 of ListView5 when bToListView5 is set, otherwise to
        ' row iSetListNum2 of ListView2.
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(0).Text = TextBox14.Text Else ListView2.Items(iSetListNum2).SubItems(0).Text = TextBox14.Text
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(1).Text = TextBox15.Text Else ListView2.Items(iSetListNum2).SubItems(1).Text = TextBox15.Text
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(2).Text = TextBox16.Text Else ListView2.Items(iSetListNum2).SubItems(2).Text = TextBox16.Text
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(3).Text = TextBox17.Text Else ListView2.Items(iSetListNum2).SubItems(3).Text = TextBox17.Text

        ' A field whose last character is already + or - is kept as it is. Otherwise the sign is
        ' appended to the text box itself, so it stays visible and is not added twice on a later
        ' save. Example: "15" with CheckBox1 checked becomes "15-", and unchecked becomes "15+";
        ' an empty field becomes just the sign.
        If Strings.Right(TextBox18.Text, 1) = "+" Or Strings.Right(TextBox18.Text, 1) = "-" Then
        Else
            If CheckBox1.Checked = True Then TextBox18.Text = TextBox18.Text & "-" Else TextBox18.Text = TextBox18.Text & "+"
        End If
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(4).Text = TextBox18.Text Else ListView2.Items(iSetListNum2).SubItems(4).Text = TextBox18.Text
        ' Each signed field takes its sign from the check box beside it, CheckBox1 to CheckBox4.
        If Strings.Right(TextBox19.Text, 1) = "+" Or Strings.Right(TextBox19.Text, 1) = "-" Then
        Else
            If CheckBox2.Checked = True Then TextBox19.Text = TextBox19.Text & "-" Else TextBox19.Text = TextBox19.Text & "+"
        End If
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(5).Text = TextBox19.Text Else ListView2.Items(iSetListNum2).SubItems(5).Text = TextBox19.Text
        If Strings.Right(TextBox20.Text, 1) = "+" Or Strings.Right(TextBox20.Text, 1) = "-" Then
        Else
            If CheckBox3.Checked = True Then TextBox20.Text = TextBox20.Text & "-" Else TextBox20.Text = TextBox20.Text & "+"
        End If
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(6).Text = TextBox20.Text Else ListView2.Items(iSetListNum2).SubItems(6).Text = TextBox20.Text
        If Strings.Right(TextBox21.Text, 1) = "+" Or Strings.Right(TextBox21.Text, 1) = "-" Then
        Else
            If CheckBox4.Checked = True Then TextBox21.Text = TextBox21.Text & "-" Else TextBox21.Text = TextBox21.Text & "+"
        End If
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(7).Text = TextBox21.Text Else ListView2.Items(iSetListNum2).SubItems(7).Text = TextBox21.Text
        ' TextBox22 goes to column 8 with no sign handling.
        If bToListView5 Then ListView5.Items(iSetListNum5).SubItems(8).Text = TextBox22.Text Else ListView2.Items(iSetListNum2).SubItems(8).Text = TextBox22.Text

        ' GroupBox2 closes first, and in pending mode control then returns to the main panel
        ' GroupBox1.
        GroupBox2.Visible = False : TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
        If bToListView5 Then
            GroupBox1.Visible = True
            GroupBox1.Refresh()
        End If
        Me.Refresh()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click ' Cancel DAta--set button click
        ' Cancel closes GroupBox2 without writing anything to either list; the text typed into
        ' TextBox14 to TextBox22 stays in the boxes.
        GroupBox2.Visible = False : TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
        Me.Refresh()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click ' cancel sub-code  button
        ' Cancel closes GroupBox3 without touching ListView3 or ListView4.
        GroupBox3.Visible = False : Me.Refresh()
        TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
    End Sub

    ''' <summary>
    ''' Only columns 0 to 4 are overwritten, so a ListView4 row keeps the column 5 link that Button5
    ''' later reads.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click ' update sub-code----------
        ' Sub-code edits go to row iSetListNum4 of ListView4 when bToListView4 is set, otherwise
        ' to row iSetListNum3 of ListView3.
        If bToListView4 Then
            ListView4.Items(iSetListNum4).SubItems(0).Text = TextBox23.Text
            ListView4.Items(iSetListNum4).SubItems(1).Text = TextBox24.Text
            ListView4.Items(iSetListNum4).SubItems(2).Text = ComboBox1.Text
            ListView4.Items(iSetListNum4).SubItems(3).Text = TextBox26.Text
            ListView4.Items(iSetListNum4).SubItems(4).Text = TextBox27.Text
        Else
            ListView3.Items(iSetListNum3).SubItems(0).Text = TextBox23.Text
            ListView3.Items(iSetListNum3).SubItems(1).Text = TextBox24.Text
            ListView3.Items(iSetListNum3).SubItems(2).Text = ComboBox1.Text
            ListView3.Items(iSetListNum3).SubItems(3).Text = TextBox26.Text
            ListView3.Items(iSetListNum3).SubItems(4).Text = TextBox27.Text
        End If
        GroupBox3.Visible = False
        Me.Refresh()
        TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        ' Enter in each field hands focus to the next one, and the last field in each panel wraps
        ' back to the first.
        If e.KeyCode = Keys.Enter Then TextBox5.Focus()
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox3.Focus()
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox4.Focus()
    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox6.Focus()
    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox7.Focus()
    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox8.Focus()
    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown
        ' The chain passes through ComboBox2 and ComboBox3 so that focus follows the ListView1
        ' column order used by Button5 and Button11.
        If e.KeyCode = Keys.Enter Then ComboBox2.Focus()
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox10.Focus()
    End Sub

    Private Sub TextBox10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox10.KeyDown
        If e.KeyCode = Keys.Enter Then ComboBox3.Focus()
    End Sub

    Private Sub ComboBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox12.Focus()
    End Sub

    Private Sub TextBox12_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox12.KeyDown
        ' TextBox12 is the last main-panel field, so Enter wraps to TextBox2.
        If e.KeyCode = Keys.Enter Then TextBox2.Focus()
    End Sub

    Private Sub TextBox14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox14.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox15.Focus()
    End Sub

    Private Sub TextBox15_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox15.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox16.Focus()
    End Sub

    Private Sub TextBox16_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox16.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox17.Focus()
    End Sub

    Private Sub TextBox17_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox17.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox18.Focus()
        End If
    End Sub

    Private Sub TextBox18_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox18.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox19.Focus()
    End Sub

    Private Sub TextBox19_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox19.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox20.Focus()
    End Sub

    Private Sub TextBox20_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox20.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox21.Focus()
    End Sub

    Private Sub TextBox21_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox21.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox22.Focus()
    End Sub

    Private Sub TextBox22_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox22.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox14.Focus()
    End Sub

    Private Sub TextBox23_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox23.KeyDown
        ' TextBox24 is skipped in this chain because Button10 fills it through SetCount.
        If e.KeyCode = Keys.Enter Then ComboBox1.Focus()
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox26.Focus()
    End Sub

    Private Sub TextBox26_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox26.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox27.Focus()
    End Sub

    Private Sub TextBox27_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox27.KeyDown
        If e.KeyCode = Keys.Enter Then TextBox23.Focus()
    End Sub


    ''' <summary>
    ''' Appends a sub-code row to ListView3 with the next sequence number for its code.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' SetCount runs before the padding below, so it compares ListView3 rows with TextBox23 as
        ' typed. Example: rows holding "000042" do not match a typed "42".
        SetCount()

        ' Leading zeros bring the trimmed code up to six characters and are written back into
        ' TextBox23. Example: "42" becomes "000042", an empty box becomes "000000", and longer
        ' text is left as is.
        While Len(Trim(TextBox23.Text)) < 6
            TextBox23.Text = "0" + TextBox23.Text
        End While
        ' The new row goes straight into ListView3, not the pending ListView4, whatever
        ' bToListView4 is.
        Dim ListViewItem As System.Windows.Forms.ListViewItem = ListView3.Items.Add(TextBox23.Text, 0)
        ' The count from SetCount is padded to two digits, so 3 becomes "03"; counts from 100 up
        ' stay three characters.
        While Len(Trim(TextBox24.Text)) < 2
            TextBox24.Text = "0" + TextBox24.Text
        End While
        ListViewItem.SubItems.Add(TextBox24.Text)
        ListViewItem.SubItems.Add(ComboBox1.Text)
        ListViewItem.SubItems.Add(TextBox26.Text)
        ListViewItem.SubItems.Add(TextBox27.Text)
        ' Unlike Button8 and Button9, this handler leaves TB1 to TB4 as they are.
        GroupBox3.Visible = False : Me.Refresh()
    End Sub

    ''' <summary>
    ''' Fills TextBox24 with 1 plus the number of ListView3 rows whose trimmed code equals
    ''' TextBox23. Example: two matching rows give "3".
    ''' </summary>
    Public Sub SetCount()
        ' j starts at 1, so a code with no rows yet gets "1".
        Dim i As Integer = 0 : Dim j As Integer = 1
        While i < ListView3.Items.Count
            ' Both sides are trimmed, but case is compared exactly, unlike the lower-cased test in
            ' Button11.
            If Trim(ListView3.Items(i).SubItems(0).Text) = Trim(TextBox23.Text) Then j += 1
            i += 1
        End While
        TextBox24.Text = CStr(j)
    End Sub

    ''' <summary>
    ''' Appends a main row to ListView1 unless the code in TextBox2 is already present in column 0.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click 'ADD my code
        Dim i As Integer = 0

        ' The duplicate test ignores case and surrounding spaces and compares every row. A match
        ' jumps to the message without adding anything.
        While i < ListView1.Items.Count
            If Trim(LCase(ListView1.Items(i).SubItems(0).Text)) = Trim(LCase(TextBox2.Text)) Then GoTo Exists
            i += 1
        End While
        Dim ListViewItem As System.Windows.Forms.ListViewItem
        ' The first column keeps the code as typed; the padded fields below are written back into
        ' their text boxes before being added.
        ListViewItem = ListView1.Items.Add(TextBox2.Text, 0) 'txt2 insered in listview 1 
        ListViewItem.SubItems.Add(TextBox3.Text)
        ' Each numeric field is left-padded with zeros to a fixed width: TextBox4 to 12, TextBox6
        ' and TextBox7 to 3, TextBox8 and TextBox10 to 2. Example: TextBox6 holding "7" becomes
        ' "007". The loop measures trimmed text, so leading spaces stay and the zeros go in front
        ' of them.
        While Len(Trim(TextBox4.Text)) < 12
            TextBox4.Text = "0" + TextBox4.Text
        End While
        ListViewItem.SubItems.Add(TextBox4.Text)
        ListViewItem.SubItems.Add(TextBox5.Text)
        While Len(Trim(TextBox6.Text)) < 3
            TextBox6.Text = "0" + TextBox6.Text
        End While
        ListViewItem.SubItems.Add(TextBox6.Text)
        While Len(Trim(TextBox7.Text)) < 3
            TextBox7.Text = "0" + TextBox7.Text
        End While
        ListViewItem.SubItems.Add(TextBox7.Text)
        While Len(Trim(TextBox8.Text)) < 2
            TextBox8.Text = "0" + TextBox8.Text
        End While
        ListViewItem.SubItems.Add(TextBox8.Text)
        ' Columns 7 and 9 take the combo box text, matching the order Button5 writes.
        ListViewItem.SubItems.Add(ComboBox2.Text)
        While Len(Trim(TextBox10.Text)) < 2
            TextBox10.Text = "0" + TextBox10.Text
        End While
        ListViewItem.SubItems.Add(TextBox10.Text)
        ListViewItem.SubItems.Add(ComboBox3.Text)
        ListViewItem.SubItems.Add(TextBox12.Text)
        ' This jump skips the message after a successful add.
        GoTo Firstdone
Exists:
        MsgBox(" This Item alredy exists. Try update Button to change Item.")
Firstdone:
    End Sub

    ''' <summary>
    ''' Adds a new detail row from TextBox14 to TextBox22 in the same column order that Button6
    ''' overwrites.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim ListViewItem As System.Windows.Forms.ListViewItem
        ' The target list follows bToListView5, as in Button6. No sign is appended here; only
        ' Button6 adds one.
        If bToListView5 Then ListViewItem = ListView5.Items.Add(TextBox14.Text, 0) Else _
                                              ListViewItem = ListView2.Items.Add(TextBox14.Text, 0) 'add the first text box item
        ListViewItem.SubItems.Add(TextBox15.Text)
        ListViewItem.SubItems.Add(TextBox16.Text)
        ListViewItem.SubItems.Add(TextBox17.Text)
        ListViewItem.SubItems.Add(TextBox18.Text)
        ListViewItem.SubItems.Add(TextBox19.Text)
        ListViewItem.SubItems.Add(TextBox20.Text)
        ListViewItem.SubItems.Add(TextBox21.Text)
        ' ListView2 rows end at column 8; only ListView5 rows get the extra column below.
        ListViewItem.SubItems.Add(TextBox22.Text)
        ' An empty column 9 marks a new ListView5 row, which Button5 appends to ListView2.
        If bToListView5 Then ListViewItem.SubItems.Add("")
    End Sub

End Class
