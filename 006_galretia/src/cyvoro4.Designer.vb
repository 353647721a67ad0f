Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cyvoro4")>  _
Partial Public Class cyvoro4
    Inherits Global.System.Data.DataSet

    Private tablelog_list As log_listDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property log_list() As log_listDataTable
        Get
            Return Me.tablelog_list
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As cyvoro4 = CType(MyBase.Clone,cyvoro4)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.tablelog_list = CType(MyBase.Tables("log_list"),log_listDataTable)
        If (Not (Me.tablelog_list) Is Nothing) Then
            Me.tablelog_list.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "cyvoro4"
        Me.EnforceConstraints = true
        Me.tablelog_list = New log_listDataTable()
        MyBase.Tables.Add(Me.tablelog_list)
    End Sub

    Public Delegate Sub log_listRowChangeEventHandler(ByVal sender As Object, ByVal e As log_listRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class log_listDataTable
        Inherits Global.System.Data.TypedTableBase(Of log_listRow)

        Private columnID As Global.System.Data.DataColumn
        Private columnnum As Global.System.Data.DataColumn
        Private columnlog_date As Global.System.Data.DataColumn
        Private columnaction_type As Global.System.Data.DataColumn
        Private columntable_name As Global.System.Data.DataColumn
        Private columndescc As Global.System.Data.DataColumn
        Private columnuser_name As Global.System.Data.DataColumn
        Private columnc_date As Global.System.Data.DataColumn
        Private columnc_time As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "log_list"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property

        Public ReadOnly Property log_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog_date
            End Get
        End Property

        Public ReadOnly Property action_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction_type
            End Get
        End Property

        Public ReadOnly Property table_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntable_name
            End Get
        End Property

        Public ReadOnly Property desccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescc
            End Get
        End Property

        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property

        Public ReadOnly Property c_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_date
            End Get
        End Property

        Public ReadOnly Property c_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_time
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As log_listRow
            Get
                Return CType(Me.Rows(index),log_listRow)
            End Get
        End Property

        Public Event log_listRowChanging As log_listRowChangeEventHandler
        Public Event log_listRowChanged As log_listRowChangeEventHandler
        Public Event log_listRowDeleting As log_listRowChangeEventHandler
        Public Event log_listRowDeleted As log_listRowChangeEventHandler

        Public Overloads Sub Addlog_listRow(ByVal row As log_listRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addlog_listRow(ByVal num As Long, ByVal log_date As String, ByVal action_type As String, ByVal table_name As String, ByVal descc As String, ByVal user_name As String, ByVal c_date As String, ByVal c_time As String) As log_listRow
            Dim rowlog_listRow As log_listRow = CType(Me.NewRow,log_listRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, num, log_date, action_type, table_name, descc, user_name, c_date, c_time}
            rowlog_listRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlog_listRow)
            Return rowlog_listRow
        End Function

        Public Function FindByID(ByVal ID As Long) As log_listRow
            Return CType(Me.Rows.Find(New Object() {ID}),log_listRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As log_listDataTable = CType(MyBase.Clone,log_listDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New log_listDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnnum = MyBase.Columns("num")
            Me.columnlog_date = MyBase.Columns("log_date")
            Me.columnaction_type = MyBase.Columns("action_type")
            Me.columntable_name = MyBase.Columns("table_name")
            Me.columndescc = MyBase.Columns("descc")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnc_date = MyBase.Columns("c_date")
            Me.columnc_time = MyBase.Columns("c_time")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnlog_date = New Global.System.Data.DataColumn("log_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog_date)
            Me.columnaction_type = New Global.System.Data.DataColumn("action_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaction_type)
            Me.columntable_name = New Global.System.Data.DataColumn("table_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntable_name)
            Me.columndescc = New Global.System.Data.DataColumn("descc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescc)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnc_date = New Global.System.Data.DataColumn("c_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_date)
            Me.columnc_time = New Global.System.Data.DataColumn("c_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_time)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function Newlog_listRow() As log_listRow
            Return CType(Me.NewRow,log_listRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New log_listRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(log_listRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent log_listRowChanged(Me, New log_listRowChangeEvent(CType(e.Row,log_listRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent log_listRowChanging(Me, New log_listRowChangeEvent(CType(e.Row,log_listRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent log_listRowDeleted(Me, New log_listRowChangeEvent(CType(e.Row,log_listRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent log_listRowDeleting(Me, New log_listRowChangeEvent(CType(e.Row,log_listRow), e.Action))
        End Sub

        Public Sub Removelog_listRow(ByVal row As log_listRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class log_listRow
        Inherits Global.System.Data.DataRow

        Private tablelog_list As log_listDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelog_list = CType(Me.Table,log_listDataTable)
        End Sub

        Public Property ID() As Long
            Get
                Return CType(Me(Me.tablelog_list.IDColumn),Long)
            End Get
            Set
                Me(Me.tablelog_list.IDColumn) = value
            End Set
        End Property

        Public Property num() As Long
            Get
                Try
                    Return CType(Me(Me.tablelog_list.numColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'num' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.numColumn) = value
            End Set
        End Property

        Public Property log_date() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.log_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log_date' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.log_dateColumn) = value
            End Set
        End Property

        Public Property action_type() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.action_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action_type' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.action_typeColumn) = value
            End Set
        End Property

        Public Property table_name() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.table_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'table_name' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.table_nameColumn) = value
            End Set
        End Property

        Public Property descc() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.desccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descc' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.desccColumn) = value
            End Set
        End Property

        Public Property user_name() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.user_nameColumn) = value
            End Set
        End Property

        Public Property c_date() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.c_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_date' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.c_dateColumn) = value
            End Set
        End Property

        Public Property c_time() As String
            Get
                Try
                    Return CType(Me(Me.tablelog_list.c_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_time' in table 'log_list' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelog_list.c_timeColumn) = value
            End Set
        End Property

        Public Function IsnumNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.numColumn)
        End Function

        Public Sub SetnumNull()
            Me(Me.tablelog_list.numColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Islog_dateNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.log_dateColumn)
        End Function

        Public Sub Setlog_dateNull()
            Me(Me.tablelog_list.log_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isaction_typeNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.action_typeColumn)
        End Function

        Public Sub Setaction_typeNull()
            Me(Me.tablelog_list.action_typeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istable_nameNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.table_nameColumn)
        End Function

        Public Sub Settable_nameNull()
            Me(Me.tablelog_list.table_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdesccNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.desccColumn)
        End Function

        Public Sub SetdesccNull()
            Me(Me.tablelog_list.desccColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.user_nameColumn)
        End Function

        Public Sub Setuser_nameNull()
            Me(Me.tablelog_list.user_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isc_dateNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.c_dateColumn)
        End Function

        Public Sub Setc_dateNull()
            Me(Me.tablelog_list.c_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isc_timeNull() As Boolean
            Return Me.IsNull(Me.tablelog_list.c_timeColumn)
        End Function

        Public Sub Setc_timeNull()
            Me(Me.tablelog_list.c_timeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class log_listRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As log_listRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As log_listRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As log_listRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class

Namespace cyvoro4TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class log_listTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub

        Public Function Insert(ByVal log_date As String, ByVal action_type As String, ByVal table_name As String, ByVal descc As String, ByVal user_name As String, ByVal c_date As String, ByVal c_time As String) As Integer
            Return Execute("INSERT INTO log_list (num, log_date, action_type, table_name, descc, user_name, c_date, c_time) VALUES ((SELECT IFNULL(MAX(num), 0) + 1 FROM log_list), @p0, @p1, @p2, @p3, @p4, @p5, @p6)", log_date, action_type, table_name, descc, user_name, c_date, c_time)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class pro_name_listTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub
    End Class
End Namespace
