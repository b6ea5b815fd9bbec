Public Class AstraDBTests

    Private Shared Function AddSign(ByVal db As AstraDB, ByVal name As String) As AstraDB.SignsRow
        Dim sign As AstraDB.SignsRow = db.Signs.NewSignsRow()
        sign.Name = name
        db.Signs.AddSignsRow(sign)
        Return sign
    End Function

    ''' <summary>Two signs, two objects, an aspect, a house and a row in each table that joins them.</summary>
    Private Shared Function Sample() As AstraDB
        Dim db As New AstraDB
        Dim aries As AstraDB.SignsRow = AddSign(db, "Ariete")
        Dim taurus As AstraDB.SignsRow = AddSign(db, "Toro")
        db.SignToSign.AddSignToSignRow(aries, taurus, "vicini")
        Dim sun As DataRow = db.Objects.Rows.Add(1)
        Dim moon As DataRow = db.Objects.Rows.Add(2)
        Dim trine As DataRow = db.Aspects.Rows.Add(120)
        db.Interpretations.AddInterpretationsRow(CType(sun, AstraDB.ObjectsRow), CType(moon, AstraDB.ObjectsRow), CType(trine, AstraDB.AspectsRow), 1, 7, "armonia")
        db.Houses.Rows.Add(1)
        db.HouseInSign.Rows.Add(aries.IDSign, 1)
        db.ObjectInHouse.Rows.Add(1, 1)
        db.ObjectInSign.Rows.Add(2, taurus.IDSign)
        db.MyHeaders.Rows.Add(1, 2, 120, 1, 7)
        Return db
    End Function

    Private Shared Function RowCounts(ByVal db As AstraDB) As Integer()
        Return New Integer() {db.Signs.Count, db.SignToSign.Count, db.Interpretations.Count, db.Objects.Rows.Count, db.Aspects.Rows.Count,
                              db.Houses.Rows.Count, db.HouseInSign.Rows.Count, db.ObjectInHouse.Rows.Count, db.ObjectInSign.Rows.Count, db.MyHeaders.Rows.Count}
    End Function

    ''' <summary>The typed properties work on every kind of row of a copy.</summary>
    Private Shared Sub AssertSameData(ByVal db As AstraDB)
        Assert.Equal(New Integer() {2, 1, 1, 2, 1, 1, 1, 1, 1, 1}, RowCounts(db))
        Assert.Equal("Toro", db.Signs(1).Name)
        Assert.Equal("vicini", db.SignToSign(0).Description)
        Assert.Same(db.Signs(1), db.SignToSign(0).SignsRowBySigns_SignToSign11)
        Assert.Equal(7, db.Interpretations(0).Argument)
        Assert.Single(db.Signs(0).GetHouseInSignRows())
    End Sub

    <Fact>
    Public Sub NewAstraDBHoldsItsTenTypedTablesAndElevenRelations()
        Dim db As New AstraDB
        Dim tables As DataTable() = {db.Signs, db.HouseInSign, db.Interpretations, db.Objects, db.Aspects, db.Houses, db.ObjectInHouse, db.ObjectInSign, db.MyHeaders, db.SignToSign}
        Assert.Equal(10, db.Tables.Count)
        For Each table As DataTable In tables
            Assert.Same(table, db.Tables(table.TableName))
            Assert.DoesNotMatch("^Table\d", table.TableName)
            For Each column As DataColumn In table.Columns
                Assert.DoesNotMatch("^Column\d", column.ColumnName)
            Next
        Next
        Assert.Equal(35, db.Signs.Columns.Count)
        Assert.Equal(5, db.MyHeaders.Columns.Count)
        Assert.Equal(11, db.Relations.Count)
        For Each relation As DataRelation In db.Relations
            Assert.DoesNotMatch("^Relation\d", relation.RelationName)
        Next
    End Sub

    <Fact>
    Public Sub SignsRowsAreAddedFoundReadNulledAndRemoved()
        Dim db As New AstraDB
        Dim img As Byte() = {1, 2}
        Dim values As Object() = {"Ariete", "primo segno", img, 255, 3, "A", CByte(1), CByte(2), CByte(3), True, "testa", "coraggio", "impazienza",
                                  "Van Gogh", "Marte", "martedi", "9", "rosso", "rubino", img, "geranio", img, "ferro", img, "pino", "ariete",
                                  "Germania", "carne", "poco sale", "leale", "guida", "vincere", "ira", "vello d'oro"}
        Dim row As AstraDB.SignsRow = db.Signs.AddSignsRow("Ariete", "primo segno", img, 255, 3, "A", 1, 2, 3, True, "testa", "coraggio", "impazienza",
                                                         "Van Gogh", "Marte", "martedi", "9", "rosso", "rubino", img, "geranio", img, "ferro", img, "pino", "ariete",
                                                         "Germania", "carne", "poco sale", "leale", "guida", "vincere", "ira", "vello d'oro")
        Assert.Same(row, db.Signs.FindByIDSign(row.IDSign))
        Dim typed As Object() = {row.Name, row.Description, row.Img, row.Color, row.IDObject, row.Symbol, row.Element, row.Sex, row.Type, row.Visible,
                                 row.Attinenze, row.CaratteristichePositive, row.CaratteristicheNegative, row.Personaggifamosi, row.PianetaAssociato,
                                 row.GiornoDellaSettimana, row.NumeroFortunato, row.Colori, row.Pietre, row.PietreImg, row.Fiori, row.FioriImg, row.Metalli,
                                 row.MetalliImg, row.Essenze, row.Animali, row.LuoghiConnessiAlSegno, row.Alimentazione, row.ConsigliAlimentari,
                                 row.Amicizia, row.Lavoro, row.Ambizioni, row.LatoOscuro, row.Mitologia}
        Assert.Equal(values, typed)
        Assert.Equal(values, row.ItemArray.Skip(1).ToArray())

        Assert.False(row.IsConsigliAlimentariNull())
        row.SetConsigliAlimentariNull()
        Assert.True(row.IsConsigliAlimentariNull())
        Dim thrown As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.ConsigliAlimentari)
        Assert.Equal("The value for column 'ConsigliAlimentari' in table 'Signs' is DBNull.", thrown.Message)
        Assert.Throws(Of ArgumentException)(Sub() row.Symbol = "AB")

        Dim id As Integer = row.IDSign
        db.Signs.RemoveSignsRow(row)
        Assert.Null(db.Signs.FindByIDSign(id))
    End Sub

    <Fact>
    Public Sub SignToSignRowsJoinTwoSignsOnceEach()
        Dim db As New AstraDB
        Dim aries As AstraDB.SignsRow = AddSign(db, "Ariete")
        Dim taurus As AstraDB.SignsRow = AddSign(db, "Toro")
        Dim row As AstraDB.SignToSignRow = db.SignToSign.AddSignToSignRow(aries, taurus, "vicini")
        Assert.Same(row, db.SignToSign.FindByIDSign1IDSign2(aries.IDSign, taurus.IDSign))
        Assert.Equal(taurus.IDSign, row.IDSign2)
        Assert.Null(db.SignToSign.FindByIDSign1IDSign2(taurus.IDSign, aries.IDSign))
        Dim refused As ConstraintException = Assert.Throws(Of ConstraintException)(Function() db.SignToSign.AddSignToSignRow(aries, taurus, "ancora"))
        Assert.Contains(db.SignToSign.IDSign2Column.ColumnName, refused.Message)
        Assert.Throws(Of NoNullAllowedException)(Function() db.SignToSign.AddSignToSignRow(aries, Nothing, "solo"))
    End Sub

    <Fact>
    Public Sub InterpretationsRowsTakeTheirObjectsAndAspect()
        Dim db As AstraDB = Sample()
        Dim row As AstraDB.InterpretationsRow = db.Interpretations.FindByIDObject1IDObject2IDAspectType(1, 2, 120, 1)
        Assert.Same(db.Interpretations(0), row)
        Assert.Equal(7, row.Argument)
        Assert.Equal("armonia", row.Interpretation)
        row.SetArgumentNull()
        Assert.True(row.IsArgumentNull())
        Assert.Throws(Of StrongTypingException)(Function() row.Argument)
        Assert.Null(db.Interpretations.FindByIDObject1IDObject2IDAspectType(1, 2, 120, 2))
    End Sub

    <Fact>
    Public Sub RelationsLeadFromParentsToChildrenAndBack()
        Dim db As AstraDB = Sample()
        Dim aries As AstraDB.SignsRow = db.Signs(0)
        Dim taurus As AstraDB.SignsRow = db.Signs(1)
        Dim pair As AstraDB.SignToSignRow = db.SignToSign(0)
        Assert.Equal(New AstraDB.SignToSignRow() {pair}, aries.GetSignToSignRowsBySigns_SignToSign1())
        Assert.Empty(aries.GetSignToSignRowsBySigns_SignToSign11())
        Assert.Equal(New AstraDB.SignToSignRow() {pair}, taurus.GetSignToSignRowsBySigns_SignToSign11())
        Assert.Same(aries, pair.SignsRowBySigns_SignToSign1)
        Assert.Same(taurus, pair.SignsRowBySigns_SignToSign11)
        pair.SignsRowBySigns_SignToSign11 = aries
        Assert.Equal(aries.IDSign, pair.IDSign2)

        Dim house As AstraDB.HousesRow = CType(db.Houses.Rows(0), AstraDB.HousesRow)
        Assert.Same(db.HouseInSign.Rows(0), Assert.Single(aries.GetHouseInSignRows()))
        Assert.Same(db.HouseInSign.Rows(0), Assert.Single(house.GetHouseInSignRows()))
        Assert.Same(db.ObjectInHouse.Rows(0), Assert.Single(house.GetObjectInHouseRows()))
        Dim moon As AstraDB.ObjectsRow = CType(db.Objects.Rows(1), AstraDB.ObjectsRow)
        Assert.Same(db.ObjectInSign.Rows(0), Assert.Single(taurus.GetObjectInSignRows()))
        Assert.Same(db.ObjectInSign.Rows(0), Assert.Single(moon.GetObjectInSignRows()))
        Assert.Empty(aries.GetObjectInSignRows())

        Dim reading As AstraDB.InterpretationsRow = db.Interpretations(0)
        Assert.Same(db.Objects.Rows(0), reading._ObjectsRowBy_B1F6C0D0_D288_11D3_A293_00105A1F9B8A_)
        Assert.Same(moon, reading._ObjectsRowBy_B1F6C0D1_D288_11D3_A293_00105A1F9B8A_)
        Assert.Same(db.Aspects.Rows(0), reading.AspectsRow)
    End Sub

    <Fact>
    Public Sub RemovingRelationsAndTablesBindsTheTypedFieldsAgain()
        Dim db As AstraDB = Sample()
        Dim aries As AstraDB.SignsRow = db.Signs(0)
        db.Relations.Clear()
        Assert.Empty(aries.GetSignToSignRowsBySigns_SignToSign1())
        Assert.Empty(aries.GetHouseInSignRows())
        db.Tables.Remove(db.MyHeaders)
        Assert.Null(db.MyHeaders)
        Assert.Equal(9, db.Tables.Count)
        Assert.NotNull(db.SignToSign)
    End Sub

    <Fact>
    Public Sub RowEventsReceiveTheTypedRowAndTheAction()
        Dim db As AstraDB = Sample()
        Dim seen As New List(Of Object)
        Dim onSign As AstraDB.SignsRowChangeEventHandler = Sub(sender, e) seen.AddRange({"Signs " & e.Action.ToString(), e.Row})
        Dim onPair As AstraDB.SignToSignRowChangeEventHandler = Sub(sender, e) seen.AddRange({"SignToSign " & e.Action.ToString(), e.Row})
        Dim onReading As AstraDB.InterpretationsRowChangeEventHandler = Sub(sender, e) seen.AddRange({"Interpretations " & e.Action.ToString(), e.Row})
        AddHandler db.Signs.SignsRowChanging, onSign
        AddHandler db.Signs.SignsRowChanged, onSign
        AddHandler db.Signs.SignsRowDeleting, onSign
        AddHandler db.Signs.SignsRowDeleted, onSign
        AddHandler db.SignToSign.SignToSignRowChanging, onPair
        AddHandler db.SignToSign.SignToSignRowChanged, onPair
        AddHandler db.SignToSign.SignToSignRowDeleting, onPair
        AddHandler db.SignToSign.SignToSignRowDeleted, onPair
        AddHandler db.Interpretations.InterpretationsRowChanging, onReading
        AddHandler db.Interpretations.InterpretationsRowChanged, onReading
        AddHandler db.Interpretations.InterpretationsRowDeleting, onReading
        AddHandler db.Interpretations.InterpretationsRowDeleted, onReading
        Dim sign As AstraDB.SignsRow = AddSign(db, "Gemelli")
        Dim pair As AstraDB.SignToSignRow = db.SignToSign(0)
        Dim reading As AstraDB.InterpretationsRow = db.Interpretations(0)
        pair.Description = "accanto"
        reading.Interpretation = "accordo"
        reading.Delete()
        pair.Delete()
        sign.Delete()
        Assert.Equal(New Object() {"Signs Add", sign, "Signs Add", sign, "SignToSign Change", pair, "SignToSign Change", pair,
                                   "Interpretations Change", reading, "Interpretations Change", reading, "Interpretations Delete", reading,
                                   "Interpretations Delete", reading, "SignToSign Delete", pair, "SignToSign Delete", pair,
                                   "Signs Delete", sign, "Signs Delete", sign}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub XmlFilesKeepTheRowsOfEveryTable()
        Dim path As String = System.IO.Path.GetTempFileName()
        Sample().WriteXml(path)
        Dim read As New AstraDB
        read.ReadXml(path)
        AssertSameData(read)
    End Sub

    <Fact>
    Public Sub XmlSerializerCarriesTheDataSetAndEachTypedTable()
        AssertSameData(CType(XmlRoundTrip(Sample()), AstraDB))
        Dim db As AstraDB = Sample()
        Assert.Equal("Toro", CType(XmlRoundTrip(db.Signs), AstraDB.SignsDataTable)(1).Name)
        Assert.Equal("vicini", CType(XmlRoundTrip(db.SignToSign), AstraDB.SignToSignDataTable)(0).Description)
        Assert.Equal(7, CType(XmlRoundTrip(db.Interpretations), AstraDB.InterpretationsDataTable)(0).Argument)
    End Sub

    Private Shared Function XmlRoundTrip(ByVal value As Object) As Object
        Dim serializer As New System.Xml.Serialization.XmlSerializer(value.GetType())
        Dim text As New System.IO.StringWriter
        serializer.Serialize(text, value)
        Return serializer.Deserialize(New System.IO.StringReader(text.ToString()))
    End Function

    <Fact>
    Public Sub BinaryFormatterRebuildsTheTypedDataSet()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim stream As New System.IO.MemoryStream
        formatter.Serialize(stream, Sample())
        stream.Position = 0
        AssertSameData(CType(formatter.Deserialize(stream), AstraDB))
    End Sub

    <Fact>
    Public Sub ClonesKeepTheTypedColumnsBound()
        Dim clone As AstraDB = CType(Sample().Clone(), AstraDB)
        Assert.Equal(0, clone.Signs.Count)
        Dim sign As AstraDB.SignsRow = AddSign(clone, "Leone")
        Assert.Equal("Leone", clone.Signs.FindByIDSign(sign.IDSign).Name)
        clone.Houses.Rows.Add(5)
        clone.HouseInSign.Rows.Add(sign.IDSign, 5)
        Assert.Single(CType(clone.Houses.Rows(0), AstraDB.HousesRow).GetHouseInSignRows())

        Dim db As AstraDB = Sample()
        Dim signs As AstraDB.SignsDataTable = CType(db.Signs.Clone(), AstraDB.SignsDataTable)
        signs.AddSignsRow(signs.NewSignsRow())
        Assert.True(signs(0).IsNameNull())
        Dim pairs As AstraDB.SignToSignDataTable = CType(db.SignToSign.Clone(), AstraDB.SignToSignDataTable)
        pairs.AddSignToSignRow(db.Signs(0), db.Signs(1), "copia")
        Assert.Equal(db.Signs(1).IDSign, pairs(0).IDSign2)
        Dim readings As AstraDB.InterpretationsDataTable = CType(db.Interpretations.Clone(), AstraDB.InterpretationsDataTable)
        readings.AddInterpretationsRow(CType(db.Objects.Rows(1), AstraDB.ObjectsRow), CType(db.Objects.Rows(0), AstraDB.ObjectsRow), CType(db.Aspects.Rows(0), AstraDB.AspectsRow), 2, 9, "copia")
        Assert.Equal(9, readings(0).Argument)
    End Sub

End Class
