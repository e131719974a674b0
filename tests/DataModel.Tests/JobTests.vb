' Runs jobs J1–J6 by reflection over every typed DataSet class in the library, each through
' ForEachDataSet, whose lambda adds "class.table.member: problem" strings to one shared list
' instead of asserting, so a single run reports every class at once. J2 hands each table to
' EnterRecords, J4 checks copies with CheckColumns, and J5 checks reloads with Compare. Sample
' values come from the TypedDataSets module, and each sample row differs from the others by column
' ordinal. J2 to J5 set EnforceConstraints to False before adding rows, so that sample rows that
' match no parent row or leave columns empty are not refused.
Imports System.IO
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Text.RegularExpressions
Imports System.Xml.Schema
Imports System.Xml.Serialization

' Jobs J1-J6 of shared/JOBS.md, each walked over every DataSet type of the built library.
Public Class JobTests

    ''' <summary>
    ''' DeclaredOnly keeps only members the generated class declares itself, so base members such as
    ''' DataTable.Rows or DataSet.Tables are not mistaken for typed ones.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly

    <Fact>
    Public Sub J1_OpenADataModel()
        ForEachDataSet(
            Sub(t, failures)
                Dim ds = CType(Activator.CreateInstance(t), DataSet)
                ' Collects every table reached through a property, so the loop after this one can
                ' find tables in Tables that no property gives.
                Dim typed As New HashSet(Of DataTable)
                For Each p In TableProperties(t)
                    Dim where = t.Name & "." & p.Name
                    Dim table = CType(p.GetValue(ds), DataTable)
                    If table Is Nothing Then failures.Add(where & ": the property gives Nothing") : Continue For
                    typed.Add(table)
                    ' Checks both the lookup by name and reference identity, so a property
                    ' returning a separate table that merely shares the name still fails.
                    If Not ds.Tables.Contains(table.TableName) OrElse ds.Tables(table.TableName) IsNot table Then failures.Add(where & ": not the table in Tables")
                    If RowType(table.GetType()) Is Nothing Then failures.Add(where & ": not a typed table")
                    For Each c In ColumnProperties(table.GetType())
                        Dim column = CType(c.GetValue(table), DataColumn)
                        ' Drops the "Column" suffix, so a property named PriceColumn must give a
                        ' column named Price.
                        Dim name = c.Name.Substring(0, c.Name.Length - "Column".Length)
                        If column Is Nothing Then
                            failures.Add(where & "." & c.Name & ": gives Nothing")
                        ElseIf column.Table IsNot table Then
                            failures.Add(where & "." & c.Name & ": a column of another table")
                        ElseIf Not String.Equals(Regex.Replace(column.ColumnName, "\W", "_"), name, StringComparison.OrdinalIgnoreCase) Then
                            failures.Add(where & "." & c.Name & ": gives column " & column.ColumnName)
                        End If
                    Next
                    ' Unique constraints include the primary key, and each must be built on this
                    ' table's own columns.
                    For Each key In table.Constraints.OfType(Of UniqueConstraint)()
                        If key.Columns.Any(Function(column) column.Table IsNot table) Then failures.Add(where & "." & key.ConstraintName & ": a key on another table's column")
                    Next
                Next
                For Each table As DataTable In ds.Tables
                    If Not typed.Contains(table) Then failures.Add(t.Name & "." & table.TableName & ": no typed property gives this table")
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub J2_EnterFindEditAndRemoveRecords()
        ForEachDataSet(
            Sub(t, failures)
                Dim ds = CType(Activator.CreateInstance(t), DataSet)
                ' Sample rows fill only writable columns and carry no parent rows, so constraints
                ' are off to let them in.
                ds.EnforceConstraints = False
                For Each p In TableProperties(t)
                    Dim table = CType(p.GetValue(ds), DataTable)
                    ' Each table gets its own Try, so one table that throws still lets the rest of
                    ' the class be checked.
                    Try
                        EnterRecords(table, t.Name & "." & p.Name, failures)
                    Catch ex As Exception
                        failures.Add(t.Name & "." & p.Name & ": " & Describe(ex))
                    End Try
                Next
            End Sub)
    End Sub

    Private Sub EnterRecords(table As DataTable, where As String, failures As List(Of String))
        Dim tableType = table.GetType()
        ' If the table has no typed row class, RowType gives Nothing and rowType.Name throws,
        ' which J2's Catch records for this table.
        Dim rowType = TypedDataSets.RowType(tableType)
        Dim rowName = rowType.Name
        Dim newRow = tableType.GetMethod("New" & rowName, Type.EmptyTypes)
        If newRow Is Nothing Then failures.Add(where & ".New" & rowName & ": missing") : Return
        Dim row = CType(newRow.Invoke(table, Nothing), DataRow)
        If row.GetType() IsNot rowType Then failures.Add(where & ".New" & rowName & ": gives " & row.GetType().Name)

        ' Typed properties: set then get, and each Is…Null/Set…Null.
        For Each rp In rowType.GetProperties(Flags).Where(Function(x) x.CanRead AndAlso x.CanWrite AndAlso x.GetIndexParameters().Length = 0 AndAlso Not GetType(DataRow).IsAssignableFrom(x.PropertyType))
            Dim member = where & "." & rp.Name
            ' Columns(name) also matches a name differing only in case, so a name mismatch falls
            ' back to the table's NameColumn property, which covers columns whose names were
            ' turned into identifiers.
            Dim column = table.Columns(rp.Name)
            If column Is Nothing OrElse column.ColumnName <> rp.Name Then column = CType(tableType.GetProperty(rp.Name & "Column")?.GetValue(table), DataColumn)
            If column Is Nothing Then failures.Add(member & ": no column of its name") : Continue For
            ' Auto-increment and expression columns, and types Sample cannot produce, are not
            ' written.
            If Not Writable(column) Then Continue For
            If rp.PropertyType IsNot column.DataType Then failures.Add(member & ": property of type " & rp.PropertyType.Name & ", column of type " & column.DataType.Name) : Continue For
            ' With k = 0, a string column at ordinal 2 gets "v3", so each column of the row holds
            ' a different value.
            Dim value = ColumnSample(column, 0)
            Try
                rp.SetValue(row, value)
                ' Checks the raw column slot first, then reads the value back through the typed
                ' property.
                If Not SameValue(row(column), value) Then failures.Add(member & ": the value set is not in column " & column.ColumnName) : Continue For
                If Not SameValue(rp.GetValue(row), value) Then failures.Add(member & ": reads back " & Convert.ToString(rp.GetValue(row)))
                Dim isNull = rowType.GetMethod("Is" & rp.Name & "Null", Type.EmptyTypes)
                Dim setNull = rowType.GetMethod("Set" & rp.Name & "Null", Type.EmptyTypes)
                ' Only columns with the Is…Null/Set…Null pair are null-checked; others go straight
                ' to the next property.
                If isNull Is Nothing OrElse setNull Is Nothing Then Continue For
                If CBool(isNull.Invoke(row, Nothing)) Then failures.Add(member & ": Is" & rp.Name & "Null is True for a value")
                setNull.Invoke(row, Nothing)
                If Not CBool(isNull.Invoke(row, Nothing)) Then failures.Add(member & ": Is" & rp.Name & "Null is False after Set" & rp.Name & "Null")
                ' Reading DBNull through the typed getter must throw StrongTypingException, which
                ' reflection wraps in TargetInvocationException; that case alone is silent.
                Try
                    rp.GetValue(row)
                Catch ex As TargetInvocationException When TypeOf ex.InnerException Is StrongTypingException
                Catch ex As Exception
                    failures.Add(member & ": reading DBNull raises " & Describe(ex))
                End Try
                ' Puts the value back so the row added below holds data in this column again.
                rp.SetValue(row, value)
            Catch ex As Exception
                failures.Add(member & ": " & Describe(ex))
            End Try
        Next

        ' AddXRow(row), Count and Item(i).
        Dim addRow = tableType.GetMethod("Add" & rowName, {rowType})
        ' Without AddXRow(row) the later steps have no row to find or remove, so the method stops.
        If addRow Is Nothing Then failures.Add(where & ".Add" & rowName & "(row): missing") : Return
        addRow.Invoke(table, {row})
        ' The table is new, so after one add Count must be 1 and Item(0) the same row instance.
        If CInt(tableType.GetProperty("Count").GetValue(table)) <> 1 OrElse tableType.GetProperty("Item").GetValue(table, {0}) IsNot row Then failures.Add(where & ": Count/Item(0) do not give the row added")

        ' AddXRow(values…): each argument in the column of its name.
        Dim added = row
        ' Every other AddXRow overload takes column values; the single-row overload was tested
        ' above.
        For Each addValues In tableType.GetMethods(Flags).Where(Function(m) m.Name = "Add" & rowName AndAlso Not (m.GetParameters().Length = 1 AndAlso m.GetParameters()(0).ParameterType Is rowType))
            Dim member = where & ".Add" & rowName & "(values)"
            Dim parameters = addValues.GetParameters()
            ' Parameters typed as parent rows keep Nothing in both arrays, so they are skipped
            ' when checked.
            Dim args(parameters.Length - 1) As Object
            Dim columns(parameters.Length - 1) As DataColumn
            For i = 0 To parameters.Length - 1
                If GetType(DataRow).IsAssignableFrom(parameters(i).ParameterType) Then Continue For
                ' Each parameter name must equal a column name.
                columns(i) = table.Columns(parameters(i).Name)
                If columns(i) Is Nothing Then failures.Add(member & ": parameter " & parameters(i).Name & " names no column") : Continue For
                ' A parameter of the column's type gets ColumnSample with k = 100; otherwise
                ' Sample uses 100 + i, and in a column of MaxLength 3 the string "v101" is cut to
                ' its last three characters, "101".
                args(i) = If(parameters(i).ParameterType Is columns(i).DataType, ColumnSample(columns(i), 100), Sample(parameters(i).ParameterType, 100 + i, columns(i).MaxLength))
            Next
            ' Later FindBy and Remove steps work on the row added last: the one from the values
            ' overload if any exists, else the row added above.
            added = CType(addValues.Invoke(table, args), DataRow)
            For i = 0 To parameters.Length - 1
                ' The argument is converted to the column type before comparing, because the row
                ' stores values converted to that type; empty arguments and unwritable columns are
                ' not compared.
                If columns(i) IsNot Nothing AndAlso Writable(columns(i)) AndAlso args(i) IsNot Nothing AndAlso Not SameValue(added(columns(i)), Convert.ChangeType(args(i), columns(i).DataType)) Then
                    failures.Add(member & ": argument " & parameters(i).Name & " is not in its column")
                End If
            Next
        Next

        ' FindBy…(key) finds the row added.
        For Each findBy In tableType.GetMethods(Flags).Where(Function(m) m.Name.StartsWith("FindBy"))
            ' The key arguments are read from the added row by parameter name, so each FindBy
            ' parameter must name a key column.
            Dim key = findBy.GetParameters().Select(Function(x) added(x.Name)).ToArray()
            If findBy.Invoke(table, key) IsNot added Then failures.Add(where & "." & findBy.Name & ": does not find the row added")
        Next

        ' RemoveXRow(row).
        Dim removeRow = tableType.GetMethod("Remove" & rowName, {rowType})
        If removeRow Is Nothing Then failures.Add(where & ".Remove" & rowName & ": missing") : Return
        ' Remove must take the row out of Rows, not just mark it deleted: the count drops by one
        ' and the row becomes Detached.
        Dim count = table.Rows.Count
        removeRow.Invoke(table, {added})
        If table.Rows.Count <> count - 1 OrElse added.RowState <> DataRowState.Detached Then failures.Add(where & ".Remove" & rowName & ": the row stays")
    End Sub

    ' Takes down each typed row event.
    Public Class Recorder
        ''' <summary>
        ''' Each entry is the event name, the row from the event arguments, and its Action.
        ''' </summary>
        Public ReadOnly Seen As New List(Of Tuple(Of String, Object, DataRowAction))
        Public Sub Record(name As String, row As Object, action As DataRowAction)
            Seen.Add(Tuple.Create(name, row, action))
        End Sub
    End Class

    <Fact>
    Public Sub J3_ReactToEdits()
        ' Adding a row raises Changing and Changed with Add; deleting it raises Deleting and
        ' Deleted with Delete.
        Dim events = {Tuple.Create("Changing", DataRowAction.Add), Tuple.Create("Changed", DataRowAction.Add), Tuple.Create("Deleting", DataRowAction.Delete), Tuple.Create("Deleted", DataRowAction.Delete)}
        ForEachDataSet(
            Sub(t, failures)
                Dim ds = CType(Activator.CreateInstance(t), DataSet)
                ds.EnforceConstraints = False
                For Each p In TableProperties(t)
                    Dim where = t.Name & "." & p.Name
                    Dim table = CType(p.GetValue(ds), DataTable)
                    Dim rowType = TypedDataSets.RowType(table.GetType())
                    Dim recorder As New Recorder
                    For Each kind In events
                        Dim ev = table.GetType().GetEvent(rowType.Name & kind.Item1)
                        If ev Is Nothing Then failures.Add(where & "." & rowType.Name & kind.Item1 & ": missing") : Continue For
                        ' Each typed table has its own handler delegate and typed event-args
                        ' class, so the handler is built as an expression tree whose second
                        ' parameter is the event args, whose Row and Action are passed to Record.
                        Dim parameters = ev.EventHandlerType.GetMethod("Invoke").GetParameters().Select(Function(x) Expression.Parameter(x.ParameterType, x.Name)).ToArray()
                        Dim body = Expression.Call(Expression.Constant(recorder), GetType(Recorder).GetMethod("Record"), Expression.Constant(kind.Item1),
                                                   Expression.Convert(Expression.Property(parameters(1), "Row"), GetType(Object)), Expression.Property(parameters(1), "Action"))
                        ' One Recorder is shared by the four events of this table.
                        ev.AddEventHandler(table, Expression.Lambda(ev.EventHandlerType, body, parameters).Compile())
                    Next
                    ' Adding then deleting one row is meant to raise all four events on this same
                    ' row instance.
                    Dim row = FilledRow(table, 0)
                    table.Rows.Add(row)
                    row.Delete()
                    For Each kind In events
                        ' An event counts only if its row is this exact row, of the typed row
                        ' class, with the expected action.
                        If Not recorder.Seen.Any(Function(s) s.Item1 = kind.Item1 AndAlso s.Item2 Is row AndAlso s.Item3 = kind.Item2 AndAlso s.Item2.GetType() Is rowType) Then
                            failures.Add(where & "." & rowType.Name & kind.Item1 & ": not raised with the typed row and " & kind.Item2.ToString())
                        End If
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub J4_CloneAndCopy()
        ForEachDataSet(
            Sub(t, failures)
                Dim ds = CType(Activator.CreateInstance(t), DataSet)
                ds.EnforceConstraints = False
                ' One row per table means Copy carries data while Clone carries only structure;
                ' both are checked below.
                For Each table As DataTable In ds.Tables
                    table.Rows.Add(FilledRow(table, 0))
                Next
                ' Both Clone and Copy must give back the typed class itself, not a plain DataSet.
                For Each copy In {ds.Clone(), ds.Copy()}
                    If copy.GetType() IsNot t Then failures.Add(t.Name & ": Clone/Copy gives " & copy.GetType().Name) : Continue For
                    For Each p In TableProperties(t)
                        Dim table = CType(p.GetValue(copy), DataTable)
                        If table Is Nothing OrElse table IsNot copy.Tables(table.TableName) Then failures.Add(t.Name & "." & p.Name & ": not the copy's own table") : Continue For
                        ' A column property still returning the source table's column fails here.
                        CheckColumns(table, t.Name & "." & p.Name & " of a DataSet copy", failures)
                    Next
                Next
                For Each table As DataTable In ds.Tables
                    ' The same holds for a single table copied on its own.
                    For Each copy In {table.Clone(), table.Copy()}
                        If copy.GetType() IsNot table.GetType() Then failures.Add(t.Name & "." & table.TableName & ": Clone/Copy gives " & copy.GetType().Name) : Continue For
                        CheckColumns(copy, t.Name & "." & table.TableName & " copied", failures)
                    Next
                Next
            End Sub)
    End Sub

    Private Sub CheckColumns(table As DataTable, where As String, failures As List(Of String))
        ' A column property giving Nothing counts as wrong too, since its Table is Nothing.
        Dim wrong = ColumnProperties(table.GetType()).Where(Function(c) CType(c.GetValue(table), DataColumn)?.Table IsNot table).Select(Function(c) c.Name).ToList()
        ' Reports the first bad column and the total, keeping one line per copy.
        If wrong.Count > 0 Then failures.Add(where & "." & wrong(0) & ": not the copy's own column (" & wrong.Count & " such columns)")
    End Sub

    <Fact>
    Public Sub J5_SaveAndReload()
        ForEachDataSet(
            Sub(t, failures)
                Dim ds = CType(Activator.CreateInstance(t), DataSet)
                ds.EnforceConstraints = False
                For Each table As DataTable In ds.Tables
                    table.Rows.Add(FilledRow(table, 0))
                Next

                Dim xml As New MemoryStream()
                ' The schema is written with the data, so ReadXml with ReadSchema rebuilds the
                ' same tables.
                ds.WriteXml(xml, XmlWriteMode.WriteSchema)
                xml.Position = 0
                Dim read = CType(Activator.CreateInstance(t), DataSet)
                read.EnforceConstraints = False
                read.ReadXml(xml, XmlReadMode.ReadSchema)
                Compare(ds, read, t.Name & " WriteXml/ReadXml", failures)

                ' The XmlSerializer round trip goes through the typed class's own XML
                ' serialization.
                Dim serializer As New XmlSerializer(t)
                Dim sent As New MemoryStream()
                serializer.Serialize(sent, ds)
                sent.Position = 0
                Compare(ds, CType(serializer.Deserialize(sent), DataSet), t.Name & " XmlSerializer", failures)

                ' GetObjectData fills the info, then the (SerializationInfo, StreamingContext)
                ' constructor, looked up among public and non-public ones, rebuilds the set from
                ' it.
                Dim info As New SerializationInfo(t, New FormatterConverter())
                Dim context As New StreamingContext(StreamingContextStates.All)
#Disable Warning SYSLIB0051
                ds.GetObjectData(info, context)
#Enable Warning SYSLIB0051
                Dim constructor = t.GetConstructor(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, {GetType(SerializationInfo), GetType(StreamingContext)})
                If constructor Is Nothing Then failures.Add(t.Name & ": no serialization constructor") : Return
                Compare(ds, CType(constructor.Invoke({info, context}), DataSet), t.Name & " GetObjectData", failures)
            End Sub)
    End Sub

    Private Sub Compare(ds As DataSet, other As DataSet, where As String, failures As List(Of String))
        ' The result must be the same typed class, and Nothing is reported by name.
        If other Is Nothing OrElse other.GetType() IsNot ds.GetType() Then failures.Add(where & ": gives " & If(other?.GetType().Name, "Nothing")) : Return
        For Each p In TableProperties(ds.GetType())
            Dim table = CType(p.GetValue(ds), DataTable)
            Dim back = CType(p.GetValue(other), DataTable)
            ' Each table property of the reloaded set must give that set's own table.
            If back Is Nothing OrElse back IsNot other.Tables(table.TableName) Then failures.Add(where & "." & p.Name & ": not the new instance's table") : Continue For
            If back.Rows.Count <> table.Rows.Count Then failures.Add(where & "." & p.Name & ": " & back.Rows.Count & " rows come back") : Continue For
            For Each column As DataColumn In table.Columns
                ' Row 0 exists because J5 adds one row to each table and the counts matched;
                ' columns are matched by name.
                If Not back.Columns.Contains(column.ColumnName) OrElse Not SameValue(table.Rows(0)(column), back.Rows(0)(column.ColumnName)) Then
                    failures.Add(where & "." & p.Name & "." & column.ColumnName & ": the value does not come back")
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub J6_PublishTheTypedSchema()
        ForEachDataSet(
            Sub(t, failures)
                Dim schemas As New XmlSchemaSet()
                ' The static method fills the given schema set and returns a schema type; if it is
                ' missing, ?. yields Nothing and the TypeOf check fails.
                Dim type = t.GetMethod("GetTypedDataSetSchema", BindingFlags.Public Or BindingFlags.Static)?.Invoke(Nothing, {schemas})
                If TypeOf type IsNot XmlSchemaType Then failures.Add(t.Name & ".GetTypedDataSetSchema: no schema type")
                Dim name = CType(Activator.CreateInstance(t), DataSet).DataSetName
                ' Some schema in the set must declare a top-level element named as the
                ' DataSetName.
                If Not schemas.Schemas().Cast(Of XmlSchema)().Any(Function(s) s.Items.OfType(Of XmlSchemaElement)().Any(Function(e) e.Name = name)) Then failures.Add(t.Name & ".GetTypedDataSetSchema: the set holds no schema of " & name)
                For Each p In TableProperties(t)
                    Dim tableSchemas As New XmlSchemaSet()
                    ' Each table type gets a fresh schema set, so a table that adds nothing leaves
                    ' a count of 0 and fails.
                    Dim tableType = p.PropertyType.GetMethod("GetTypedTableSchema", BindingFlags.Public Or BindingFlags.Static)?.Invoke(Nothing, {tableSchemas})
                    If TypeOf tableType IsNot XmlSchemaType OrElse tableSchemas.Count = 0 Then failures.Add(t.Name & "." & p.Name & ".GetTypedTableSchema: no schema")
                Next
            End Sub)
    End Sub

End Class
