' Stand-in for ADO (ADODB), built only where the OS is not Windows. A Connection opens the Jet
' stand-in in OleDb.vb on the same connection string, and a Recordset opened on a table command
' reads all the table's rows into memory. Only the members the project calls are here.
Namespace Global.ADODB

    Public Enum CommandTypeEnum
        adCmdText = 1
        adCmdTable = 2
    End Enum

    Public Enum CursorLocationEnum
        adUseClient = 3
    End Enum

    Public Enum CursorTypeEnum
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Public ConnectionString As String = ""
        Friend OleDb As System.Data.OleDb.OleDbConnection

        Public ReadOnly Property State() As Integer
            Get
                If OleDb Is Nothing Then Return ObjectStateEnum.adStateClosed
                If OleDb.State = System.Data.ConnectionState.Open Then Return ObjectStateEnum.adStateOpen Else Return ObjectStateEnum.adStateClosed
            End Get
        End Property

        Public Sub Open()
            OleDb = New System.Data.OleDb.OleDbConnection(ConnectionString)
            OleDb.Open()
        End Sub
    End Class

    Public Class Command
        Public Name As String
        Public CommandText As String
        Public CommandType As CommandTypeEnum = CommandTypeEnum.adCmdText
        Public ActiveConnection As Connection
    End Class

    Public Class Field
        Private rRow As System.Data.DataRow
        Private sName As String

        Friend Sub New(ByVal row As System.Data.DataRow, ByVal name As String)
            rRow = row : sName = name
        End Sub

        ''' <summary>
        ''' Value is read-only in this stub, while ADO's Field.Value can also be set.
        ''' </summary>
        Public ReadOnly Property Value() As Object
            Get
                Return rRow(sName)
            End Get
        End Property
    End Class

    Public Class Fields
        Private rs As Recordset

        Friend Sub New(ByVal owner As Recordset)
            rs = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                If rs.EOF Then Throw New System.InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
                Return New Field(rs.tRows.Rows(rs.iPosition), name)
            End Get
        End Property
    End Class

    Public Class Recordset
        Public CursorLocation As CursorLocationEnum
        Public CursorType As CursorTypeEnum
        Public LockType As LockTypeEnum
        Public Source As Command
        Friend tRows As System.Data.DataTable
        Friend iPosition As Integer

        Public ReadOnly Property State() As Integer
            Get
                If tRows Is Nothing Then Return ObjectStateEnum.adStateClosed Else Return ObjectStateEnum.adStateOpen
            End Get
        End Property

        ''' <summary>
        ''' CursorLocation, CursorType and LockType are ignored here, and every open reads all the
        ''' rows into memory at once, whereas ADO honors those settings when it opens.
        ''' </summary>
        Public Sub Open()
            Dim sSql As String = Source.CommandText
            If Source.CommandType = CommandTypeEnum.adCmdTable Then sSql = "SELECT * FROM " & sSql
            Dim Adapter As New System.Data.OleDb.OleDbDataAdapter()
            Adapter.SelectCommand = New System.Data.OleDb.OleDbCommand(sSql, Source.ActiveConnection.OleDb)
            tRows = New System.Data.DataTable()
            Adapter.Fill(tRows)
            iPosition = 0
        End Sub

        Public Sub Close()
            tRows = Nothing
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return iPosition >= tRows.Rows.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount() As Integer
            Get
                Return tRows.Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw New System.InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            iPosition += 1
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property
    End Class

End Namespace
