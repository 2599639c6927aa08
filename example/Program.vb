''' <summary>
''' Builds a small in-memory sales document from the library's name constants and prints facts about
''' it. Header and row tables are created first, then joined by a named relation, then filled, so
''' each row can be counted per header. After that it prints an article-view query with a parameter
''' and shows how a setting pairs its area enum with its integer key.
''' </summary>
Module Program

    Sub Main()
        ' A sales document: headers and rows joined by the library's relation name.
        Dim ds As New DataSet()
        Dim testate = ds.Tables.Add(DocVendTestateConst.TableName)
        testate.Columns.Add(DocVendTestateConst.TableField_ID, GetType(Integer))
        testate.Columns.Add(DocVendTestateConst.TableField_Numero, GetType(String))
        testate.Columns.Add(DocVendTestateConst.TableField_Data, GetType(Date))
        Dim righe = ds.Tables.Add(DocVendRigheConst.TableName)
        righe.Columns.Add(DocVendRigheConst.TableField_IDDocVendTestata, GetType(Integer))
        righe.Columns.Add(DocVendRigheConst.TableField_NumRiga, GetType(Integer))
        righe.Columns.Add(DocVendRigheConst.TableField_Descrizione, GetType(String))
        ' Adding the relation this way also creates constraints: header IDs must be unique, and
        ' every row's header ID must match an existing header.
        ds.Relations.Add(RelationsConst.TableRelName_Testata_Righe,
                         testate.Columns(DocVendTestateConst.TableField_ID),
                         righe.Columns(DocVendRigheConst.TableField_IDDocVendTestata))

        ' Headers are added before rows so that the foreign key on rows 21 to 23 finds its parent.
        testate.Rows.Add(1, "A/1", Today)
        testate.Rows.Add(2, "A/2", Today)
        ' The first two rows point to header 1 and the third to header 2.
        righe.Rows.Add(1, 1, "Pane")
        righe.Rows.Add(1, 2, "Latte")
        righe.Rows.Add(2, 1, "Zucchero")

        ' GetChildRows follows the relation by name, so A/1 reports 2 rows and A/2 reports 1.
        For Each testata As DataRow In testate.Rows
            Console.WriteLine($"{DocVendTestateConst.TableField_Numero} {testata(DocVendTestateConst.TableField_Numero)}: " &
                              $"{testata.GetChildRows(RelationsConst.TableRelName_Testata_Righe).Length} rows")
        Next

        ' A query on the article view; the code is passed as a parameter, not as text.
        Console.WriteLine($"SELECT {ArticoliConst.TableField_ID}, {ArticoliConst.TableField_Codice}, {ArticoliConst.TableField_Descrizione} " &
                          $"FROM {ArticoliConst.ViewName} WHERE {ArticoliConst.TableField_Codice} = @Codice")

        ' A setting is identified by its area together with its key.
        Console.WriteLine($"{NameOf(ConfigurazioniConst.Sicurezza_StringID)}: key {ConfigurazioniConst.Sicurezza_StringID} " &
                          $"in area {Configurazione_Tipo.Sicurezza} ({CInt(Configurazione_Tipo.Sicurezza)})")
    End Sub

End Module
