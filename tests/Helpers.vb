<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does and fills the two database files, below the DriveC folder of
''' the program's App.config, from the schema that ships with the program.
''' </summary>
Module Helpers
    Public Function DbPath(ByVal sFile As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Configuration.ConfigurationManager.AppSettings("DriveC"), sFile)
    End Function

    ''' <summary>Creates the file from PriceBook.sql where it is missing, empties it, then runs sSql.</summary>
    Public Sub FillDb(ByVal sFile As String, ByVal ParamArray sSql() As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(DbPath(sFile)))
        Dim sSchema As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PriceBook.sql"))
        RunSql(sFile, sSchema & "DELETE FROM ItemHeader; DELETE FROM RetailPrice; DELETE FROM UserDefinedSupRecords;" & String.Join(";", sSql))
    End Sub

    Public Sub RunSql(ByVal sFile As String, ByVal sSql As String)
        Using Conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DbPath(sFile))
            Conn.Open()
            Using Cmd As New Mono.Data.Sqlite.SqliteCommand(sSql, Conn)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function ReadDb(ByVal sFile As String, ByVal sSql As String) As DataTable
        Dim Rows As New DataTable()
        Using Conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DbPath(sFile))
            Using Adapter As New Mono.Data.Sqlite.SqliteDataAdapter(sSql, Conn)
                Adapter.Fill(Rows)
            End Using
        End Using
        Return Rows
    End Function

    ''' <summary>
    ''' Answers the next dialog as a user would: types sFile, where given, into a file dialog's name box,
    ''' then presses the button named sButton. It gives up after five seconds.
    ''' </summary>
    Public Sub AnswerDialog(ByVal sButton As String, Optional ByVal sFile As String = Nothing)
        Dim Answer As New Timer()
        Dim iTicks As Integer = 0
        Answer.Interval = 200
        AddHandler Answer.Tick, Sub()
                                    iTicks += 1
                                    If iTicks > 25 Then Answer.Stop()
                                    For Each Dialog As Form In Application.OpenForms
                                        If Not TypeOf Dialog Is Project1.Form1 Then
                                            Answer.Stop()
                                            For Each Box As Control In AllControls(Dialog)
                                                If sFile IsNot Nothing AndAlso Box.GetType() Is GetType(ComboBox) AndAlso CType(Box, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Box.Text = sFile
                                            Next
                                            For Each Box As Control In AllControls(Dialog)
                                                If TypeOf Box Is Button AndAlso Box.Text = sButton Then CType(Box, Button).PerformClick()
                                            Next
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Answer.Start()
    End Sub

    ''' <summary>Raises the control's KeyDown event for the key, as a key press in it does.</summary>
    Public Sub PressKey(ByVal Box As Control, ByVal Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, New Object() {New KeyEventArgs(Key)})
    End Sub

    Private Function AllControls(ByVal Parent As Control) As Collections.Generic.List(Of Control)
        Dim Found As New Collections.Generic.List(Of Control)
        For Each Child As Control In Parent.Controls
            Found.Add(Child)
            Found.AddRange(AllControls(Child))
        Next
        Return Found
    End Function

    Public Function OpenForm() As Project1.Form1
        Dim Form As New Project1.Form1()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function
    ''' <summary>Opens Form1 on the lists that Get Data from Database reads: items 1 (described sFirstItem) and 2, a price record of each, a user-defined record of item 2.</summary>
    Public Function OpenWithLists(Optional ByVal sFirstItem As String = "Milk") As Project1.Form1
        FillDb("sncdb/SNCENTDB.mdb", "INSERT INTO ItemHeader VALUES (1, '100', '000000000100', '" & sFirstItem & "', '001', '002', '03', 'A', '01', '1', 'Lait'), (2, '200', '000000000200', 'Bread', '001', '003', '03', 'A', '01', '1', 'Pain')", _
               "INSERT INTO RetailPrice(ItemNumber, SPNumber, SPSize, SPdescription, SPCost, SPRetail, Multiple, MultipleRetail, UPCCode) VALUES ('1', '1', '1L', 'Bottle', '0.40+', '0.90+', '1+', '0.90+', '000000000100'), ('2', '1', '400G', 'Loaf', '0.50+', '1.20+', '1+', '1.20+', '000000000200')", _
               "INSERT INTO UserDefinedSupRecords(ItemNumber, UserDefinedRecordNumber, UserDefinedFieldType, UserDefinedFieldDescriptor, UserDefinedFieldValue) VALUES ('2', '01', 'A', 'Shelf', '4')")
        Dim Form As Project1.Form1 = OpenForm()
        Form.Button15.PerformClick()
        Return Form
    End Function
End Module
