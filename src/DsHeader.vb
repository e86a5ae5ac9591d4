' Defines a strongly typed DataSet holding one ItemHeader table of item records keyed by a unique,
' non-null integer ItemNumber. DsHeader builds that table's schema on plain construction, or
' rebuilds it from an XML schema string during binary deserialization or from XML in
' ReadXmlSerializable. Every path ends in InitVars, which points the cached table field at the
' table actually present. ItemHeaderDataTable caches its DataColumn objects in fields that every
' typed ItemHeaderRow property reads, so those fields must be rebound whenever the columns are
' recreated. Base row events are rewrapped as ItemHeaderRowChangeEvent arguments and raised
' through the table's typed events.
Option Strict Off
Option Explicit On

''' <summary>
''' Serializable lets instances go through binary serialization, which comes back in through the
''' protected info/context constructor; DebuggerStepThrough makes the debugger step over this
''' class's code.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class DsHeader
    Inherits DataSet

    ''' <summary>
    ''' Cached reference to the ItemHeader table in Tables, read by the ItemHeader property; it
    ''' becomes Nothing once SchemaChanged runs InitVars after that table is removed.
    ''' </summary>
    Private tableItemHeader As ItemHeaderDataTable

    ''' <summary>
    ''' InitClass builds the default schema before the handler is attached, and only Remove actions
    ''' reach InitVars anyway, so the table added there cannot disturb the cached field.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler serves both collections, so removing a table or a relation re-runs InitVars.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor: if the info carries an "XmlSchema" entry, the schema is rebuilt
    ''' from it instead of from InitClass, and GetSerializationData then loads the row data into
    ''' whichever schema was built.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (schema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            ' The typed table is added under the same name before Merge, so Merge fills it instead
            ' of adding a plain DataTable; it starts with no columns, and MissingSchemaAction.Add
            ' creates them from the loaded schema.
            If Not (ds.Tables("ItemHeader") Is Nothing) Then
                Tables.Add(New ItemHeaderDataTable(ds.Tables("ItemHeader")))
            End If

            ' Dataset-level settings are copied from the loaded schema so the rebuilt set matches
            ' what was serialized rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' The column fields of the typed table are still Nothing at this point; InitVars binds
            ' them to the columns Merge just created.
            InitVars()
        Else
            InitClass()
        End If

        ' Must come after the schema is in place, since the serialized data is loaded into the
        ' existing tables.
        GetSerializationData(info, context)

        ' Attached last, after all schema changes above are done.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ItemHeader() As ItemHeaderDataTable
        Get
            ' Can be Nothing if the table was removed, or if loaded XML held no ItemHeader table.
            Return tableItemHeader
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new DsHeader; InitVars then rebinds the copy's
    ''' cached table and column fields by name to the copy's own objects.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As DsHeader = CType(MyBase.Clone(), DsHeader)
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Returning False here and for Relations keeps the designer from writing the collections out
    ''' as code; the constructors rebuild them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Rebuilds the set from an XML document the same way the deserialization constructor does, but
    ''' the data arrives with the XML, so Merge loads rows and no GetSerializationData step is
    ''' needed.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reset clears existing tables and data first, so the Add below cannot collide with a
        ' table already named ItemHeader.
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)

        If Not (ds.Tables("ItemHeader") Is Nothing) Then
            Tables.Add(New ItemHeaderDataTable(ds.Tables("ItemHeader")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        InitVars()
    End Sub

    ''' <summary>
    ''' Serializes the schema to XML in memory and parses it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end; rewinding to 0 lets the reader see the whole
        ' schema instead of nothing.
        stream.Position = 0

        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds cached references by name after cloning, loading or removal.
    ''' </summary>
    Friend Sub InitVars()
        ' The table under this name must be an ItemHeaderDataTable; a plain DataTable there makes
        ' this cast throw, while a missing table yields Nothing.
        tableItemHeader = CType(Tables("ItemHeader"), ItemHeaderDataTable)

        If Not (tableItemHeader Is Nothing) Then
            tableItemHeader.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema used by plain construction and by deserialization without a schema entry.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsHeader"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsHeader.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With EnforceConstraints on, the ItemNumber primary key is checked on every add and edit,
        ' so a duplicate or missing ItemNumber throws at once.
        Me.EnforceConstraints = True

        tableItemHeader = New ItemHeaderDataTable()
        Tables.Add(tableItemHeader)
    End Sub

    Private Function ShouldSerializeItemHeader() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only Remove actions matter: after a removal, InitVars sets the cached table to Nothing if
    ''' ItemHeader is gone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Handler signature shared by the table's four typed row events.
    ''' </summary>
    Public Delegate Sub ItemHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemHeaderRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ItemHeaderDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are bound by InitClass or InitVars, and every ItemHeaderRow property and
        ''' null helper reads them.
        ''' </summary>
        Private columnActionFLag As DataColumn

        Private columnAL As DataColumn

        Private columnGroupID As DataColumn

        Private columnGroupNumber As DataColumn

        Private columnItemDescription As DataColumn

        Private columnItemNumber As DataColumn

        Private columnItemTypeFlag As DataColumn

        Private columnPluNumber As DataColumn

        Private columnProductGroupNumber As DataColumn

        Private columnUPCCode As DataColumn

        Private columnVATCategory As DataColumn

        ''' <summary>
        ''' Creates the table named "ItemHeader" with its full column set and key.
        ''' </summary>
        Friend Sub New()
            MyBase.New("ItemHeader")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, with no columns or rows; CaseSensitive, Locale and
        ''' Namespace are set only where they differ from the source's DataSet, so otherwise they
        ''' keep following the owning set. The source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name; for example, "en-US" on both sides counts as
            ' equal and leaves Locale untouched.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows still marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property ActionFLagColumn() As DataColumn
            Get
                Return columnActionFLag
            End Get
        End Property

        Friend ReadOnly Property ALColumn() As DataColumn
            Get
                Return columnAL
            End Get
        End Property

        Friend ReadOnly Property GroupIDColumn() As DataColumn
            Get
                Return columnGroupID
            End Get
        End Property

        Friend ReadOnly Property GroupNumberColumn() As DataColumn
            Get
                Return columnGroupNumber
            End Get
        End Property

        Friend ReadOnly Property ItemDescriptionColumn() As DataColumn
            Get
                Return columnItemDescription
            End Get
        End Property

        Friend ReadOnly Property ItemNumberColumn() As DataColumn
            Get
                Return columnItemNumber
            End Get
        End Property

        Friend ReadOnly Property ItemTypeFlagColumn() As DataColumn
            Get
                Return columnItemTypeFlag
            End Get
        End Property

        Friend ReadOnly Property PluNumberColumn() As DataColumn
            Get
                Return columnPluNumber
            End Get
        End Property

        Friend ReadOnly Property ProductGroupNumberColumn() As DataColumn
            Get
                Return columnProductGroupNumber
            End Get
        End Property

        Friend ReadOnly Property UPCCodeColumn() As DataColumn
            Get
                Return columnUPCCode
            End Get
        End Property

        Friend ReadOnly Property VATCategoryColumn() As DataColumn
            Get
                Return columnVATCategory
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table an ItemHeaderRow;
        ''' an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ItemHeaderRow
            Get
                Return CType(Me.Rows(index), ItemHeaderRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events are raised only from the On* overrides below, after the base DataTable
        ''' events have run.
        ''' </summary>
        Public Event ItemHeaderRowChanging As ItemHeaderRowChangeEventHandler

        Public Event ItemHeaderRowChanged As ItemHeaderRowChangeEventHandler

        Public Event ItemHeaderRowDeleting As ItemHeaderRowChangeEventHandler

        Public Event ItemHeaderRowDeleted As ItemHeaderRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewItemHeaderRow; Rows.Add rejects a row that
        ''' belongs to another table.
        ''' </summary>
        Public Overloads Sub AddItemHeaderRow(ByVal row As ItemHeaderRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed in ItemArray positionally, so their order must match the column order
        ''' in InitClass, with ItemNumber sixth. Adding a second row with, say, ItemNumber 5 when 5
        ''' already exists makes Rows.Add throw a ConstraintException.
        ''' </summary>
        Public Overloads Function AddItemHeaderRow(ByVal ActionFLag As String, ByVal AL As String, ByVal GroupID As String, ByVal GroupNumber As String, ByVal ItemDescription As String, ByVal ItemNumber As Integer, ByVal ItemTypeFlag As String, ByVal PluNumber As String, ByVal ProductGroupNumber As String, ByVal UPCCode As String, ByVal VATCategory As String) As ItemHeaderRow
            Dim rowItemHeaderRow As ItemHeaderRow = CType(Me.NewRow, ItemHeaderRow)
            rowItemHeaderRow.ItemArray = New Object() {ActionFLag, AL, GroupID, GroupNumber, ItemDescription, ItemNumber, ItemTypeFlag, PluNumber, ProductGroupNumber, UPCCode, VATCategory}
            Me.Rows.Add(rowItemHeaderRow)
            Return rowItemHeaderRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set up in InitClass, ItemNumber alone, and returns
        ''' Nothing when no row has that number.
        ''' </summary>
        Public Function FindByItemNumber(ByVal ItemNumber As Integer) As ItemHeaderRow
            Return CType(Me.Rows.Find(New Object() {ItemNumber}), ItemHeaderRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table directly, yielding its rows, each an ItemHeaderRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance; InitVars then points the
        ''' clone's column fields at its own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As ItemHeaderDataTable = CType(MyBase.Clone(), ItemHeaderDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes base Clone and Copy produce this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New ItemHeaderDataTable()
        End Function

        ''' <summary>
        ''' Columns(name) returns Nothing for a missing name, so a loaded schema lacking a column
        ''' leaves that field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            columnActionFLag = MyBase.Columns("ActionFLag")
            columnAL = MyBase.Columns("AL")
            columnGroupID = MyBase.Columns("GroupID")
            columnGroupNumber = MyBase.Columns("GroupNumber")
            columnItemDescription = MyBase.Columns("ItemDescription")
            columnItemNumber = MyBase.Columns("ItemNumber")
            columnItemTypeFlag = MyBase.Columns("ItemTypeFlag")
            columnPluNumber = MyBase.Columns("PluNumber")
            columnProductGroupNumber = MyBase.Columns("ProductGroupNumber")
            columnUPCCode = MyBase.Columns("UPCCode")
            columnVATCategory = MyBase.Columns("VATCategory")
        End Sub

        ''' <summary>
        ''' Column order here fixes the ItemArray order used in AddItemHeaderRow; all columns are
        ''' strings except ItemNumber, which is Int32.
        ''' </summary>
        Private Sub InitClass()
            columnActionFLag = New DataColumn("ActionFLag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnActionFLag)
            columnAL = New DataColumn("AL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnAL)
            columnGroupID = New DataColumn("GroupID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnGroupID)
            columnGroupNumber = New DataColumn("GroupNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnGroupNumber)
            columnItemDescription = New DataColumn("ItemDescription", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnItemDescription)
            columnItemNumber = New DataColumn("ItemNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnItemNumber)
            columnItemTypeFlag = New DataColumn("ItemTypeFlag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnItemTypeFlag)
            columnPluNumber = New DataColumn("PluNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPluNumber)
            columnProductGroupNumber = New DataColumn("ProductGroupNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnProductGroupNumber)
            columnUPCCode = New DataColumn("UPCCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnUPCCode)
            columnVATCategory = New DataColumn("VATCategory", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnVATCategory)
            ' The True argument makes this constraint the table's primary key on ItemNumber, which
            ' FindByItemNumber depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnItemNumber}, True))
            ' A new row's ItemNumber starts as DBNull, so it must be set before the row is added
            ' or the add fails.
            Me.columnItemNumber.AllowDBNull = False
            Me.columnItemNumber.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached row that is not in Rows until passed to AddItemHeaderRow.
        ''' </summary>
        Public Function NewItemHeaderRow() As ItemHeaderRow
            Return CType(Me.NewRow, ItemHeaderRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and during loading, so every row in this table is an ItemHeaderRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ItemHeaderRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ItemHeaderRow)
        End Function

        ''' <summary>
        ''' The base handlers run first; the typed event is raised only when it has subscribers,
        ''' checked through its hidden backing delegate field. The three overrides below follow the
        ''' same pattern.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemHeaderRowChanged(Me, New ItemHeaderRowChangeEvent(CType(e.Row, ItemHeaderRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemHeaderRowChanging(Me, New ItemHeaderRowChangeEvent(CType(e.Row, ItemHeaderRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemHeaderRowDeleted(Me, New ItemHeaderRowChangeEvent(CType(e.Row, ItemHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before the deletion takes effect, so handlers still see the row's values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemHeaderRowDeleting(Me, New ItemHeaderRowChangeEvent(CType(e.Row, ItemHeaderRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove removes the row outright instead of only marking it Deleted as
        ''' DataRow.Delete would, so no pending deletion stays in the change set.
        ''' </summary>
        Public Sub RemoveItemHeaderRow(ByVal row As ItemHeaderRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ItemHeaderRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, cached once so each property reaches its column field directly.
        ''' </summary>
        Private tableItemHeader As ItemHeaderDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so Me.Table is always an ItemHeaderDataTable
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemHeader = CType(Me.Table, ItemHeaderDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the String cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException; check IsActionFLagNull before reading. Each nullable string
        ''' property below works the same way.
        ''' </summary>
        Public Property ActionFLag() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.ActionFLagColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Writing goes through the DataRow indexer, so constraint checks and row change
                ' events fire from here.
                Me(Me.tableItemHeader.ActionFLagColumn) = Value
            End Set
        End Property

        Public Property AL() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.ALColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.ALColumn) = Value
            End Set
        End Property

        Public Property GroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.GroupIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.GroupIDColumn) = Value
            End Set
        End Property

        Public Property GroupNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.GroupNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.GroupNumberColumn) = Value
            End Set
        End Property

        Public Property ItemDescription() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.ItemDescriptionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.ItemDescriptionColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' No Try here, because added rows cannot hold DBNull in this column; on a detached new row
        ''' whose ItemNumber is still unset, the cast throws InvalidCastException unwrapped.
        ''' </summary>
        Public Property ItemNumber() As Integer
            Get
                Return CType(Me(Me.tableItemHeader.ItemNumberColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' Setting a number another row already uses throws a ConstraintException while
                ' constraints are enforced.
                Me(Me.tableItemHeader.ItemNumberColumn) = Value
            End Set
        End Property

        Public Property ItemTypeFlag() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.ItemTypeFlagColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.ItemTypeFlagColumn) = Value
            End Set
        End Property

        Public Property PluNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.PluNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.PluNumberColumn) = Value
            End Set
        End Property

        Public Property ProductGroupNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.ProductGroupNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.ProductGroupNumberColumn) = Value
            End Set
        End Property

        Public Property UPCCode() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.UPCCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.UPCCodeColumn) = Value
            End Set
        End Property

        Public Property VATCategory() As String
            Get
                Try
                    Return CType(Me(Me.tableItemHeader.VATCategoryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableItemHeader.VATCategoryColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Lets callers test for DBNull before the typed getter would throw; ItemNumber has no such
        ''' pair because its column disallows nulls.
        ''' </summary>
        Public Function IsActionFLagNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.ActionFLagColumn)
        End Function

        ''' <summary>
        ''' The typed String setter cannot store DBNull, so this helper is the only typed way to
        ''' clear the value.
        ''' </summary>
        Public Sub SetActionFLagNull()
            Me(Me.tableItemHeader.ActionFLagColumn) = System.Convert.DBNull
        End Sub

        Public Function IsALNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.ALColumn)
        End Function

        Public Sub SetALNull()
            Me(Me.tableItemHeader.ALColumn) = System.Convert.DBNull
        End Sub

        Public Function IsGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.GroupIDColumn)
        End Function

        Public Sub SetGroupIDNull()
            Me(Me.tableItemHeader.GroupIDColumn) = System.Convert.DBNull
        End Sub

        Public Function IsGroupNumberNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.GroupNumberColumn)
        End Function

        Public Sub SetGroupNumberNull()
            Me(Me.tableItemHeader.GroupNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function IsItemDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.ItemDescriptionColumn)
        End Function

        Public Sub SetItemDescriptionNull()
            Me(Me.tableItemHeader.ItemDescriptionColumn) = System.Convert.DBNull
        End Sub

        Public Function IsItemTypeFlagNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.ItemTypeFlagColumn)
        End Function

        Public Sub SetItemTypeFlagNull()
            Me(Me.tableItemHeader.ItemTypeFlagColumn) = System.Convert.DBNull
        End Sub

        Public Function IsPluNumberNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.PluNumberColumn)
        End Function

        Public Sub SetPluNumberNull()
            Me(Me.tableItemHeader.PluNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function IsProductGroupNumberNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.ProductGroupNumberColumn)
        End Function

        Public Sub SetProductGroupNumberNull()
            Me(Me.tableItemHeader.ProductGroupNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function IsUPCCodeNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.UPCCodeColumn)
        End Function

        Public Sub SetUPCCodeNull()
            Me(Me.tableItemHeader.UPCCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function IsVATCategoryNull() As Boolean
            Return Me.IsNull(Me.tableItemHeader.VATCategoryColumn)
        End Function

        ''' <summary>
        ''' Clears VATCategory the same way, after which VATCategory reads throw until it is set
        ''' again.
        ''' </summary>
        Public Sub SetVATCategoryNull()
            Me(Me.tableItemHeader.VATCategoryColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments that carry the changed row and the DataRowAction reported by the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ItemHeaderRowChangeEvent
        Inherits EventArgs

        Private eventRow As ItemHeaderRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Takes both values as given; Row and Action only return them.
        ''' </summary>
        Public Sub New(ByVal row As ItemHeaderRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ItemHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
