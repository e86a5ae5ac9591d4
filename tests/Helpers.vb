<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does and fills the two database files, below the DriveC folder of
''' the tests' App.config, from the schema that ships with the program.
''' </summary>
Module Helpers
    Public Function DbPath(ByVal sFile As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "drive_c", sFile)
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
    ''' Answers the next file dialog as a user would: types sFile into its file name box and presses
    ''' Open or Save, or presses Cancel when sFile is Nothing.
    ''' </summary>
    Public Sub AnswerFileDialog(ByVal sFile As String)
        Dim Answer As New Timer()
        Answer.Interval = 200
        AddHandler Answer.Tick, Sub()
                                    For Each Dialog As Form In Application.OpenForms
                                        If Dialog.GetType().Name = "DialogForm" Then
                                            Answer.Stop()
                                            For Each Box As Control In AllControls(Dialog)
                                                If Box.GetType() Is GetType(ComboBox) AndAlso CType(Box, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Box.Text = sFile
                                            Next
                                            For Each Box As Control In AllControls(Dialog)
                                                If TypeOf Box Is Button AndAlso (Box.Text = "Cancel") = (sFile Is Nothing) AndAlso Box.Text <> "Help" Then CType(Box, Button).PerformClick()
                                            Next
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Answer.Start()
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
End Module
