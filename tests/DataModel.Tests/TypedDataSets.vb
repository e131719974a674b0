Imports System.Reflection

' Walks the typed DataSets of the built library by reflection and gives each test the same sample values.
Public Module TypedDataSets

    Public ReadOnly Library As Assembly = GetType(ims20090AcStockBrandDM).Assembly

    Public Function DataSetTypes() As IEnumerable(Of Type)
        Return Library.GetTypes().Where(Function(t) t.IsPublic AndAlso Not t.IsAbstract AndAlso GetType(DataSet).IsAssignableFrom(t)).OrderBy(Function(t) t.Name).ToList()
    End Function

    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly

    ' The typed table properties of a DataSet type.
    Public Function TableProperties(dataSetType As Type) As IEnumerable(Of PropertyInfo)
        Return dataSetType.GetProperties(Flags).Where(Function(p) GetType(DataTable).IsAssignableFrom(p.PropertyType) AndAlso p.GetIndexParameters().Length = 0).ToList()
    End Function

    ' The …Column properties of a typed table type.
    Public Function ColumnProperties(tableType As Type) As IEnumerable(Of PropertyInfo)
        Return tableType.GetProperties(Flags).Where(Function(p) p.PropertyType Is GetType(DataColumn) AndAlso p.Name.EndsWith("Column")).ToList()
    End Function

    ' The typed row class of a typed table: what its Item(index) gives.
    Public Function RowType(tableType As Type) As Type
        Dim item = tableType.GetProperty("Item", Flags, Nothing, Nothing, {GetType(Integer)}, Nothing)
        If item Is Nothing OrElse Not GetType(DataRow).IsAssignableFrom(item.PropertyType) OrElse item.PropertyType Is GetType(DataRow) Then Return Nothing
        Return item.PropertyType
    End Function

    ' Whether a test may write a value into this column.
    Public Function Writable(column As DataColumn) As Boolean
        Return Not column.AutoIncrement AndAlso String.IsNullOrEmpty(column.Expression) AndAlso Sample(column.DataType, 1, -1) IsNot Nothing
    End Function

    ' A value of the type, different for each k, that fits a column of the given MaxLength (-1: no limit).
    Public Function Sample(type As Type, k As Integer, maxLength As Integer) As Object
        Select Case True
            Case type Is GetType(String)
                Dim s = "v" & k
                Return If(maxLength > 0 AndAlso s.Length > maxLength, s.Substring(s.Length - maxLength), s)
            Case type Is GetType(Date) : Return New Date(2024, 1, 1, 10, 30, 0).AddDays(k)
            Case type Is GetType(Boolean) : Return k Mod 2 = 1
            Case type Is GetType(Byte()) : Return New Byte() {CByte(k Mod 256), 7}
            Case type Is GetType(Guid) : Return New Guid(k, 0, 0, New Byte(7) {})
            Case type Is GetType(TimeSpan) : Return TimeSpan.FromMinutes(k)
            Case type Is GetType(Char) : Return ChrW(64 + k)
            Case type Is GetType(Object) : Return "o" & k
            Case type Is GetType(Decimal) : Return k + 0.25D
            Case type Is GetType(Double) : Return k + 0.5R
            Case type Is GetType(Single) : Return k + 0.5F
            Case type.IsPrimitive : Return Convert.ChangeType(k Mod 120, type)
        End Select
        Return Nothing
    End Function

    Public Function SameValue(a As Object, b As Object) As Boolean
        If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then Return CType(a, Byte()).SequenceEqual(CType(b, Byte()))
        Return Object.Equals(a, b)
    End Function

    ' The sample for a column: each column of a row gets its own value, each row (k = 0, 100, …) its own set.
    Public Function ColumnSample(column As DataColumn, k As Integer) As Object
        Return Sample(column.DataType, k + column.Ordinal + 1, column.MaxLength)
    End Function

    Public Function FilledRow(table As DataTable, k As Integer) As DataRow
        Dim row = table.NewRow()
        For Each column As DataColumn In table.Columns
            If Writable(column) Then row(column) = ColumnSample(column, k)
        Next
        Return row
    End Function

    ' Runs check on every DataSet type of the library; fails with the list of "class.table.member: what went wrong".
    Public Sub ForEachDataSet(check As Action(Of Type, List(Of String)))
        Dim failures As New List(Of String)
        Dim count = 0
        For Each t In DataSetTypes()
            count += 1
            Try
                check(t, failures)
            Catch ex As Exception
                failures.Add(t.Name & ": " & Describe(ex))
            End Try
        Next
        Assert.True(count > 0, "no DataSet type in the library")
        Assert.True(failures.Count = 0, failures.Count & " failures:" & vbLf & String.Join(vbLf, failures.Take(200)))
    End Sub

    Public Function Describe(ex As Exception) As String
        If TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing Then ex = ex.InnerException
        Return ex.GetType().Name & " " & ex.Message
    End Function

End Module
