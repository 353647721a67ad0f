' A typed DataSet holding two strongly typed tables, sorah_list and quran_se, whose rows are
' exposed as sorah_listRow and quran_seRow. The quran_se table builds its twelve columns in
' InitClass, inside BeginInit and EndInit, and makes ID a non-null primary key that FindByID
' relies on. Rows come from the base NewRow, which calls the overridden NewRowFromBuilder, so
' every row in a table has its typed row class and the casts in the accessors and events hold.
' Deserialization and Clone skip InitClass and call InitVars instead, which rebinds the cached
' column fields by name. GetTypedTableSchema describes a table for XML serialization and adds the
' dataset schema to the caller's schema set only when no byte-identical copy is already there.
Partial Public Class velbenex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sorah_listDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not in Rows until passed to the
        ''' table's Rows.Add. The cast holds because NewRow builds the row through NewRowFromBuilder
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newsorah_listRow() As sorah_listRow
            Return CType(Me.NewRow,sorah_listRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a new row object, so every row in sorah_list
        ''' is a sorah_listRow. It must stay in step with GetRowType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sorah_listRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class NewRowFromBuilder produces, so both overrides must
        ''' name the same type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sorah_listRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed sorah_listRowChanged event. The action passed on is the
        ''' base one, such as Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sorah_listRowChanged(Me, New sorah_listRowChangeEvent(CType(e.Row,sorah_listRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, after the untyped RowChanging handlers have run, so
        ''' typed handlers see the row before the new values are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sorah_listRowChanging(Me, New sorah_listRowChangeEvent(CType(e.Row,sorah_listRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards a completed deletion as a typed event after the base handlers have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sorah_listRowDeleted(Me, New sorah_listRowChangeEvent(CType(e.Row,sorah_listRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards a pending deletion as a typed event, before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sorah_listRowDeleting(Me, New sorah_listRowChangeEvent(CType(e.Row,sorah_listRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, so unlike calling Delete on
        ''' the row it leaves no deleted row behind for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removesorah_listRow(ByVal row As sorah_listRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for a table when the type is serialized. The returned type
        ''' is a sequence of loosely validated elements, with fixed attributes naming the dataset
        ''' namespace and the table type. As a side effect it makes sure the set xs holds the
        ''' dataset's own schema, adding it only when no byte-identical schema with the same target
        ''' namespace is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read the namespace and to produce the
            ' dataset schema.
            Dim ds As velbenex = New velbenex()
            ' First element slot: zero or more elements from the XML Schema namespace.
            ' Decimal.MaxValue serves as an unbounded maximum, and Lax validates only the elements
            ' a schema is known for.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second slot: a diffgram element with MinOccurs set to 1; MaxOccurs is left at its
            ' default of 1, so exactly one such element is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes, so a reader of the schema can tell which dataset namespace
            ' and which table type the element stands for.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sorah_listDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema whose target namespace decides whether xs already has something
            ' to compare against.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for that namespace is a byte comparison needed;
            ' otherwise control drops straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1 and compared against each
                    ' existing schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each schema is written, so no bytes from the
                        ' previous schema remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first filter; schemas of different byte length
                        ' are skipped without reading.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step while bytes agree. For two identical
                            ' 10-byte serializations the loop reads ten pairs and leaves
                            ' s1.Position at 10, equal to s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already registered, so the type is returned
                            ' without adding a second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every exit from the Try, including the early
                    ' Return, so both memory streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or when no existing schema matched,
            ' so the dataset schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class quran_seDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, filled either by InitClass when the table is built or by
        ''' InitVars when the columns already exist. The typed accessors read these fields, so they
        ''' are Nothing until one of the two has run.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsoorah_num As Global.System.Data.DataColumn
        
        Private columnayah_num As Global.System.Data.DataColumn
        
        Private columnayah_text As Global.System.Data.DataColumn
        
        Private columnsimple_ayah_text As Global.System.Data.DataColumn
        
        Private columnid_makarem As Global.System.Data.DataColumn
        
        Private columnmean_makarem As Global.System.Data.DataColumn
        
        Private columnid_ansari As Global.System.Data.DataColumn
        
        Private columnmean_ansari As Global.System.Data.DataColumn
        
        Private columnid_qomshi As Global.System.Data.DataColumn
        
        Private columnmean_qomshei As Global.System.Data.DataColumn
        
        Private columnsoorah_name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a fresh table: the name is set first, then InitClass creates the columns and key
        ''' inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "quran_se"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table without creating any columns. The
        ''' table must belong to a DataSet, since its DataSet properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its dataset, so values the source simply inherits are not fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string forms rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data; InitVars then binds
        ''' the cached fields to them, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column field set by InitClass or InitVars; each of the following column
        ''' properties works the same way for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property soorah_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoorah_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ayah_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnayah_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ayah_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnayah_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property simple_ayah_textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsimple_ayah_text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_makaremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_makarem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mean_makaremColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmean_makarem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_ansariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ansari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mean_ansariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmean_ansari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_qomshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_qomshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mean_qomsheiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmean_qomshei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property soorah_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoorah_name
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows that are marked deleted but not yet removed
        ''' by AcceptChanges. Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result; an index outside 0 to Count minus 1 fails
        ''' in the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As quran_seRow
            Get
                Return CType(Me.Rows(index),quran_seRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised by the OnRow overrides below after the matching untyped base
        ''' events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quran_seRowChanging As quran_seRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quran_seRowChanged As quran_seRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quran_seRowDeleting As quran_seRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event quran_seRowDeleted As quran_seRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was created by this table, normally through Newquran_seRow. The ID
        ''' constraints are checked here, so a null or duplicate ID is rejected and the row is not
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addquran_seRow(ByVal row As quran_seRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The values are assigned by position, so the
        ''' argument order must match the column order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addquran_seRow(ByVal ID As Integer, ByVal soorah_num As Short, ByVal ayah_num As Short, ByVal ayah_text As String, ByVal simple_ayah_text As String, ByVal id_makarem As Integer, ByVal mean_makarem As String, ByVal id_ansari As Integer, ByVal mean_ansari As String, ByVal id_qomshi As Integer, ByVal mean_qomshei As String, ByVal soorah_name As String) As quran_seRow
            Dim rowquran_seRow As quran_seRow = CType(Me.NewRow,quran_seRow)
            ' Position decides the column: index 0 goes to ID, 1 to soorah_num, 2 to ayah_num, and
            ' so on up to index 11 for soorah_name. Reordering columns in InitClass without
            ' changing this array would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ID, soorah_num, ayah_num, ayah_text, simple_ayah_text, id_makarem, mean_makarem, id_ansari, mean_ansari, id_qomshi, mean_qomshei, soorah_name}
            ' The values are set while the row is still detached; the unique ID check only applies
            ' once Rows.Add puts the row in the table.
            rowquran_seRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowquran_seRow)
            Return rowquran_seRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the primary key set up as Constraint1 in InitClass and returns
        ''' Nothing when no row has that ID, so callers must check for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As quran_seRow
            Return CType(Me.Rows.Find(New Object() {ID}),quran_seRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each yields the rows as DataRow objects that callers cast to
        ''' quran_seRow themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows. InitVars then reads the clone's own
        ''' columns by name so its typed accessors refer to the clone's collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As quran_seDataTable = CType(MyBase.Clone,quran_seDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create a copy as a quran_seDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New quran_seDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing collection. A name that does not match
        ''' InitClass leaves its field Nothing, because the string indexer returns Nothing for an
        ''' unknown column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsoorah_num = MyBase.Columns("soorah_num")
            Me.columnayah_num = MyBase.Columns("ayah_num")
            Me.columnayah_text = MyBase.Columns("ayah_text")
            Me.columnsimple_ayah_text = MyBase.Columns("simple_ayah_text")
            Me.columnid_makarem = MyBase.Columns("id_makarem")
            Me.columnmean_makarem = MyBase.Columns("mean_makarem")
            Me.columnid_ansari = MyBase.Columns("id_ansari")
            Me.columnmean_ansari = MyBase.Columns("mean_ansari")
            Me.columnid_qomshi = MyBase.Columns("id_qomshi")
            Me.columnmean_qomshei = MyBase.Columns("mean_qomshei")
            Me.columnsoorah_name = MyBase.Columns("soorah_name")
        End Sub
        
        ''' <summary>
        ''' Defines the column order that Addquran_seRow and ItemArray depend on, followed by the
        ''' key and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsoorah_num = New Global.System.Data.DataColumn("soorah_num", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoorah_num)
            Me.columnayah_num = New Global.System.Data.DataColumn("ayah_num", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnayah_num)
            Me.columnayah_text = New Global.System.Data.DataColumn("ayah_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnayah_text)
            Me.columnsimple_ayah_text = New Global.System.Data.DataColumn("simple_ayah_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsimple_ayah_text)
            Me.columnid_makarem = New Global.System.Data.DataColumn("id_makarem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_makarem)
            Me.columnmean_makarem = New Global.System.Data.DataColumn("mean_makarem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmean_makarem)
            Me.columnid_ansari = New Global.System.Data.DataColumn("id_ansari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ansari)
            Me.columnmean_ansari = New Global.System.Data.DataColumn("mean_ansari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmean_ansari)
            Me.columnid_qomshi = New Global.System.Data.DataColumn("id_qomshi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_qomshi)
            Me.columnmean_qomshei = New Global.System.Data.DataColumn("mean_qomshei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmean_qomshei)
            Me.columnsoorah_name = New Global.System.Data.DataColumn("soorah_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoorah_name)
            ' The third argument makes Constraint1 the table's primary key, which is what FindByID
            ' searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' The column itself also refuses null and duplicate IDs, matching the key constraint.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' MaxLength limits string length: a value longer than the limit is rejected when it is
            ' assigned. For example a 256-character soorah_name exceeds its limit of 255.
            Me.columnayah_text.MaxLength = 536870910
            Me.columnsimple_ayah_text.MaxLength = 536870910
            Me.columnmean_makarem.MaxLength = 536870910
            Me.columnmean_ansari.MaxLength = 536870910
            Me.columnmean_qomshei.MaxLength = 536870910
            Me.columnsoorah_name.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over NewRow; the row is detached until it is added with Addquran_seRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newquran_seRow() As quran_seRow
            Return CType(Me.NewRow,quran_seRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table for every new row, so each row in quran_se is a quran_seRow and
        ''' the casts in Item and the events hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New quran_seRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same row class that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(quran_seRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first, then the typed quran_seRowChanged event is raised with the same
        ''' row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent quran_seRowChanged(Me, New quran_seRowChangeEvent(CType(e.Row,quran_seRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed, after the untyped RowChanging handlers have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent quran_seRowChanging(Me, New quran_seRowChangeEvent(CType(e.Row,quran_seRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards a completed deletion as a typed event after the base handlers have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent quran_seRowDeleted(Me, New quran_seRowChangeEvent(CType(e.Row,quran_seRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Forwards a pending deletion before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent quran_seRowDeleting(Me, New quran_seRowChangeEvent(CType(e.Row,quran_seRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows entirely instead of marking it deleted, so no deleted row is
        ''' left for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removequran_seRow(ByVal row As quran_seRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
