Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cyvoro3")>  _
Partial Public Class cyvoro3
    Inherits Global.System.Data.DataSet

    Private tablesend_sms As send_smsDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property send_sms() As send_smsDataTable
        Get
            Return Me.tablesend_sms
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As cyvoro3 = CType(MyBase.Clone,cyvoro3)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.tablesend_sms = CType(MyBase.Tables("send_sms"),send_smsDataTable)
        If (Not (Me.tablesend_sms) Is Nothing) Then
            Me.tablesend_sms.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "cyvoro3"
        Me.EnforceConstraints = true
        Me.tablesend_sms = New send_smsDataTable()
        MyBase.Tables.Add(Me.tablesend_sms)
    End Sub

    Public Delegate Sub send_smsRowChangeEventHandler(ByVal sender As Object, ByVal e As send_smsRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class send_smsDataTable
        Inherits Global.System.Data.TypedTableBase(Of send_smsRow)

        Private columnnum As Global.System.Data.DataColumn
        Private columnmo_name As Global.System.Data.DataColumn
        Private columndatee As Global.System.Data.DataColumn
        Private columncountry_code As Global.System.Data.DataColumn
        Private columnmobile As Global.System.Data.DataColumn
        Private columnpersian As Global.System.Data.DataColumn
        Private columnenglish As Global.System.Data.DataColumn
        Private columnmessage As Global.System.Data.DataColumn
        Private columnstatus As Global.System.Data.DataColumn
        Private columnst_se_date As Global.System.Data.DataColumn
        Private columnst_se_time As Global.System.Data.DataColumn
        Private columnuser_name As Global.System.Data.DataColumn
        Private columncurrent_time As Global.System.Data.DataColumn
        Private columncurrent_date As Global.System.Data.DataColumn
        Private columnsend_type As Global.System.Data.DataColumn
        Private columnmo_code As Global.System.Data.DataColumn
        Private columnerr_desc As Global.System.Data.DataColumn
        Private columnsending_pro_num As Global.System.Data.DataColumn
        Private columnsending_pro_name As Global.System.Data.DataColumn
        Private columngroup_name As Global.System.Data.DataColumn
        Private columngroup_code As Global.System.Data.DataColumn
        Private columnmo_lname As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "send_sms"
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

        Public ReadOnly Property mo_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmo_name
            End Get
        End Property

        Public ReadOnly Property dateeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatee
            End Get
        End Property

        Public ReadOnly Property country_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_code
            End Get
        End Property

        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property

        Public ReadOnly Property persianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersian
            End Get
        End Property

        Public ReadOnly Property englishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenglish
            End Get
        End Property

        Public ReadOnly Property messageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmessage
            End Get
        End Property

        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        Public ReadOnly Property st_se_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_se_date
            End Get
        End Property

        Public ReadOnly Property st_se_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_se_time
            End Get
        End Property

        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property

        Public ReadOnly Property current_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_time
            End Get
        End Property

        Public ReadOnly Property current_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_date
            End Get
        End Property

        Public ReadOnly Property send_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_type
            End Get
        End Property

        Public ReadOnly Property mo_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmo_code
            End Get
        End Property

        Public ReadOnly Property err_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerr_desc
            End Get
        End Property

        Public ReadOnly Property sending_pro_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsending_pro_num
            End Get
        End Property

        Public ReadOnly Property sending_pro_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsending_pro_name
            End Get
        End Property

        Public ReadOnly Property group_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_name
            End Get
        End Property

        Public ReadOnly Property group_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_code
            End Get
        End Property

        Public ReadOnly Property mo_lnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmo_lname
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As send_smsRow
            Get
                Return CType(Me.Rows(index),send_smsRow)
            End Get
        End Property

        Public Event send_smsRowChanging As send_smsRowChangeEventHandler
        Public Event send_smsRowChanged As send_smsRowChangeEventHandler
        Public Event send_smsRowDeleting As send_smsRowChangeEventHandler
        Public Event send_smsRowDeleted As send_smsRowChangeEventHandler

        Public Overloads Sub Addsend_smsRow(ByVal row As send_smsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addsend_smsRow(ByVal num As Integer, ByVal mo_name As String, ByVal datee As String, ByVal country_code As Integer, ByVal mobile As String, ByVal persian As Boolean, ByVal english As Boolean, ByVal message As String, ByVal status As String, ByVal st_se_date As String, ByVal st_se_time As String, ByVal user_name As String, ByVal current_time As String, ByVal current_date As String, ByVal send_type As String, ByVal mo_code As Integer, ByVal err_desc As String, ByVal sending_pro_num As Integer, ByVal sending_pro_name As String, ByVal group_name As String, ByVal group_code As Integer, ByVal mo_lname As String) As send_smsRow
            Dim rowsend_smsRow As send_smsRow = CType(Me.NewRow,send_smsRow)
            Dim columnValuesArray() As Object = New Object() {num, mo_name, datee, country_code, mobile, persian, english, message, status, st_se_date, st_se_time, user_name, current_time, current_date, send_type, mo_code, err_desc, sending_pro_num, sending_pro_name, group_name, group_code, mo_lname}
            rowsend_smsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsend_smsRow)
            Return rowsend_smsRow
        End Function

        Public Function FindBynum(ByVal num As Integer) As send_smsRow
            Return CType(Me.Rows.Find(New Object() {num}),send_smsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As send_smsDataTable = CType(MyBase.Clone,send_smsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New send_smsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columnmo_name = MyBase.Columns("mo_name")
            Me.columndatee = MyBase.Columns("datee")
            Me.columncountry_code = MyBase.Columns("country_code")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columnpersian = MyBase.Columns("persian")
            Me.columnenglish = MyBase.Columns("english")
            Me.columnmessage = MyBase.Columns("message")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnst_se_date = MyBase.Columns("st_se_date")
            Me.columnst_se_time = MyBase.Columns("st_se_time")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columncurrent_time = MyBase.Columns("current_time")
            Me.columncurrent_date = MyBase.Columns("current_date")
            Me.columnsend_type = MyBase.Columns("send_type")
            Me.columnmo_code = MyBase.Columns("mo_code")
            Me.columnerr_desc = MyBase.Columns("err_desc")
            Me.columnsending_pro_num = MyBase.Columns("sending_pro_num")
            Me.columnsending_pro_name = MyBase.Columns("sending_pro_name")
            Me.columngroup_name = MyBase.Columns("group_name")
            Me.columngroup_code = MyBase.Columns("group_code")
            Me.columnmo_lname = MyBase.Columns("mo_lname")
        End Sub

        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnmo_name = New Global.System.Data.DataColumn("mo_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmo_name)
            Me.columndatee = New Global.System.Data.DataColumn("datee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatee)
            Me.columncountry_code = New Global.System.Data.DataColumn("country_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_code)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columnpersian = New Global.System.Data.DataColumn("persian", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersian)
            Me.columnenglish = New Global.System.Data.DataColumn("english", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenglish)
            Me.columnmessage = New Global.System.Data.DataColumn("message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmessage)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnst_se_date = New Global.System.Data.DataColumn("st_se_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_se_date)
            Me.columnst_se_time = New Global.System.Data.DataColumn("st_se_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_se_time)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columncurrent_time = New Global.System.Data.DataColumn("current_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_time)
            Me.columncurrent_date = New Global.System.Data.DataColumn("current_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_date)
            Me.columnsend_type = New Global.System.Data.DataColumn("send_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_type)
            Me.columnmo_code = New Global.System.Data.DataColumn("mo_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmo_code)
            Me.columnerr_desc = New Global.System.Data.DataColumn("err_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerr_desc)
            Me.columnsending_pro_num = New Global.System.Data.DataColumn("sending_pro_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsending_pro_num)
            Me.columnsending_pro_name = New Global.System.Data.DataColumn("sending_pro_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsending_pro_name)
            Me.columngroup_name = New Global.System.Data.DataColumn("group_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_name)
            Me.columngroup_code = New Global.System.Data.DataColumn("group_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_code)
            Me.columnmo_lname = New Global.System.Data.DataColumn("mo_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmo_lname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
        End Sub

        Public Function Newsend_smsRow() As send_smsRow
            Return CType(Me.NewRow,send_smsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New send_smsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(send_smsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent send_smsRowChanged(Me, New send_smsRowChangeEvent(CType(e.Row,send_smsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent send_smsRowChanging(Me, New send_smsRowChangeEvent(CType(e.Row,send_smsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent send_smsRowDeleted(Me, New send_smsRowChangeEvent(CType(e.Row,send_smsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent send_smsRowDeleting(Me, New send_smsRowChangeEvent(CType(e.Row,send_smsRow), e.Action))
        End Sub

        Public Sub Removesend_smsRow(ByVal row As send_smsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class send_smsRow
        Inherits Global.System.Data.DataRow

        Private tablesend_sms As send_smsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesend_sms = CType(Me.Table,send_smsDataTable)
        End Sub

        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablesend_sms.numColumn),Integer)
            End Get
            Set
                Me(Me.tablesend_sms.numColumn) = value
            End Set
        End Property

        Public Property mo_name() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.mo_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mo_name' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.mo_nameColumn) = value
            End Set
        End Property

        Public Property datee() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.dateeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datee' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.dateeColumn) = value
            End Set
        End Property

        Public Property country_code() As Integer
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.country_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'country_code' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.country_codeColumn) = value
            End Set
        End Property

        Public Property mobile() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.mobileColumn) = value
            End Set
        End Property

        Public Property persian() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.persianColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persian' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.persianColumn) = value
            End Set
        End Property

        Public Property english() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.englishColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'english' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.englishColumn) = value
            End Set
        End Property

        Public Property message() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.messageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'message' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.messageColumn) = value
            End Set
        End Property

        Public Property status() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.statusColumn) = value
            End Set
        End Property

        Public Property st_se_date() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.st_se_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_se_date' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.st_se_dateColumn) = value
            End Set
        End Property

        Public Property st_se_time() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.st_se_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_se_time' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.st_se_timeColumn) = value
            End Set
        End Property

        Public Property user_name() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.user_nameColumn) = value
            End Set
        End Property

        Public Property current_time() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.current_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_time' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.current_timeColumn) = value
            End Set
        End Property

        Public Property current_date() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.current_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_date' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.current_dateColumn) = value
            End Set
        End Property

        Public Property send_type() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.send_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'send_type' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.send_typeColumn) = value
            End Set
        End Property

        Public Property mo_code() As Integer
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.mo_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mo_code' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.mo_codeColumn) = value
            End Set
        End Property

        Public Property err_desc() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.err_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'err_desc' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.err_descColumn) = value
            End Set
        End Property

        Public Property sending_pro_num() As Integer
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.sending_pro_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sending_pro_num' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.sending_pro_numColumn) = value
            End Set
        End Property

        Public Property sending_pro_name() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.sending_pro_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sending_pro_name' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.sending_pro_nameColumn) = value
            End Set
        End Property

        Public Property group_name() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.group_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_name' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.group_nameColumn) = value
            End Set
        End Property

        Public Property group_code() As Integer
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.group_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_code' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.group_codeColumn) = value
            End Set
        End Property

        Public Property mo_lname() As String
            Get
                Try
                    Return CType(Me(Me.tablesend_sms.mo_lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mo_lname' in table 'send_sms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesend_sms.mo_lnameColumn) = value
            End Set
        End Property

        Public Function Ismo_nameNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.mo_nameColumn)
        End Function

        Public Sub Setmo_nameNull()
            Me(Me.tablesend_sms.mo_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdateeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.dateeColumn)
        End Function

        Public Sub SetdateeNull()
            Me(Me.tablesend_sms.dateeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscountry_codeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.country_codeColumn)
        End Function

        Public Sub Setcountry_codeNull()
            Me(Me.tablesend_sms.country_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.mobileColumn)
        End Function

        Public Sub SetmobileNull()
            Me(Me.tablesend_sms.mobileColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspersianNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.persianColumn)
        End Function

        Public Sub SetpersianNull()
            Me(Me.tablesend_sms.persianColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsenglishNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.englishColumn)
        End Function

        Public Sub SetenglishNull()
            Me(Me.tablesend_sms.englishColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmessageNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.messageColumn)
        End Function

        Public Sub SetmessageNull()
            Me(Me.tablesend_sms.messageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.statusColumn)
        End Function

        Public Sub SetstatusNull()
            Me(Me.tablesend_sms.statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isst_se_dateNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.st_se_dateColumn)
        End Function

        Public Sub Setst_se_dateNull()
            Me(Me.tablesend_sms.st_se_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isst_se_timeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.st_se_timeColumn)
        End Function

        Public Sub Setst_se_timeNull()
            Me(Me.tablesend_sms.st_se_timeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.user_nameColumn)
        End Function

        Public Sub Setuser_nameNull()
            Me(Me.tablesend_sms.user_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrent_timeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.current_timeColumn)
        End Function

        Public Sub Setcurrent_timeNull()
            Me(Me.tablesend_sms.current_timeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrent_dateNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.current_dateColumn)
        End Function

        Public Sub Setcurrent_dateNull()
            Me(Me.tablesend_sms.current_dateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issend_typeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.send_typeColumn)
        End Function

        Public Sub Setsend_typeNull()
            Me(Me.tablesend_sms.send_typeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismo_codeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.mo_codeColumn)
        End Function

        Public Sub Setmo_codeNull()
            Me(Me.tablesend_sms.mo_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iserr_descNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.err_descColumn)
        End Function

        Public Sub Seterr_descNull()
            Me(Me.tablesend_sms.err_descColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issending_pro_numNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.sending_pro_numColumn)
        End Function

        Public Sub Setsending_pro_numNull()
            Me(Me.tablesend_sms.sending_pro_numColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issending_pro_nameNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.sending_pro_nameColumn)
        End Function

        Public Sub Setsending_pro_nameNull()
            Me(Me.tablesend_sms.sending_pro_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgroup_nameNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.group_nameColumn)
        End Function

        Public Sub Setgroup_nameNull()
            Me(Me.tablesend_sms.group_nameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isgroup_codeNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.group_codeColumn)
        End Function

        Public Sub Setgroup_codeNull()
            Me(Me.tablesend_sms.group_codeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismo_lnameNull() As Boolean
            Return Me.IsNull(Me.tablesend_sms.mo_lnameColumn)
        End Function

        Public Sub Setmo_lnameNull()
            Me(Me.tablesend_sms.mo_lnameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class send_smsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As send_smsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As send_smsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As send_smsRow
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

Namespace cyvoro3TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class send_smsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.mainConnectionString)
        End Sub

        Public Function max_num() As Integer?
            Return ScalarInteger("SELECT MAX(num) FROM send_sms")
        End Function

        Public Function Insert(ByVal num As Integer, ByVal mo_name As String, ByVal datee As String, ByVal country_code As Integer, ByVal mobile As String, ByVal persian As Boolean, ByVal english As Boolean, ByVal message As String, ByVal status As String, ByVal st_se_date As String, ByVal st_se_time As String, ByVal user_name As String, ByVal current_time As String, ByVal current_date As String, ByVal send_type As String, ByVal mo_code As Integer, ByVal err_desc As String, ByVal sending_pro_num As Integer, ByVal sending_pro_name As String, ByVal group_name As String, ByVal group_code As Integer, ByVal mo_lname As String) As Integer
            Return Execute("INSERT INTO send_sms ([num], [mo_name], [datee], [country_code], [mobile], [persian], [english], [message], [status], [st_se_date], [st_se_time], [user_name], [current_time], [current_date], [send_type], [mo_code], [err_desc], [sending_pro_num], [sending_pro_name], [group_name], [group_code], [mo_lname]) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21)", num, mo_name, datee, country_code, mobile, persian, english, message, status, st_se_date, st_se_time, user_name, current_time, current_date, send_type, mo_code, err_desc, sending_pro_num, sending_pro_name, group_name, group_code, mo_lname)
        End Function

        Public Function UpdateQuery_for_send(ByVal status As String, ByVal st_se_time As String, ByVal current_time As String, ByVal err_desc As String, ByVal Original_mobile As String, ByVal Original_send_type As String, ByVal Original_sending_pro_num As Integer) As Integer
            Return Execute("UPDATE send_sms SET status = @p0, st_se_time = @p1, [current_time] = @p2, err_desc = @p3 WHERE mobile = @p4 AND send_type = @p5 AND sending_pro_num = @p6", status, st_se_time, current_time, err_desc, Original_mobile, Original_send_type, Original_sending_pro_num)
        End Function
    End Class
End Namespace
