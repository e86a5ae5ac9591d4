Option Strict Off
Option Explicit On

''' <summary>
''' Typed data set holding one table, RetailPrice: the price records that DAPrice fills and updates. RecordID is
''' the table's autonumber key; new rows number down from -1 until the database gives them theirs.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class DSPrice
    Inherits DataSet

    Private tableRetailPrice As DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Public ReadOnly Property RetailPrice() As DataTable
        Get
            Return tableRetailPrice
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPrice"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DSPrice.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        tableRetailPrice = New DataTable("RetailPrice")
        Dim columnRecordID As DataColumn = tableRetailPrice.Columns.Add("RecordID", GetType(System.Int32))
        columnRecordID.AutoIncrement = True
        columnRecordID.AutoIncrementSeed = -1
        columnRecordID.AutoIncrementStep = -1
        For Each sName As String In New String() {"ItemNumber", "SPNumber", "SPSize", "SPdescription", "SPCost", "SPRetail", "Multiple", "MultipleRetail", "UPCCode"}
            tableRetailPrice.Columns.Add(sName, GetType(System.String))
        Next
        tableRetailPrice.PrimaryKey = New DataColumn() {columnRecordID}
        Tables.Add(tableRetailPrice)
    End Sub
End Class
