Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cyvoro")>  _
Partial Public Class cyvoro
    Inherits Global.System.Data.DataSet

    Private tablealarm_book As alarm_bookDataTable
    Private tabletel_book As tel_bookDataTable
    Private tablesalamat_info As salamat_infoDataTable
    Private tableletter As letterDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alarm_book() As alarm_bookDataTable
        Get
            Return Me.tablealarm_book
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tel_book() As tel_bookDataTable
        Get
            Return Me.tabletel_book
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salamat_info() As salamat_infoDataTable
        Get
            Return Me.tablesalamat_info
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property letter() As letterDataTable
        Get
            Return Me.tableletter
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As cyvoro = CType(MyBase.Clone,cyvoro)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.tablealarm_book = CType(MyBase.Tables("alarm_book"),alarm_bookDataTable)
        If (Not (Me.tablealarm_book) Is Nothing) Then
            Me.tablealarm_book.InitVars
        End If
        Me.tabletel_book = CType(MyBase.Tables("tel_book"),tel_bookDataTable)
        If (Not (Me.tabletel_book) Is Nothing) Then
            Me.tabletel_book.InitVars
        End If
        Me.tablesalamat_info = CType(MyBase.Tables("salamat_info"),salamat_infoDataTable)
        If (Not (Me.tablesalamat_info) Is Nothing) Then
            Me.tablesalamat_info.InitVars
        End If
        Me.tableletter = CType(MyBase.Tables("letter"),letterDataTable)
        If (Not (Me.tableletter) Is Nothing) Then
            Me.tableletter.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "cyvoro"
        Me.EnforceConstraints = true
        Me.tablealarm_book = New alarm_bookDataTable()
        MyBase.Tables.Add(Me.tablealarm_book)
        Me.tabletel_book = New tel_bookDataTable()
        MyBase.Tables.Add(Me.tabletel_book)
        Me.tablesalamat_info = New salamat_infoDataTable()
        MyBase.Tables.Add(Me.tablesalamat_info)
        Me.tableletter = New letterDataTable()
        MyBase.Tables.Add(Me.tableletter)
    End Sub

    Public Delegate Sub alarm_bookRowChangeEventHandler(ByVal sender As Object, ByVal e As alarm_bookRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class alarm_bookDataTable
        Inherits Global.System.Data.TypedTableBase(Of alarm_bookRow)

        Private columnnum As Global.System.Data.DataColumn
        Private columndate As Global.System.Data.DataColumn
        Private columntime As Global.System.Data.DataColumn
        Private columnsubject As Global.System.Data.DataColumn
        Private columnuser_name As Global.System.Data.DataColumn
        Private columnuser_code As Global.System.Data.DataColumn
        Private columnalarm As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "alarm_book"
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

        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property

        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property

        Public ReadOnly Property timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime
            End Get
        End Property

        Public ReadOnly Property subjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubject
            End Get
        End Property

        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property

        Public ReadOnly Property user_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_code
            End Get
        End Property

        Public ReadOnly Property alarmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalarm
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As alarm_bookRow
            Get
                Return CType(Me.Rows(index),alarm_bookRow)
            End Get
        End Property

        Public Event alarm_bookRowChanging As alarm_bookRowChangeEventHandler
        Public Event alarm_bookRowChanged As alarm_bookRowChangeEventHandler
        Public Event alarm_bookRowDeleting As alarm_bookRowChangeEventHandler
        Public Event alarm_bookRowDeleted As alarm_bookRowChangeEventHandler

        Public Overloads Sub Addalarm_bookRow(ByVal row As alarm_bookRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addalarm_bookRow(ByVal num As Integer, ByVal [date] As String, ByVal time As String, ByVal subject As String, ByVal user_name As String, ByVal user_code As Integer, ByVal alarm As String) As alarm_bookRow
            Dim rowalarm_bookRow As alarm_bookRow = CType(Me.NewRow,alarm_bookRow)
            Dim columnValuesArray() As Object = New Object() {num, [date], time, subject, user_name, user_code, alarm}
            rowalarm_bookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowalarm_bookRow)
            Return rowalarm_bookRow
        End Function

        Public Function FindBynum(ByVal num As Integer) As alarm_bookRow
            Return CType(Me.Rows.Find(New Object() {num}),alarm_bookRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As alarm_bookDataTable = CType(MyBase.Clone,alarm_bookDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New alarm_bookDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columndate = MyBase.Columns("date")
            Me.columntime = MyBase.Columns("time")
            Me.columnsubject = MyBase.Columns("subject")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnuser_code = MyBase.Columns("user_code")
            Me.columnalarm = MyBase.Columns("alarm")
        End Sub

        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate)
            Me.columntime = New Global.System.Data.DataColumn("time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime)
            Me.columnsubject = New Global.System.Data.DataColumn("subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubject)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnuser_code = New Global.System.Data.DataColumn("user_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_code)
            Me.columnalarm = New Global.System.Data.DataColumn("alarm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalarm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
        End Sub

        Public Function Newalarm_bookRow() As alarm_bookRow
            Return CType(Me.NewRow,alarm_bookRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New alarm_bookRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(alarm_bookRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent alarm_bookRowChanged(Me, New alarm_bookRowChangeEvent(CType(e.Row,alarm_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent alarm_bookRowChanging(Me, New alarm_bookRowChangeEvent(CType(e.Row,alarm_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent alarm_bookRowDeleted(Me, New alarm_bookRowChangeEvent(CType(e.Row,alarm_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent alarm_bookRowDeleting(Me, New alarm_bookRowChangeEvent(CType(e.Row,alarm_bookRow), e.Action))
        End Sub

        Public Sub Removealarm_bookRow(ByVal row As alarm_bookRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class alarm_bookRow
        Inherits Global.System.Data.DataRow

        Private tablealarm_book As alarm_bookDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablealarm_book = CType(Me.Table,alarm_bookDataTable)
        End Sub

        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablealarm_book.numColumn),Integer)
            End Get
            Set
                Me(Me.tablealarm_book.numColumn) = value
            End Set
        End Property

        Public Property [date]() As String
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.dateColumn) = value
            End Set
        End Property

        Public Property time() As String
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.timeColumn) = value
            End Set
        End Property

        Public Property subject() As String
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.subjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subject' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.subjectColumn) = value
            End Set
        End Property

        Public Property user_name() As String
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.user_nameColumn) = value
            End Set
        End Property

        Public Property user_code() As Integer
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.user_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_code' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.user_codeColumn) = value
            End Set
        End Property

        Public Property alarm() As String
            Get
                Try
                    Return CType(Me(Me.tablealarm_book.alarmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alarm' in table 'alarm_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealarm_book.alarmColumn) = value
            End Set
        End Property

        Public Function IsdateNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.dateColumn)
        End Function

        Public Sub SetdateNull()
            Me(Me.tablealarm_book.dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstimeNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.timeColumn)
        End Function

        Public Sub SettimeNull()
            Me(Me.tablealarm_book.timeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssubjectNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.subjectColumn)
        End Function

        Public Sub SetsubjectNull()
            Me(Me.tablealarm_book.subjectColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.user_nameColumn)
        End Function

        Public Sub Setuser_nameNull()
            Me(Me.tablealarm_book.user_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_codeNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.user_codeColumn)
        End Function

        Public Sub Setuser_codeNull()
            Me(Me.tablealarm_book.user_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsalarmNull() As Boolean
            Return Me.IsNull(Me.tablealarm_book.alarmColumn)
        End Function

        Public Sub SetalarmNull()
            Me(Me.tablealarm_book.alarmColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class alarm_bookRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As alarm_bookRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As alarm_bookRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As alarm_bookRow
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

    Public Delegate Sub tel_bookRowChangeEventHandler(ByVal sender As Object, ByVal e As tel_bookRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tel_bookDataTable
        Inherits Global.System.Data.TypedTableBase(Of tel_bookRow)

        Private columnnum As Global.System.Data.DataColumn
        Private columnf_name As Global.System.Data.DataColumn
        Private columnl_name As Global.System.Data.DataColumn
        Private columntel As Global.System.Data.DataColumn
        Private columnfax As Global.System.Data.DataColumn
        Private columnmobile As Global.System.Data.DataColumn
        Private columntel2 As Global.System.Data.DataColumn
        Private columnp_code As Global.System.Data.DataColumn
        Private columnemail As Global.System.Data.DataColumn
        Private columnaddress As Global.System.Data.DataColumn
        Private columnuser_name As Global.System.Data.DataColumn
        Private columnc_time As Global.System.Data.DataColumn
        Private columnc_date As Global.System.Data.DataColumn
        Private columnm_code As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tel_book"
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

        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property

        Public ReadOnly Property f_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_name
            End Get
        End Property

        Public ReadOnly Property l_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl_name
            End Get
        End Property

        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property

        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property

        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property

        Public ReadOnly Property tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel2
            End Get
        End Property

        Public ReadOnly Property p_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_code
            End Get
        End Property

        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property

        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property

        Public ReadOnly Property c_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_time
            End Get
        End Property

        Public ReadOnly Property c_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_date
            End Get
        End Property

        Public ReadOnly Property m_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_code
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tel_bookRow
            Get
                Return CType(Me.Rows(index),tel_bookRow)
            End Get
        End Property

        Public Event tel_bookRowChanging As tel_bookRowChangeEventHandler
        Public Event tel_bookRowChanged As tel_bookRowChangeEventHandler
        Public Event tel_bookRowDeleting As tel_bookRowChangeEventHandler
        Public Event tel_bookRowDeleted As tel_bookRowChangeEventHandler

        Public Overloads Sub Addtel_bookRow(ByVal row As tel_bookRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addtel_bookRow(ByVal num As Integer, ByVal f_name As String, ByVal l_name As String, ByVal tel As String, ByVal fax As String, ByVal mobile As String, ByVal tel2 As String, ByVal p_code As String, ByVal email As String, ByVal address As String, ByVal user_name As String, ByVal c_time As String, ByVal c_date As String, ByVal m_code As Integer) As tel_bookRow
            Dim rowtel_bookRow As tel_bookRow = CType(Me.NewRow,tel_bookRow)
            Dim columnValuesArray() As Object = New Object() {num, f_name, l_name, tel, fax, mobile, tel2, p_code, email, address, user_name, c_time, c_date, m_code}
            rowtel_bookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtel_bookRow)
            Return rowtel_bookRow
        End Function

        Public Function FindBynum(ByVal num As Integer) As tel_bookRow
            Return CType(Me.Rows.Find(New Object() {num}),tel_bookRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tel_bookDataTable = CType(MyBase.Clone,tel_bookDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tel_bookDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columnf_name = MyBase.Columns("f_name")
            Me.columnl_name = MyBase.Columns("l_name")
            Me.columntel = MyBase.Columns("tel")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columntel2 = MyBase.Columns("tel2")
            Me.columnp_code = MyBase.Columns("p_code")
            Me.columnemail = MyBase.Columns("email")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnc_time = MyBase.Columns("c_time")
            Me.columnc_date = MyBase.Columns("c_date")
            Me.columnm_code = MyBase.Columns("m_code")
        End Sub

        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnf_name = New Global.System.Data.DataColumn("f_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_name)
            Me.columnl_name = New Global.System.Data.DataColumn("l_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl_name)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columntel2 = New Global.System.Data.DataColumn("tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel2)
            Me.columnp_code = New Global.System.Data.DataColumn("p_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_code)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnc_time = New Global.System.Data.DataColumn("c_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_time)
            Me.columnc_date = New Global.System.Data.DataColumn("c_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_date)
            Me.columnm_code = New Global.System.Data.DataColumn("m_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_code)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
        End Sub

        Public Function Newtel_bookRow() As tel_bookRow
            Return CType(Me.NewRow,tel_bookRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tel_bookRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tel_bookRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tel_bookRowChanged(Me, New tel_bookRowChangeEvent(CType(e.Row,tel_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tel_bookRowChanging(Me, New tel_bookRowChangeEvent(CType(e.Row,tel_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tel_bookRowDeleted(Me, New tel_bookRowChangeEvent(CType(e.Row,tel_bookRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tel_bookRowDeleting(Me, New tel_bookRowChangeEvent(CType(e.Row,tel_bookRow), e.Action))
        End Sub

        Public Sub Removetel_bookRow(ByVal row As tel_bookRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tel_bookRow
        Inherits Global.System.Data.DataRow

        Private tabletel_book As tel_bookDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletel_book = CType(Me.Table,tel_bookDataTable)
        End Sub

        Public Property num() As Integer
            Get
                Return CType(Me(Me.tabletel_book.numColumn),Integer)
            End Get
            Set
                Me(Me.tabletel_book.numColumn) = value
            End Set
        End Property

        Public Property f_name() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.f_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_name' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.f_nameColumn) = value
            End Set
        End Property

        Public Property l_name() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.l_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l_name' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.l_nameColumn) = value
            End Set
        End Property

        Public Property tel() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.telColumn) = value
            End Set
        End Property

        Public Property fax() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.faxColumn) = value
            End Set
        End Property

        Public Property mobile() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.mobileColumn) = value
            End Set
        End Property

        Public Property tel2() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel2' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.tel2Column) = value
            End Set
        End Property

        Public Property p_code() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.p_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_code' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.p_codeColumn) = value
            End Set
        End Property

        Public Property email() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.emailColumn) = value
            End Set
        End Property

        Public Property address() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.addressColumn) = value
            End Set
        End Property

        Public Property user_name() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.user_nameColumn) = value
            End Set
        End Property

        Public Property c_time() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.c_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_time' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.c_timeColumn) = value
            End Set
        End Property

        Public Property c_date() As String
            Get
                Try
                    Return CType(Me(Me.tabletel_book.c_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_date' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.c_dateColumn) = value
            End Set
        End Property

        Public Property m_code() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletel_book.m_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_code' in table 'tel_book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletel_book.m_codeColumn) = value
            End Set
        End Property

        Public Function Isf_nameNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.f_nameColumn)
        End Function

        Public Sub Setf_nameNull()
            Me(Me.tabletel_book.f_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isl_nameNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.l_nameColumn)
        End Function

        Public Sub Setl_nameNull()
            Me(Me.tabletel_book.l_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.telColumn)
        End Function

        Public Sub SettelNull()
            Me(Me.tabletel_book.telColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.faxColumn)
        End Function

        Public Sub SetfaxNull()
            Me(Me.tabletel_book.faxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.mobileColumn)
        End Function

        Public Sub SetmobileNull()
            Me(Me.tabletel_book.mobileColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel2Null() As Boolean
            Return Me.IsNull(Me.tabletel_book.tel2Column)
        End Function

        Public Sub Settel2Null()
            Me(Me.tabletel_book.tel2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Isp_codeNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.p_codeColumn)
        End Function

        Public Sub Setp_codeNull()
            Me(Me.tabletel_book.p_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.emailColumn)
        End Function

        Public Sub SetemailNull()
            Me(Me.tabletel_book.emailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.addressColumn)
        End Function

        Public Sub SetaddressNull()
            Me(Me.tabletel_book.addressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.user_nameColumn)
        End Function

        Public Sub Setuser_nameNull()
            Me(Me.tabletel_book.user_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isc_timeNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.c_timeColumn)
        End Function

        Public Sub Setc_timeNull()
            Me(Me.tabletel_book.c_timeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isc_dateNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.c_dateColumn)
        End Function

        Public Sub Setc_dateNull()
            Me(Me.tabletel_book.c_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ism_codeNull() As Boolean
            Return Me.IsNull(Me.tabletel_book.m_codeColumn)
        End Function

        Public Sub Setm_codeNull()
            Me(Me.tabletel_book.m_codeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tel_bookRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tel_bookRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tel_bookRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tel_bookRow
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

    Public Delegate Sub salamat_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As salamat_infoRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class salamat_infoDataTable
        Inherits Global.System.Data.TypedTableBase(Of salamat_infoRow)

        Private columnnum As Global.System.Data.DataColumn
        Private columntitle As Global.System.Data.DataColumn
        Private columndesc As Global.System.Data.DataColumn
        Private columngroup_code As Global.System.Data.DataColumn
        Private columngroup_name As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "salamat_info"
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

        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property

        Public ReadOnly Property titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitle
            End Get
        End Property

        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property

        Public ReadOnly Property group_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_code
            End Get
        End Property

        Public ReadOnly Property group_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As salamat_infoRow
            Get
                Return CType(Me.Rows(index),salamat_infoRow)
            End Get
        End Property

        Public Event salamat_infoRowChanging As salamat_infoRowChangeEventHandler
        Public Event salamat_infoRowChanged As salamat_infoRowChangeEventHandler
        Public Event salamat_infoRowDeleting As salamat_infoRowChangeEventHandler
        Public Event salamat_infoRowDeleted As salamat_infoRowChangeEventHandler

        Public Overloads Sub Addsalamat_infoRow(ByVal row As salamat_infoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addsalamat_infoRow(ByVal title As String, ByVal desc As String, ByVal group_code As String, ByVal group_name As String) As salamat_infoRow
            Dim rowsalamat_infoRow As salamat_infoRow = CType(Me.NewRow,salamat_infoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, title, desc, group_code, group_name}
            rowsalamat_infoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsalamat_infoRow)
            Return rowsalamat_infoRow
        End Function

        Public Function FindBynum(ByVal num As Integer) As salamat_infoRow
            Return CType(Me.Rows.Find(New Object() {num}),salamat_infoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As salamat_infoDataTable = CType(MyBase.Clone,salamat_infoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New salamat_infoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columntitle = MyBase.Columns("title")
            Me.columndesc = MyBase.Columns("desc")
            Me.columngroup_code = MyBase.Columns("group_code")
            Me.columngroup_name = MyBase.Columns("group_name")
        End Sub

        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columngroup_code = New Global.System.Data.DataColumn("group_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_code)
            Me.columngroup_name = New Global.System.Data.DataColumn("group_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AutoIncrement = true
            Me.columnnum.AutoIncrementSeed = -1
            Me.columnnum.AutoIncrementStep = -1
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
        End Sub

        Public Function Newsalamat_infoRow() As salamat_infoRow
            Return CType(Me.NewRow,salamat_infoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New salamat_infoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(salamat_infoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent salamat_infoRowChanged(Me, New salamat_infoRowChangeEvent(CType(e.Row,salamat_infoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent salamat_infoRowChanging(Me, New salamat_infoRowChangeEvent(CType(e.Row,salamat_infoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent salamat_infoRowDeleted(Me, New salamat_infoRowChangeEvent(CType(e.Row,salamat_infoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent salamat_infoRowDeleting(Me, New salamat_infoRowChangeEvent(CType(e.Row,salamat_infoRow), e.Action))
        End Sub

        Public Sub Removesalamat_infoRow(ByVal row As salamat_infoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class salamat_infoRow
        Inherits Global.System.Data.DataRow

        Private tablesalamat_info As salamat_infoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesalamat_info = CType(Me.Table,salamat_infoDataTable)
        End Sub

        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablesalamat_info.numColumn),Integer)
            End Get
            Set
                Me(Me.tablesalamat_info.numColumn) = value
            End Set
        End Property

        Public Property title() As String
            Get
                Try
                    Return CType(Me(Me.tablesalamat_info.titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'title' in table 'salamat_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalamat_info.titleColumn) = value
            End Set
        End Property

        Public Property desc() As String
            Get
                Try
                    Return CType(Me(Me.tablesalamat_info.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'salamat_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalamat_info.descColumn) = value
            End Set
        End Property

        Public Property group_code() As String
            Get
                Try
                    Return CType(Me(Me.tablesalamat_info.group_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_code' in table 'salamat_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalamat_info.group_codeColumn) = value
            End Set
        End Property

        Public Property group_name() As String
            Get
                Try
                    Return CType(Me(Me.tablesalamat_info.group_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_name' in table 'salamat_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesalamat_info.group_nameColumn) = value
            End Set
        End Property

        Public Function IstitleNull() As Boolean
            Return Me.IsNull(Me.tablesalamat_info.titleColumn)
        End Function

        Public Sub SettitleNull()
            Me(Me.tablesalamat_info.titleColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablesalamat_info.descColumn)
        End Function

        Public Sub SetdescNull()
            Me(Me.tablesalamat_info.descColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgroup_codeNull() As Boolean
            Return Me.IsNull(Me.tablesalamat_info.group_codeColumn)
        End Function

        Public Sub Setgroup_codeNull()
            Me(Me.tablesalamat_info.group_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgroup_nameNull() As Boolean
            Return Me.IsNull(Me.tablesalamat_info.group_nameColumn)
        End Function

        Public Sub Setgroup_nameNull()
            Me(Me.tablesalamat_info.group_nameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class salamat_infoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As salamat_infoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As salamat_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As salamat_infoRow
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

    Public Delegate Sub letterRowChangeEventHandler(ByVal sender As Object, ByVal e As letterRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class letterDataTable
        Inherits Global.System.Data.TypedTableBase(Of letterRow)

        Private columnnum As Global.System.Data.DataColumn
        Private columngirandeh As Global.System.Data.DataColumn
        Private columncompany_faaliat As Global.System.Data.DataColumn
        Private columncompany_add As Global.System.Data.DataColumn
        Private columncompany_tabliqat As Global.System.Data.DataColumn
        Private columncompany_fax As Global.System.Data.DataColumn
        Private columnmanager_mobile As Global.System.Data.DataColumn
        Private columncompany_tel As Global.System.Data.DataColumn
        Private columncompany_manager As Global.System.Data.DataColumn
        Private columncompany_name As Global.System.Data.DataColumn
        Private columnl_time As Global.System.Data.DataColumn
        Private columnuser_name As Global.System.Data.DataColumn
        Private columnl_date As Global.System.Data.DataColumn
        Private columndescc As Global.System.Data.DataColumn
        Private columngirandeh_add As Global.System.Data.DataColumn
        Private columngirandeh_tell As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "letter"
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

        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property

        Public ReadOnly Property girandehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh
            End Get
        End Property

        Public ReadOnly Property company_faaliatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_faaliat
            End Get
        End Property

        Public ReadOnly Property company_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_add
            End Get
        End Property

        Public ReadOnly Property company_tabliqatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_tabliqat
            End Get
        End Property

        Public ReadOnly Property company_faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_fax
            End Get
        End Property

        Public ReadOnly Property manager_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanager_mobile
            End Get
        End Property

        Public ReadOnly Property company_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_tel
            End Get
        End Property

        Public ReadOnly Property company_managerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_manager
            End Get
        End Property

        Public ReadOnly Property company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_name
            End Get
        End Property

        Public ReadOnly Property l_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl_time
            End Get
        End Property

        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property

        Public ReadOnly Property l_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl_date
            End Get
        End Property

        Public ReadOnly Property desccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescc
            End Get
        End Property

        Public ReadOnly Property girandeh_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh_add
            End Get
        End Property

        Public ReadOnly Property girandeh_tellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh_tell
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As letterRow
            Get
                Return CType(Me.Rows(index),letterRow)
            End Get
        End Property

        Public Event letterRowChanging As letterRowChangeEventHandler
        Public Event letterRowChanged As letterRowChangeEventHandler
        Public Event letterRowDeleting As letterRowChangeEventHandler
        Public Event letterRowDeleted As letterRowChangeEventHandler

        Public Overloads Sub AddletterRow(ByVal row As letterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddletterRow(ByVal num As Integer, ByVal girandeh As String, ByVal company_faaliat As String, ByVal company_add As String, ByVal company_tabliqat As String, ByVal company_fax As String, ByVal manager_mobile As String, ByVal company_tel As String, ByVal company_manager As String, ByVal company_name As String, ByVal l_time As String, ByVal user_name As String, ByVal l_date As String, ByVal descc As String, ByVal girandeh_add As String, ByVal girandeh_tell As String) As letterRow
            Dim rowletterRow As letterRow = CType(Me.NewRow,letterRow)
            Dim columnValuesArray() As Object = New Object() {num, girandeh, company_faaliat, company_add, company_tabliqat, company_fax, manager_mobile, company_tel, company_manager, company_name, l_time, user_name, l_date, descc, girandeh_add, girandeh_tell}
            rowletterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowletterRow)
            Return rowletterRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As letterDataTable = CType(MyBase.Clone,letterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New letterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columngirandeh = MyBase.Columns("girandeh")
            Me.columncompany_faaliat = MyBase.Columns("company_faaliat")
            Me.columncompany_add = MyBase.Columns("company_add")
            Me.columncompany_tabliqat = MyBase.Columns("company_tabliqat")
            Me.columncompany_fax = MyBase.Columns("company_fax")
            Me.columnmanager_mobile = MyBase.Columns("manager_mobile")
            Me.columncompany_tel = MyBase.Columns("company_tel")
            Me.columncompany_manager = MyBase.Columns("company_manager")
            Me.columncompany_name = MyBase.Columns("company_name")
            Me.columnl_time = MyBase.Columns("l_time")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnl_date = MyBase.Columns("l_date")
            Me.columndescc = MyBase.Columns("descc")
            Me.columngirandeh_add = MyBase.Columns("girandeh_add")
            Me.columngirandeh_tell = MyBase.Columns("girandeh_tell")
        End Sub

        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columngirandeh = New Global.System.Data.DataColumn("girandeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirandeh)
            Me.columncompany_faaliat = New Global.System.Data.DataColumn("company_faaliat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_faaliat)
            Me.columncompany_add = New Global.System.Data.DataColumn("company_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_add)
            Me.columncompany_tabliqat = New Global.System.Data.DataColumn("company_tabliqat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_tabliqat)
            Me.columncompany_fax = New Global.System.Data.DataColumn("company_fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_fax)
            Me.columnmanager_mobile = New Global.System.Data.DataColumn("manager_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_mobile)
            Me.columncompany_tel = New Global.System.Data.DataColumn("company_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_tel)
            Me.columncompany_manager = New Global.System.Data.DataColumn("company_manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_manager)
            Me.columncompany_name = New Global.System.Data.DataColumn("company_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_name)
            Me.columnl_time = New Global.System.Data.DataColumn("l_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl_time)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnl_date = New Global.System.Data.DataColumn("l_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl_date)
            Me.columndescc = New Global.System.Data.DataColumn("descc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescc)
            Me.columngirandeh_add = New Global.System.Data.DataColumn("girandeh_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirandeh_add)
            Me.columngirandeh_tell = New Global.System.Data.DataColumn("girandeh_tell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirandeh_tell)
        End Sub

        Public Function NewletterRow() As letterRow
            Return CType(Me.NewRow,letterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New letterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(letterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent letterRowChanged(Me, New letterRowChangeEvent(CType(e.Row,letterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent letterRowChanging(Me, New letterRowChangeEvent(CType(e.Row,letterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent letterRowDeleted(Me, New letterRowChangeEvent(CType(e.Row,letterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent letterRowDeleting(Me, New letterRowChangeEvent(CType(e.Row,letterRow), e.Action))
        End Sub

        Public Sub RemoveletterRow(ByVal row As letterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class letterRow
        Inherits Global.System.Data.DataRow

        Private tableletter As letterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableletter = CType(Me.Table,letterDataTable)
        End Sub

        Public Property num() As Integer
            Get
                Try
                    Return CType(Me(Me.tableletter.numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'num' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.numColumn) = value
            End Set
        End Property

        Public Property girandeh() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.girandehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.girandehColumn) = value
            End Set
        End Property

        Public Property company_faaliat() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_faaliatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_faaliat' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_faaliatColumn) = value
            End Set
        End Property

        Public Property company_add() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_add' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_addColumn) = value
            End Set
        End Property

        Public Property company_tabliqat() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_tabliqatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_tabliqat' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_tabliqatColumn) = value
            End Set
        End Property

        Public Property company_fax() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_fax' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_faxColumn) = value
            End Set
        End Property

        Public Property manager_mobile() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.manager_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manager_mobile' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.manager_mobileColumn) = value
            End Set
        End Property

        Public Property company_tel() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_tel' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_telColumn) = value
            End Set
        End Property

        Public Property company_manager() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_managerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_manager' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_managerColumn) = value
            End Set
        End Property

        Public Property company_name() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'company_name' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.company_nameColumn) = value
            End Set
        End Property

        Public Property l_time() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.l_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l_time' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.l_timeColumn) = value
            End Set
        End Property

        Public Property user_name() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.user_nameColumn) = value
            End Set
        End Property

        Public Property l_date() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.l_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l_date' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.l_dateColumn) = value
            End Set
        End Property

        Public Property descc() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.desccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descc' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.desccColumn) = value
            End Set
        End Property

        Public Property girandeh_add() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.girandeh_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh_add' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.girandeh_addColumn) = value
            End Set
        End Property

        Public Property girandeh_tell() As String
            Get
                Try
                    Return CType(Me(Me.tableletter.girandeh_tellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'girandeh_tell' in table 'letter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableletter.girandeh_tellColumn) = value
            End Set
        End Property

        Public Function IsnumNull() As Boolean
            Return Me.IsNull(Me.tableletter.numColumn)
        End Function

        Public Sub SetnumNull()
            Me(Me.tableletter.numColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsgirandehNull() As Boolean
            Return Me.IsNull(Me.tableletter.girandehColumn)
        End Function

        Public Sub SetgirandehNull()
            Me(Me.tableletter.girandehColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_faaliatNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_faaliatColumn)
        End Function

        Public Sub Setcompany_faaliatNull()
            Me(Me.tableletter.company_faaliatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_addNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_addColumn)
        End Function

        Public Sub Setcompany_addNull()
            Me(Me.tableletter.company_addColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_tabliqatNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_tabliqatColumn)
        End Function

        Public Sub Setcompany_tabliqatNull()
            Me(Me.tableletter.company_tabliqatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_faxNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_faxColumn)
        End Function

        Public Sub Setcompany_faxNull()
            Me(Me.tableletter.company_faxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismanager_mobileNull() As Boolean
            Return Me.IsNull(Me.tableletter.manager_mobileColumn)
        End Function

        Public Sub Setmanager_mobileNull()
            Me(Me.tableletter.manager_mobileColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_telNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_telColumn)
        End Function

        Public Sub Setcompany_telNull()
            Me(Me.tableletter.company_telColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_managerNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_managerColumn)
        End Function

        Public Sub Setcompany_managerNull()
            Me(Me.tableletter.company_managerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscompany_nameNull() As Boolean
            Return Me.IsNull(Me.tableletter.company_nameColumn)
        End Function

        Public Sub Setcompany_nameNull()
            Me(Me.tableletter.company_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isl_timeNull() As Boolean
            Return Me.IsNull(Me.tableletter.l_timeColumn)
        End Function

        Public Sub Setl_timeNull()
            Me(Me.tableletter.l_timeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tableletter.user_nameColumn)
        End Function

        Public Sub Setuser_nameNull()
            Me(Me.tableletter.user_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isl_dateNull() As Boolean
            Return Me.IsNull(Me.tableletter.l_dateColumn)
        End Function

        Public Sub Setl_dateNull()
            Me(Me.tableletter.l_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdesccNull() As Boolean
            Return Me.IsNull(Me.tableletter.desccColumn)
        End Function

        Public Sub SetdesccNull()
            Me(Me.tableletter.desccColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgirandeh_addNull() As Boolean
            Return Me.IsNull(Me.tableletter.girandeh_addColumn)
        End Function

        Public Sub Setgirandeh_addNull()
            Me(Me.tableletter.girandeh_addColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgirandeh_tellNull() As Boolean
            Return Me.IsNull(Me.tableletter.girandeh_tellColumn)
        End Function

        Public Sub Setgirandeh_tellNull()
            Me(Me.tableletter.girandeh_tellColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class letterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As letterRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As letterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As letterRow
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

Namespace cyvoroTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class alarm_bookTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub

        Public Function max_nummm() As Integer?
            Return ScalarInteger("SELECT MAX(num) FROM alarm_book")
        End Function

        Public Function FillBy_load(ByVal dataTable As cyvoro.alarm_bookDataTable, ByVal _date As String, ByVal user_code As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM alarm_book WHERE [date] = @p0 AND user_code = @p1 ORDER BY [time]", _date, user_code)
        End Function

        Public Function FillBy_user_all(ByVal dataTable As cyvoro.alarm_bookDataTable, ByVal user_code As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM alarm_book WHERE user_code = @p0 ORDER BY [date], [time]", user_code)
        End Function

        Public Function Update(ByVal dataTable As cyvoro.alarm_bookDataTable) As Integer
            Return UpdateTable(dataTable, "num")
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class tel_bookTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub

        Public Function FillBy_mcode(ByVal dataTable As cyvoro.tel_bookDataTable, ByVal m_code As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM tel_book WHERE m_code = @p0", m_code)
        End Function

        Public Function max_nummm() As Integer?
            Return ScalarInteger("SELECT MAX(num) FROM tel_book")
        End Function

        Public Function Insert(ByVal num As Integer, ByVal f_name As String, ByVal l_name As String, ByVal tel As String, ByVal fax As String, ByVal mobile As String, ByVal tel2 As String, ByVal p_code As String, ByVal email As String, ByVal address As String, ByVal user_name As String, ByVal c_time As String, ByVal c_date As String, ByVal m_code As Integer) As Integer
            Return Execute("INSERT INTO tel_book (num, f_name, l_name, tel, fax, mobile, tel2, p_code, email, address, user_name, c_time, c_date, m_code) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)", num, f_name, l_name, tel, fax, mobile, tel2, p_code, email, address, user_name, c_time, c_date, m_code)
        End Function

        Public Function Update_by_mcode(ByVal f_name As String, ByVal l_name As String, ByVal tel As String, ByVal fax As String, ByVal mobile As String, ByVal tel2 As String, ByVal p_code As String, ByVal email As String, ByVal address As String, ByVal user_name As String, ByVal c_time As String, ByVal c_date As String, ByVal Original_m_code As Integer) As Integer
            Return Execute("UPDATE tel_book SET f_name = @p0, l_name = @p1, tel = @p2, fax = @p3, mobile = @p4, tel2 = @p5, p_code = @p6, email = @p7, address = @p8, user_name = @p9, c_time = @p10, c_date = @p11 WHERE m_code = @p12", f_name, l_name, tel, fax, mobile, tel2, p_code, email, address, user_name, c_time, c_date, Original_m_code)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class salamat_infoTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub

        Public Function FillBy_num(ByVal dataTable As cyvoro.salamat_infoDataTable, ByVal num As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM salamat_info WHERE num = @p0", num)
        End Function
    End Class
End Namespace
