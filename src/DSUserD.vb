Option Strict Off
Option Explicit On

''' <summary>
''' Typed data set holding one table, UserDefinedSupRecords: the user-defined records that DaUserdefine fills and updates. RecordNumber is
''' the table's autonumber key; new rows number down from -1 until the database gives them theirs.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class DSUserD
    Inherits DataSet

    Private tableUserDefinedSupRecords As DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Public ReadOnly Property UserDefinedSupRecords() As DataTable
        Get
            Return tableUserDefinedSupRecords
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSUserD"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DSUserD.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        tableUserDefinedSupRecords = New DataTable("UserDefinedSupRecords")
        Dim columnRecordNumber As DataColumn = tableUserDefinedSupRecords.Columns.Add("RecordNumber", GetType(System.Int32))
        columnRecordNumber.AutoIncrement = True
        columnRecordNumber.AutoIncrementSeed = -1
        columnRecordNumber.AutoIncrementStep = -1
        For Each sName As String In New String() {"ItemNumber", "UserDefinedRecordNumber", "UserDefinedFieldType", "UserDefinedFieldDescriptor", "UserDefinedFieldValue"}
            tableUserDefinedSupRecords.Columns.Add(sName, GetType(System.String))
        Next
        tableUserDefinedSupRecords.PrimaryKey = New DataColumn() {columnRecordNumber}
        Tables.Add(tableUserDefinedSupRecords)
    End Sub
End Class
