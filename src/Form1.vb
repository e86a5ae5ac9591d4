Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code " 

    ''' <summary>
    ''' WithEvents fields let handlers attach through Handles clauses. Assigning a new instance to
    ''' one of these fields unhooks its handlers from the old object and hooks them to the new one.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' Each list view field, like ListView1, is Nothing until something assigns it, and New calls
    ''' InitializeComponent before anything else, so constructor code that touches these controls
    ''' must come after that call.
    ''' </summary>
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    ''' <summary>
    ''' A column header appears only once it is added to a ListView's Columns collection, and the
    ''' numbered names do not say which list view or position each one gets, so check where each is
    ''' added before renaming or reordering.
    ''' </summary>
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' SelectedIndex on a ListBox is -1 when nothing is selected, so code that indexes Items with
    ''' it must test for that value first.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' OpenFileDialog (OFDIAlog) and other shell dialogs need a single-threaded apartment. Without
    ''' this attribute, ShowDialog throws ThreadStateException, so keep it on the entry point.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Run blocks while it pumps messages for this form. Closing the form returns from Main and
        ' ends the process, so nothing placed after this line runs while the window is open.
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Header numbers run out of order across the class (23 to 27 here, 28 to 42 further down), and
    ''' display order comes from the order headers are added to a Columns collection, not from this
    ''' declaration order.
    ''' </summary>
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A Button's Click also fires when it has focus and the user presses Space or Enter, so
    ''' handlers cannot assume a mouse click.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' OleDbDataAdapter Fill and Update open a closed connection for the call and close it again,
    ''' but leave an already open one open; a command run directly with ExecuteReader or
    ''' ExecuteNonQuery needs the connection opened first.
    ''' </summary>
    Friend WithEvents DBConn As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' The commands numbered 1 form one select, insert, update and delete set, and sets 2, 3 and 4
    ''' repeat that pattern; which adapter uses a set depends on the adapter property each command
    ''' is assigned to.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' OleDb parameters are positional: each ? in the command text takes the parameter at the same
    ''' index in Parameters, whatever its name, so adding or moving a column in the SQL needs the
    ''' same change in the parameter list.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update sends each row through InsertCommand, UpdateCommand or DeleteCommand by its RowState
    ''' of Added, Modified or Deleted, skips Unchanged rows and accepts changes on rows that
    ''' succeed; an update or delete that affects zero rows raises DBConcurrencyException by
    ''' default.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Declared WithEvents so adapter events can be handled through Handles clauses. Removing
    ''' WithEvents breaks any such clause at compile time.
    ''' </summary>
    Friend WithEvents DAPrice As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' DsPrice1 is a typed dataset instance. Replacing the field's object drops rows already loaded
    ''' unless they are filled again.
    ''' </summary>
    Friend WithEvents DsPrice1 As Project1.DSPrice
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill appends rows to the target table; if that table has a primary key, incoming rows with a
    ''' matching key overwrite existing ones, so filling twice without Clear duplicates rows only in
    ''' tables that have no key.
    ''' </summary>
    Friend WithEvents DaUserdefine As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Edits to rows in this dataset stay in memory until an adapter's Update writes them, and
    ''' HasChanges reports whether any row still holds pending changes.
    ''' </summary>
    Friend WithEvents DsUserD1 As Project1.DSUserD
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user picks a file, so test the result
    ''' before using FileName.
    ''' </summary>
    Friend WithEvents OFDIAlog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Setting Enabled or Visible on a group box applies to every control placed inside it,
    ''' switching that whole set of inputs at once.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckedChanged fires when Checked is set from code as well as by a click, so its handlers
    ''' also run during programmatic updates.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader42 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' MyBase.New sets up the Form before InitializeComponent sets its properties, and KeyPreview
    ''' is assigned last so it overrides any value set during initialization.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Form1_KeyDown sees F1 before the focused box does.
        Me.KeyPreview = True
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called from code; on a finalizer pass it is False
        ' and other managed objects may already be finalized, so components is left alone then.
        If disposing Then
            ' components stays Nothing unless something assigned a container to it, so this test
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form releases its child controls and window handle, so this call runs whatever
        ' the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Tooltip text is stored per control through SetToolTip, so one ToolTip component serves every
    ''' control on the form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Forms Timer raises Tick on the UI thread, so handlers may update controls directly, but
    ''' Tick waits while that thread is busy and never fires until Enabled is True or Start is
    ''' called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader38 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader39 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text on a blank TextBox is an empty string, and CInt or CDbl on an empty string throws
    ''' InvalidCastException, so check input before converting.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LB1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value must lie from Minimum to Maximum: with the defaults 0 and 100, setting 101 throws
    ''' ArgumentOutOfRangeException, so raise Maximum or clamp before assigning.
    ''' </summary>
    Friend WithEvents PB2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    ''' <summary>
    ''' A HelpProvider shows help when a control raises HelpRequested, which F1 does; a control with
    ''' no HelpString or HelpNamespace set through this provider shows nothing.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Command set 4 is declared next to DAHeader and DsHeader1, but declaration order does not
    ''' pair them; the adapter's command properties do.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAHeader As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Reading a DBNull column through a typed dataset's row property throws StrongTypingException,
    ''' so test with the generated IsColumnNull method before reading nullable columns.
    ''' </summary>
    Friend WithEvents DsHeader1 As Project1.DsHeader
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' PB1 keeps the same Value range rule as PB2, while PerformStep adds Step to Value and stops
    ''' at Maximum instead of throwing.
    ''' </summary>
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a label's Text from a worker thread throws InvalidOperationException when
    ''' cross-thread checks are on, so such updates go through Invoke.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
#End Region

End Class
