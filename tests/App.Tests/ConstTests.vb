''' <summary>
''' Checks that the constant and enum modules make consistent data structures, using reflection over
''' their Const fields. The helpers turn any class with a TableName and TableField_ constants into
''' an untyped DataTable. Tests then join such tables with DataSet relations, compare enum names
''' with values, and check that keys, codes and placeholder values are unique and well formed.
''' </summary>
Public Class ConstTests

    Private Shared Function Literals(t As Type) As IEnumerable(Of FieldInfo)
        ' IsLiteral keeps only Const fields, so Shared ReadOnly fields are left out.
        Return t.GetFields(BindingFlags.Public Or BindingFlags.Static).Where(Function(f) f.IsLiteral)
    End Function

    Private Shared Function TableOf(t As Type) As DataTable
        ' If a type has no public static TableName field, GetField returns Nothing and this line
        ' throws.
        Dim table As New DataTable(CStr(t.GetField("TableName").GetValue(Nothing)))
        For Each f In Literals(t).Where(Function(x) x.Name.StartsWith("TableField_"))
            ' Columns default to String, and a repeated field value raises a duplicate-name error
            ' here.
            table.Columns.Add(CStr(f.GetValue(Nothing)))
        Next
        Return table
    End Function

    <Fact>
    Public Sub EntityNames_BuildTablesThatShareTheCouponKey()
        Dim coupons = TableOf(GetType(CouponsConst))
        Assert.Equal(CouponsConst.TableName, coupons.TableName)
        Assert.Equal(Literals(GetType(CouponsConst)).Count(Function(f) f.Name.StartsWith("TableField_")), coupons.Columns.Count)

        Dim ds As New DataSet()
        ds.Tables.Add(coupons)
        For Each child In {TableOf(GetType(CouponValoriBeneficioConst)), TableOf(GetType(CouponSoglieSpesaConst))}
            ds.Tables.Add(child)
            ' The child must have a column named with the coupon ID's value, so both child classes
            ' need a field holding that same string.
            ds.Relations.Add(coupons.Columns(CouponsConst.TableField_ID), child.Columns(CouponsConst.TableField_ID))
        Next
        Assert.Equal(2, coupons.ChildRelations.Count)
    End Sub

    <Fact>
    Public Sub GridCaptions_KeepAccentedText()
        Dim caption = DocVendTestateConst.CaptionField_Cliente_Citta
        ' Decomposing to FormD and dropping nonspacing marks turns an accented letter such as é
        ' into a plain e.
        Dim bare = New String(caption.Normalize(NormalizationForm.FormD).Where(Function(c) Char.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark).ToArray())
        Assert.NotEqual(bare, caption)
        ' The field name must end with an underscore and the caption's unaccented form.
        Assert.EndsWith("_" & bare, DocVendTestateConst.TableField_Cliente_Citta)
    End Sub

    <Fact>
    Public Sub CodeLists_ImplicitMembersFollowThePreviousValue()
        For Each name In [Enum].GetNames(GetType(Enumerati.PuntoVendita_FatturaPA_RegimeFiscale)).Where(Function(n) n.StartsWith("RF"))
            ' A name such as RF02 gives Substring(2) "02", so that member must have the value 2.
            Assert.Equal(CInt(name.Substring(2)), CInt([Enum].Parse(GetType(Enumerati.PuntoVendita_FatturaPA_RegimeFiscale), name)))
        Next

        Dim ranges = {(1, 3), (100, 125), (890, 900), (901, 909), (997, 999), (9999, 9999)}
        For Each value As Short In [Enum].GetValues(GetType(Enumerati.UICommands))
            ' Every UICommands value must lie inside one of the listed ranges.
            Assert.Contains(ranges, Function(r) value >= r.Item1 AndAlso value <= r.Item2)
        Next
        Assert.NotEqual(Enumerati.UICommands.KeypadCancel, Enumerati.UICommands.KeypadMultiply)
        ' If two members shared a value, ToString could return the other member's name.
        Assert.Equal("KeypadMultiply", Enumerati.UICommands.KeypadMultiply.ToString())
    End Sub

    <Fact>
    Public Sub ConfigurationKeys_AreUniqueWithinEachArea()
        Dim keys = Literals(GetType(ConfigurazioniConst)).Where(Function(f) f.FieldType Is GetType(Integer))
        Assert.NotEmpty(keys)
        ' Areas come from the text before the first underscore, so Sicurezza_StringID belongs to
        ' Sicurezza, and the area name is the failure message.
        For Each area In keys.GroupBy(Function(f) f.Name.Split("_"c)(0))
            Dim values = area.Select(Function(f) CInt(f.GetValue(Nothing))).ToList()
            Assert.True(values.Distinct().Count() = values.Count, area.Key)
        Next
    End Sub

    <Fact>
    Public Sub LocalisedTextCodes_AreLongAndUniqueAcrossTheModule()
        Dim codes = Literals(GetType(LocStringsConst)).Where(Function(f) Not f.Name.StartsWith("Table")).ToList()
        Assert.All(codes, Sub(f) Assert.Contains(f.FieldType, {GetType(Integer), GetType(Long)}))
        ' Values are widened to Long before Distinct, so an Integer and a Long with the same
        ' number count as a duplicate.
        Assert.Equal(codes.Count, codes.Select(Function(f) CLng(f.GetValue(Nothing))).Distinct().Count())
    End Sub

    <Fact>
    Public Sub Placeholders_AreBareNames()
        ' Only letters, digits and underscores may appear, so a value carries no surrounding
        ' delimiters.
        Assert.All(Literals(GetType(MsgFidTemplatePlaceHolders)), Sub(f) Assert.Matches("^[A-Za-z0-9_]+$", CStr(f.GetValue(Nothing))))
    End Sub

    <Fact>
    Public Sub RelationNames_FindTheirRelationAgain()
        For Each f In Literals(GetType(RelationsConst))
            Dim name = CStr(f.GetValue(Nothing))
            Dim ds As New DataSet()
            Dim parent = ds.Tables.Add("Parent")
            Dim child = ds.Tables.Add("Child")
            Dim relation = ds.Relations.Add(name, parent.Columns.Add("ID"), child.Columns.Add("ID"))
            ' Assert.Same checks that lookup by name returns the very relation just added.
            Assert.Same(relation, ds.Relations(name))
        Next

        Dim lists As New DataSet()
        lists.Tables.Add(TableOf(GetType(ListeClientiFidConst)))
        lists.Tables.Add(TableOf(GetType(ListaClientiFidCondizioniConst)))
        Dim conditions = lists.Relations.Add(RelationsConst.TableRelName_ListeClientiFid_ListeClientiFidCondizioni,
            lists.Tables(ListeClientiFidConst.TableName).Columns(ListeClientiFidConst.TableField_ID),
            lists.Tables(ListaClientiFidCondizioniConst.TableName).Columns(ListaClientiFidCondizioniConst.TableField_IDListaClientiFid))
        ' The lookup uses a literal name, so the test fails if the constant's value stops
        ' resolving to it.
        Assert.Same(conditions, lists.Relations("Liste_Condizioni"))
    End Sub

End Class
