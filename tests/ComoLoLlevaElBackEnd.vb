''' <summary>
''' What the back end does with each typed DataSet: sends it through XmlSerializer (as a web
''' service does), exports its schema, sends it through BinaryFormatter and copies it (Copy goes through Clone).
''' Each DataSet's test class inherits these tests and says how to fill one.
''' </summary>
Public MustInherit Class ComoLoLlevaElBackEnd(Of T As DataSet)

    ''' <summary>
    ''' Each test calls this for its own freshly filled DataSet, so no test sees changes another one
    ''' made.
    ''' </summary>
    Protected MustOverride Function Lleno() As T

    ''' <summary>
    ''' The copy must be a T, and each public property whose type derives from DataTable must return
    ''' a non-null table of that type that is the very object in Tables under the property's name,
    ''' with rows of the original table's row type.
    ''' </summary>
    Private Shared Sub MismoContenido(original As T, copia As DataSet)
        Dim tipada = Assert.IsType(Of T)(copia)
        For Each propiedad In GetType(T).GetProperties().Where(Function(p) p.PropertyType.IsSubclassOf(GetType(DataTable)))
            Dim tabla = CType(propiedad.GetValue(tipada), DataTable)
            Assert.NotNull(tabla)
            Assert.Same(tipada.Tables(propiedad.Name), tabla)
            Assert.IsType(propiedad.PropertyType, tabla)
            ' The expected row type is read from the original's first row; the lambda runs only
            ' for the rows the copy has.
            Assert.All(tabla.Rows.Cast(Of DataRow)(), Sub(r) Assert.IsType(original.Tables(propiedad.Name).Rows(0).GetType(), r))
        Next
        ' The XML check comes last, so a lost typed table or row type is reported before any
        ' difference in data.
        Assert.Equal(original.GetXml(), tipada.GetXml())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerGivesBackTheSameTypedDataSet(modo As SchemaSerializationMode)
        Dim original = Lleno()
        ' The mode is set on the DataSet before Serialize reads it, and each mode gets its own
        ' run.
        original.SchemaSerializationMode = modo
        Dim serializador As New Xml.Serialization.XmlSerializer(GetType(T))
        Dim texto As New IO.StringWriter()
        serializador.Serialize(texto, original)
        MismoContenido(original, CType(serializador.Deserialize(New IO.StringReader(texto.ToString())), T))
    End Sub

    <Fact>
    Public Sub SchemaIsExportedThroughGetTypedDataSetSchema()
        Dim original = Lleno()
        Dim esquemas As New Xml.Serialization.XmlSchemas()
        Dim exportador As New Xml.Serialization.XmlSchemaExporter(esquemas)
        exportador.ExportTypeMapping(New Xml.Serialization.XmlReflectionImporter().ImportTypeMapping(GetType(T)))
        ' Compile joins the exported schemas so Find can then look up the root element by the
        ' DataSet's name and namespace.
        esquemas.Compile(Nothing, False)
        Dim raiz = CType(esquemas.Find(New Xml.XmlQualifiedName(original.DataSetName, original.Namespace), GetType(Xml.Schema.XmlSchemaElement)), Xml.Schema.XmlSchemaElement)
        ' Names of the element children under the root's complex type; Assert.Equal below compares
        ' them with the table names, in order.
        Dim tablas = CType(CType(raiz.SchemaType, Xml.Schema.XmlSchemaComplexType).Particle, Xml.Schema.XmlSchemaGroupBase).Items.OfType(Of Xml.Schema.XmlSchemaElement)().Select(Function(e) e.Name)
        Assert.Equal(original.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName), tablas)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterGivesBackTheTypedTablesAndRows(modo As SchemaSerializationMode)
        Dim original = Lleno()
        original.SchemaSerializationMode = modo
        Dim flujo As New IO.MemoryStream()
#Disable Warning SYSLIB0011
        Dim formateador As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        formateador.Serialize(flujo, original)
        ' The stream is rewound after writing, or Deserialize would start reading at its end.
        flujo.Position = 0
        MismoContenido(original, CType(formateador.Deserialize(flujo), T))
#Enable Warning SYSLIB0011
    End Sub

    <Fact>
    Public Sub CopyKeepsTheTypedTables()
        Dim original = Lleno()
        MismoContenido(original, original.Copy())
    End Sub
End Class
