Imports SolsaVex.BRAVANIADataSetTableAdapters

''' <summary>The Items table adapter writes the Items table: Insert and Update (against a copy of the sample database).</summary>
Public Class TableAdapterTests
    Private ReadOnly m_sDatabase As String = MakeDatabase() & "D9.mdb"
    Private ReadOnly m_oAdapter As New ItemsTableAdapter

    Public Sub New()
        ' The connection is the program's own provider type, which the framework's of the same name
        ' would make ambiguous here.
        m_oAdapter.Connection = Activator.CreateInstance(GetType(FMain).Assembly.GetType("System.Data.OleDb.OleDbConnection"),
                                                         "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_sDatabase & ";Jet OLEDB:Database Password=" & PASSWORD)
    End Sub

    ''' <summary>Calls Insert or Update with each parameter's value given by its name (Nothing for DBNull).</summary>
    Private Function CallAdapter(ByVal vsMethod As String, ByVal vValue As Func(Of String, Object)) As Integer
        Dim oMethod As Reflection.MethodInfo = GetType(ItemsTableAdapter).GetMethod(vsMethod)
        Dim aoArgs As Object() = oMethod.GetParameters().Select(
            Function(p)
                Dim oValue As Object = vValue(p.Name)
                If oValue Is Nothing OrElse oValue Is DBNull.Value Then Return Nothing
                Return Convert.ChangeType(oValue, If(Nullable.GetUnderlyingType(p.ParameterType), p.ParameterType))
            End Function).ToArray()
        Return CInt(oMethod.Invoke(m_oAdapter, aoArgs))
    End Function

    Private Function Gear() As DataTable
        Dim dtGear As DataTable = Nothing
        Dim sError As String = ""
        Assert.Equal(CUtils.L_RET_OK, CUtils.GetItemsByType(m_sDatabase, PASSWORD, CUtils.ItemTypeEnum.ITEM_TYPE_OBJECT_GEAR, 1, dtGear, sError))
        Return dtGear
    End Function

    Private Function Insert() As DataRow
        Dim oValues As New Dictionary(Of String, Object) From {
            {"Type", CUtils.TYPE_DIVE_GEAR}, {"UserID", 1}, {"Name", "Šnorchl"}, {"t_custom2", "Cressi"},
            {"IconID", 7}, {"d_custom1", 1.5}, {"AllowDelete", True}, {"AllowMove", True}}
        Assert.Equal(1, CallAdapter("Insert", Function(n) If(oValues.ContainsKey(n), oValues(n), Nothing)))
        Return Gear().Rows.Cast(Of DataRow)().Single(Function(r) r("Name").Equals("Šnorchl"))
    End Function

    <Fact>
    Public Sub AnInsertedGearItemIsListedWithTheDiversGear()
        Dim oRow As DataRow = Insert()

        Assert.Equal({"Maska", "Ploutve", "Nůž", "Šnorchl"}, Gear().Rows.Cast(Of DataRow)().Select(Function(r) r("Name")))
        Assert.Equal("Cressi", oRow("t_custom2"))
        Assert.Equal(7, CInt(oRow("IconID")))
        Assert.True(CBool(oRow("AllowMove")))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheRowWhoseOriginalValuesStillMatchAndNoRowOtherwise()
        Dim oRow As DataRow = Insert()
        Dim fUpdate = Function(vsName As String) CallAdapter(
            "Update", Function(n) If(n = "Name", vsName, oRow(If(n.StartsWith("Original_"), n.Substring(9), n))))

        Assert.Equal(1, fUpdate("Šnorchl s ventilem"))
        Assert.Equal("Šnorchl s ventilem", Gear().Rows(3)("Name"))

        ' The row read before still holds the name that the update replaced.
        Assert.Equal(0, fUpdate("Jiný šnorchl"))
        Assert.Equal("Šnorchl s ventilem", Gear().Rows(3)("Name"))
    End Sub
End Class
