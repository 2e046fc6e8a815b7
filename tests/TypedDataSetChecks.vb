' Reflection-driven assertions shared by the three typed DataSet test classes.
' AssertTableProperties checks that the declared table properties match the Tables collection and
' is reused after every round trip. SweepTypedRows drives each typed row property with values from
' SampleValue. The round-trip helpers go through XML with schema, XmlSerializer or BinaryFormatter
' and return a new object for the caller to inspect. AssertBinaryRoundTrips and AssertCloneAndCopy
' change SchemaSerializationMode and RemotingFormat on the DataSet they are given, and callers
' carry on with whatever those helpers leave set.
Imports System.Data
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

'''<summary>Checks that hold for every typed DataSet of this generator, run by reflection.</summary>
Public Module TypedDataSetChecks

    ''' <summary>
    ''' DeclaredOnly limits reflection to members of the generated type itself, leaving out
    ''' inherited DataSet and DataRow properties such as Tables or the Item indexer.
    ''' </summary>
    Private Const Declared As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly

    '''<summary>Each table property returns the typed table that the DataSet holds under its TableName.</summary>
    Public Sub AssertTableProperties(ds As DataSet)
        ' A property counts as a table property when its type derives from DataTable. The count
        ' must equal Tables.Count, so there are as many such properties as tables.
        Dim props = ds.GetType().GetProperties(Declared).Where(Function(p) GetType(DataTable).IsAssignableFrom(p.PropertyType)).ToList()
        Assert.Equal(ds.Tables.Count, props.Count)
        For Each p In props
            Dim table = CType(p.GetValue(ds), DataTable)
            ' IsType demands the exact declared type, and Same demands the very object registered
            ' under its TableName.
            Assert.IsType(p.PropertyType, table)
            Assert.Same(ds.Tables(table.TableName), table)
        Next
    End Sub

    ''' <summary>
    ''' Builds a value from the seed for each column type the generated rows use. Seed 3 gives 3,
    ''' 3.5, 3.25, a fixed base date plus three days, or "v3". Any other type fails the final
    ''' assert.
    ''' </summary>
    Private Function SampleValue(t As Type, seed As Integer) As Object
        If t Is GetType(Integer) Then Return seed
        If t Is GetType(Short) Then Return CShort(seed)
        If t Is GetType(Single) Then Return CSng(seed + 0.5)
        If t Is GetType(Double) Then Return seed + 0.5
        If t Is GetType(Decimal) Then Return seed + 0.25D
        If t Is GetType(Date) Then Return New Date(2026, 1, 1).AddDays(seed)
        Assert.Equal(GetType(String), t)
        Return "v" & seed
    End Function

    '''<summary>Sets and reads back each typed property of a row of every table, and checks its Is/Set…Null pair
    '''and the StrongTypingException that a null value gives.</summary>
    Public Sub SweepTypedRows(ds As DataSet)
        For Each table As DataTable In ds.Tables
            Dim row = table.NewRow()
            Dim rowType = row.GetType()
            ' A plain DataRow means the table has no typed row class, so there is nothing to
            ' sweep.
            If rowType Is GetType(DataRow) Then Continue For
            Dim mapped As New HashSet(Of String)
            Dim seed = 1
            For Each p In rowType.GetProperties(Declared)
                ' Indexers and parent-row navigators are skipped, leaving only properties that
                ' should each write one column.
                If p.GetIndexParameters().Length > 0 OrElse GetType(DataRow).IsAssignableFrom(p.PropertyType) Then Continue For
                seed += 1
                Dim before = row.ItemArray
                Dim value = SampleValue(p.PropertyType, seed)
                p.SetValue(row, value)
                Dim after = row.ItemArray
                ' Comparing ItemArray snapshots taken before and after the set finds the column
                ' that the property writes, and exactly one column must change.
                Dim changed = Enumerable.Range(0, after.Length).Where(Function(i) Not Object.Equals(before(i), after(i))).ToList()
                Assert.True(changed.Count = 1, table.TableName & "." & p.Name)
                Dim col = table.Columns(changed(0))
                Assert.Equal(value, after(col.Ordinal))
                Assert.Equal(value, p.GetValue(row))
                ' mapped rejects two properties that write the same column. The count check after
                ' the loop requires every column to have a property.
                Assert.True(mapped.Add(col.ColumnName), table.TableName & "." & p.Name)
                Dim isNull = rowType.GetMethod("Is" & p.Name & "Null")
                Dim setNull = rowType.GetMethod("Set" & p.Name & "Null")
                If col.AllowDBNull Then
                    Assert.False(CBool(isNull.Invoke(row, Nothing)), table.TableName & "." & p.Name)
                    setNull.Invoke(row, Nothing)
                    Assert.True(CBool(isNull.Invoke(row, Nothing)))
                    Assert.Equal(DBNull.Value, row(col))
                    ' The getter runs through reflection, so its StrongTypingException arrives
                    ' wrapped in a TargetInvocationException.
                    Dim ex = Assert.Throws(Of TargetInvocationException)(Function() p.GetValue(row))
                    Dim strong = Assert.IsType(Of StrongTypingException)(ex.InnerException)
                    Assert.Equal("The value for column '" & col.ColumnName & "' in table '" & table.TableName & "' is DBNull.", strong.Message)
                Else
                    ' A column that rejects DBNull must have no Is...Null or Set...Null method at
                    ' all.
                    Assert.Null(isNull)
                    Assert.Null(setNull)
                End If
            Next
            Assert.Equal(table.Columns.Count, mapped.Count)
        Next
    End Sub

    Public Function XmlRoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim writer As New StringWriter()
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim back As New T()
        back.ReadXml(New StringReader(writer.ToString()))
        Return back
    End Function

    Public Function XmlSerializerRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    Public Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads it
            ' back.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    '''<summary>GetTypedDataSetSchema and each typed table's GetTypedTableSchema fill an XmlSchemaSet with the DataSet's schema.</summary>
    Public Sub AssertSchemaProviders(ds As DataSet)
        Dim xs As New XmlSchemaSet()
        ' GetTypedDataSetSchema is static, hence the Nothing target. It returns the DataSet's
        ' complex type and adds its schema to xs.
        Dim dsType = CType(ds.GetType().GetMethod("GetTypedDataSetSchema").Invoke(Nothing, New Object() {xs}), XmlSchemaComplexType)
        Assert.NotNull(dsType.Particle)
        Assert.True(xs.Contains(ds.Namespace))
        For Each table As DataTable In ds.Tables
            Dim provider = table.GetType().GetMethod("GetTypedTableSchema")
            If provider Is Nothing Then Continue For
            Dim tableXs As New XmlSchemaSet()
            Dim tableType = CType(provider.Invoke(Nothing, New Object() {tableXs}), XmlSchemaComplexType)
            Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute)(), Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = table.GetType().Name)
            Assert.True(tableXs.Contains(ds.Namespace))
            ' A second call into the same set must not add another schema for the namespace, so
            ' the count stays 1.
            provider.Invoke(Nothing, New Object() {tableXs})
            Assert.Equal(1, tableXs.Schemas(ds.Namespace).Count)
        Next
    End Sub

    '''<summary>Binary round trips of the DataSet keep typed tables and rows: XML remoting in both schema modes, binary remoting
    '''without the schema (Mono cannot write a MaxLength restriction in binary remoting), and each typed table alone;
    '''tableName names a table without MaxLength columns, which goes alone in binary remoting too.</summary>
    Public Sub AssertBinaryRoundTrips(Of T As DataSet)(ds As T, tableName As String)
        Dim ways = {Tuple.Create(SchemaSerializationMode.IncludeSchema, SerializationFormat.Xml),
                    Tuple.Create(SchemaSerializationMode.ExcludeSchema, SerializationFormat.Xml),
                    Tuple.Create(SchemaSerializationMode.ExcludeSchema, SerializationFormat.Binary)}
        For Each way In ways
            ' Both settings are changed on ds itself before each copy, and the last pass leaves
            ' ExcludeSchema in place for the caller.
            ds.SchemaSerializationMode = way.Item1
            ds.RemotingFormat = way.Item2
            Dim back = BinaryRoundTrip(ds)
            Assert.Equal(ds.Relations.Count, back.Relations.Count)
            For Each table As DataTable In ds.Tables
                Assert.IsType(table.GetType(), back.Tables(table.TableName))
                Assert.Equal(table.Rows.Count, back.Tables(table.TableName).Rows.Count)
            Next
            AssertTableProperties(back)
        Next
        ' Each table is then sent alone in XML remoting format. Only the named table is tried
        ' alone in binary format, after which Xml is restored.
        ds.RemotingFormat = SerializationFormat.Xml
        For Each table As DataTable In ds.Tables
            Dim alone = BinaryRoundTrip(table)
            Assert.IsType(table.GetType(), alone)
            Assert.Equal(table.Rows.Count, alone.Rows.Count)
        Next
        ds.RemotingFormat = SerializationFormat.Binary
        Assert.Equal(ds.Tables(tableName).Rows.Count, BinaryRoundTrip(ds.Tables(tableName)).Rows.Count)
        ds.RemotingFormat = SerializationFormat.Xml
    End Sub

    '''<summary>Clone and Copy keep the typed tables, the relations and the schema serialization mode.</summary>
    Public Sub AssertCloneAndCopy(ds As DataSet)
        ' ExcludeSchema is set first, so finding it on the clone and on the copy shows that the
        ' mode is carried over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        For Each other In {ds.Clone(), ds.Copy()}
            Assert.IsType(ds.GetType(), other)
            Assert.Equal(SchemaSerializationMode.ExcludeSchema, other.SchemaSerializationMode)
            Assert.Equal(ds.Relations.Cast(Of DataRelation).Select(Function(r) r.RelationName), other.Relations.Cast(Of DataRelation).Select(Function(r) r.RelationName))
            AssertTableProperties(other)
        Next
        ' Clone takes the schema only, so it holds no rows at all. Copy must hold as many rows in
        ' total as ds.
        Assert.Equal(0, ds.Clone().Tables.Cast(Of DataTable).Sum(Function(t) t.Rows.Count))
        Assert.Equal(ds.Tables.Cast(Of DataTable).Sum(Function(t) t.Rows.Count), ds.Copy().Tables.Cast(Of DataTable).Sum(Function(t) t.Rows.Count))
    End Sub

    Public Function PrivateField(ds As DataSet, name As String) As Object
        ' Reads a private instance field declared on the concrete type. The tests use it to see
        ' the cached relation fields cleared.
        Return ds.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ds)
    End Function
End Module
