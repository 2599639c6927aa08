/*
 * xUnit tests that check the public constants in the assembly holding RelationsConst. They check
 * that string constants prefixed TableField_ are non-empty, carry no outer whitespace, and work as
 * DataTable column names. They check that the nested code-list enum is short-based and that each
 * value matches the digits in its name. They check that every RelationsConst literal can name a
 * DataRelation and find it again.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Reflection;
using Sydadex.Base;
using Xunit;

public class ConstTests
{
    /// <summary>
    /// IsLiteral keeps only const fields, so static readonly fields are skipped.
    /// </summary>
    static IEnumerable<FieldInfo> Literals(Type t) =>
        t.GetFields(BindingFlags.Public | BindingFlags.Static).Where(f => f.IsLiteral);

    [Fact]
    public void EntityNames_AreUsableColumnNames()
    {
        var fields = typeof(RelationsConst).Assembly.GetTypes()
            .SelectMany(Literals).Where(f => f.Name.StartsWith("TableField_")).ToList();
        Assert.NotEmpty(fields);
        Assert.All(fields, f =>
        {
            // The cast throws if a matching constant is not a string, which fails the test.
            var name = (string)f.GetValue(null);
            Assert.True(name.Length > 0 && name == name.Trim(), f.DeclaringType.Name + "." + f.Name);
        });

        var table = new DataTable(PuntoVenditaCalendarioConst.TableName);
        var names = Literals(typeof(PuntoVenditaCalendarioConst))
            .Where(f => f.Name.StartsWith("TableField_")).Select(f => (string)f.GetValue(null)).ToList();
        foreach (var name in names) table.Columns.Add(name);
        // Add throws on a duplicate column name, so reaching this check means the names were
        // unique and kept in order.
        Assert.Equal(names, table.Columns.Cast<DataColumn>().Select(c => c.ColumnName));
        Assert.True(table.Columns.Contains(PuntoVenditaCalendarioConst.TableField_FLDCInfoIVAPresenti));
    }

    [Fact]
    public void CodeLists_NestedEnumKeepsTypeAndValues()
    {
        var natura = typeof(Enumerati.AliquoteIVA_FatturaPA_Natura);
        Assert.Equal(typeof(Enumerati), natura.DeclaringType);
        Assert.Equal(typeof(short), Enum.GetUnderlyingType(natura));
        Assert.Equal(0, (short)default(Enumerati.AliquoteIVA_FatturaPA_Natura));
        foreach (var name in Enum.GetNames(natura).Where(n => n != "Nessuno"))
        {
            // A name such as N2_1 drops its first character and becomes the parts 2 and 1, which
            // give 21; a name such as N3 gives 3.
            var parts = name.Substring(1).Split('_').Select(int.Parse).ToArray();
            var expected = parts.Length == 1 ? parts[0] : parts[0] * 10 + parts[1];
            Assert.Equal(expected, (short)Enum.Parse(natura, name));
        }
    }

    [Fact]
    public void RelationNames_FindTheirRelationAgain()
    {
        foreach (var f in Literals(typeof(RelationsConst)))
        {
            var name = (string)f.GetValue(null);
            // Each constant gets a new DataSet, so relation names from earlier loop passes cannot
            // collide.
            var ds = new DataSet();
            var parent = ds.Tables.Add("Parent");
            var child = ds.Tables.Add("Child");
            var relation = ds.Relations.Add(name, parent.Columns.Add("ID"), child.Columns.Add("ID"));
            Assert.Same(relation, ds.Relations[name]);
        }
    }
}
